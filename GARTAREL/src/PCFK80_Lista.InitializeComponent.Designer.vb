Partial Public Class PCFK80_Lista
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim NavigatorStyle1 As PureComponents.Navigator.NavigatorStyle = New PureComponents.Navigator.NavigatorStyle
        Dim GroupStyle1 As PureComponents.Navigator.GroupStyle = New PureComponents.Navigator.GroupStyle
        Dim TreeStyle1 As PureComponents.Navigator.TreeStyle = New PureComponents.Navigator.TreeStyle
        Dim NodeStyle1 As PureComponents.Navigator.NodeStyle = New PureComponents.Navigator.NodeStyle
        Dim NodeBackgroundStyle1 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle2 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle3 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle4 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle5 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle6 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFK80_Lista))
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Imprime")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("FollowUp")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Bobines")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Assinatura")
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("FollowUp")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Imprime")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Bobines")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Assinatura")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu0L")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtOrc")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtItemsOrc")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtStatusOrc")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miOrcByOper")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtOrc")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtItemsOrc")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim StateButtonTool1 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMotivos")
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBarras")
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseMemos")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim ButtonTool81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool13 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool14 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool98 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool100 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool101 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool102 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool103 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool104 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool105 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim ButtonTool106 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim StateButtonTool2 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool107 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool108 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool109 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool110 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim ButtonTool111 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool112 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool113 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGrelha")
        Dim ButtonTool114 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilMessage")
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool15 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool115 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool116 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool117 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool118 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool119 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtStatusOrc")
        Dim ButtonTool120 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMotivos")
        Dim ButtonTool121 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool122 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool123 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool124 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool125 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Dim ButtonTool126 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBarras")
        Dim ButtonTool127 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miOrcByOper")
        Me.eBar = New PureComponents.Navigator.Navigator
        Me.Group1 = New PureComponents.Navigator.Group
        Me.Group2 = New PureComponents.Navigator.Group
        Me.Group3 = New PureComponents.Navigator.Group
        Me.Node12 = New PureComponents.Navigator.Node
        Me.Node29 = New PureComponents.Navigator.Node
        Me.Node13 = New PureComponents.Navigator.Node
        Me.Node14 = New PureComponents.Navigator.Node
        Me.Node30 = New PureComponents.Navigator.Node
        Me.Node31 = New PureComponents.Navigator.Node
        Me.Group4 = New PureComponents.Navigator.Group
        Me.Group5 = New PureComponents.Navigator.Group
        Me.Group6 = New PureComponents.Navigator.Group
        Me.Group7 = New PureComponents.Navigator.Group
        Me.Group8 = New PureComponents.Navigator.Group
        Me.Group9 = New PureComponents.Navigator.Group
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.ContextK80X = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mxAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.mxView = New System.Windows.Forms.ToolStripMenuItem
        Me.mxViewHdr = New System.Windows.Forms.ToolStripMenuItem
        Me.mxViewDet = New System.Windows.Forms.ToolStripMenuItem
        Me.mxPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.mxPrintOrc = New System.Windows.Forms.ToolStripMenuItem
        Me.mxPrintOrcPT = New System.Windows.Forms.ToolStripMenuItem
        Me.mxPrintOrcEN = New System.Windows.Forms.ToolStripMenuItem
        Me.mxPrintOrcSP = New System.Windows.Forms.ToolStripMenuItem
        Me.mxPrintOrcSemDesct = New System.Windows.Forms.ToolStripMenuItem
        Me.mxPrintOrcFormat3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mxPrintOrcSemIva = New System.Windows.Forms.ToolStripMenuItem
        Me.mxPrintOrcFormat4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.mxPrintCatalogo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mxDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mxAjustaOrc = New System.Windows.Forms.ToolStripMenuItem
        Me.mxChangeCli = New System.Windows.Forms.ToolStripMenuItem
        Me.mxStatus = New System.Windows.Forms.ToolStripMenuItem
        Me.mxStatusA = New System.Windows.Forms.ToolStripMenuItem
        Me.mxStatusB = New System.Windows.Forms.ToolStripMenuItem
        Me.mxStatusC = New System.Windows.Forms.ToolStripMenuItem
        Me.mxStatusD = New System.Windows.Forms.ToolStripMenuItem
        Me.mxStatusX = New System.Windows.Forms.ToolStripMenuItem
        Me.mxRecalcOrc = New System.Windows.Forms.ToolStripMenuItem
        Me.mxAnalisaPrecos = New System.Windows.Forms.ToolStripMenuItem
        Me.mXToExcelCabos = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.mxNotes = New System.Windows.Forms.ToolStripMenuItem
        Me.mXFollowUps = New System.Windows.Forms.ToolStripMenuItem
        Me.mxFind = New System.Windows.Forms.ToolStripMenuItem
        Me.mxFindNum = New System.Windows.Forms.ToolStripMenuItem
        Me.mxFindCli = New System.Windows.Forms.ToolStripMenuItem
        Me.mxFindData = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.mxFiltraRef = New System.Windows.Forms.ToolStripMenuItem
        Me.mxCleanFiltro = New System.Windows.Forms.ToolStripMenuItem
        Me.mxSeq = New System.Windows.Forms.ToolStripMenuItem
        Me.mxSeqNum = New System.Windows.Forms.ToolStripMenuItem
        Me.mxSeqCli = New System.Windows.Forms.ToolStripMenuItem
        Me.mxSeqData = New System.Windows.Forms.ToolStripMenuItem
        Me.mxSeqRef = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mxArquivo = New System.Windows.Forms.ToolStripMenuItem
        Me.mxTotais = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.mxPedidos = New System.Windows.Forms.ToolStripMenuItem
        Me.mxPedeAutorizacao = New System.Windows.Forms.ToolStripMenuItem
        Me.mxAutoriza = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.mxContaCorrente = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.miDetails = New System.Windows.Forms.MenuItem
        Me.ContextK80 = New System.Windows.Forms.ContextMenu
        Me.miAdd = New System.Windows.Forms.MenuItem
        Me.miView = New System.Windows.Forms.MenuItem
        Me.miHeader = New System.Windows.Forms.MenuItem
        Me.miPrint = New System.Windows.Forms.MenuItem
        Me.miPrintEnc = New System.Windows.Forms.MenuItem
        Me.miPrintEncP = New System.Windows.Forms.MenuItem
        Me.miPrintEncS = New System.Windows.Forms.MenuItem
        Me.miPrintEncE = New System.Windows.Forms.MenuItem
        Me.miPrintEnc2 = New System.Windows.Forms.MenuItem
        Me.mPrintOrc3 = New System.Windows.Forms.MenuItem
        Me.miPrintOrc4 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.miPrintOrc2015 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.miPrintCat = New System.Windows.Forms.MenuItem
        Me.MenuItem79 = New System.Windows.Forms.MenuItem
        Me.miDelete = New System.Windows.Forms.MenuItem
        Me.MenuItem80 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.miStatA = New System.Windows.Forms.MenuItem
        Me.miStatB = New System.Windows.Forms.MenuItem
        Me.miStatC = New System.Windows.Forms.MenuItem
        Me.miStatD = New System.Windows.Forms.MenuItem
        Me.miStatX = New System.Windows.Forms.MenuItem
        Me.miAjusta = New System.Windows.Forms.MenuItem
        Me.miAltCli = New System.Windows.Forms.MenuItem
        Me.miNotes = New System.Windows.Forms.MenuItem
        Me.miFollowUp = New System.Windows.Forms.MenuItem
        Me.MenuItem81 = New System.Windows.Forms.MenuItem
        Me.miFind = New System.Windows.Forms.MenuItem
        Me.miFindEnc = New System.Windows.Forms.MenuItem
        Me.miFindCli = New System.Windows.Forms.MenuItem
        Me.miFindDate = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.miFindRef = New System.Windows.Forms.MenuItem
        Me.miCleanFilter = New System.Windows.Forms.MenuItem
        Me.miSeq = New System.Windows.Forms.MenuItem
        Me.miSeqNum = New System.Windows.Forms.MenuItem
        Me.miSeqCli = New System.Windows.Forms.MenuItem
        Me.miSeqDate = New System.Windows.Forms.MenuItem
        Me.miSeqRef = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.miArquivo = New System.Windows.Forms.MenuItem
        Me.miExcelCabos = New System.Windows.Forms.MenuItem
        Me.miTotais = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.miAutoriza = New System.Windows.Forms.MenuItem
        Me.miPedeAuto = New System.Windows.Forms.MenuItem
        Me.miProcAuto = New System.Windows.Forms.MenuItem
        Me.miContaCorr = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.miPreços = New System.Windows.Forms.MenuItem
        Me.miRecalc = New System.Windows.Forms.MenuItem
        Me.miFindCli2 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.SubMenu2 = New System.Windows.Forms.ContextMenu
        Me.miFindEnc2 = New System.Windows.Forms.MenuItem
        Me.miFindDate2 = New System.Windows.Forms.MenuItem
        Me.SubMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.sScan = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnOK = New Infragistics.Win.Misc.UltraButton
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.MainMenu0K = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextK80X.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sScan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu0K, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9})
        Me.eBar.Location = New System.Drawing.Point(0, 0)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 562)
        NavigatorStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        GroupStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        GroupStyle1.BackFadeColor = System.Drawing.Color.White
        GroupStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        GroupStyle1.HoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        GroupStyle1.IconBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        GroupStyle1.IconHoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        GroupStyle1.IconSelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle1.Parent = Nothing
        GroupStyle1.SelectedBackColor = System.Drawing.Color.White
        GroupStyle1.SelectedBackFadeColor = System.Drawing.Color.White
        TreeStyle1.AutoCollapse = True
        TreeStyle1.HighlightSelectedPath = True
        TreeStyle1.LineColor = System.Drawing.Color.DarkGray
        TreeStyle1.LineStyle = PureComponents.Navigator.LineStyle.Dot
        NodeStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(177, Byte), Integer))
        NodeStyle1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(122, Byte), Integer))
        TreeStyle1.NodeStyle = NodeStyle1
        TreeStyle1.Parent = Nothing
        TreeStyle1.ShowPlusMinus = False
        GroupStyle1.TreeStyle = TreeStyle1
        NavigatorStyle1.DefaultGroupStyle = GroupStyle1
        NavigatorStyle1.GroupSize = PureComponents.Navigator.GroupSize.Medium
        NavigatorStyle1.Parent = Me.eBar
        Me.eBar.Style = NavigatorStyle1
        Me.eBar.TabIndex = 0
        '
        'Group1
        '
        Me.Group1.Navigator = Me.eBar
        Me.Group1.Text = "Faturação"
        '
        'Group2
        '
        Me.Group2.Navigator = Me.eBar
        Me.Group2.Text = "Encomendas Cli"
        '
        'Group3
        '
        Me.Group3.Navigator = Me.eBar
        Me.Group3.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Node12, Me.Node29, Me.Node13, Me.Node14, Me.Node30, Me.Node31})
        Me.Group3.Text = "Orçamentos"
        '
        'Node12
        '
        Me.Node12._Navigator = Me.eBar
        Me.Node12._Order = 0
        Me.Node12.BackgroundStyle = NodeBackgroundStyle1
        Me.Node12.Group = Me.Group3
        Me.Node12.Navigator = Me.eBar
        Me.Node12.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Tree
        Me.Node12.Parent = Nothing
        Me.Node12.Text = "Todos"
        '
        'Node29
        '
        Me.Node29._Navigator = Me.eBar
        Me.Node29._Order = 1
        Me.Node29.BackgroundStyle = NodeBackgroundStyle2
        Me.Node29.Group = Me.Group3
        Me.Node29.Navigator = Me.eBar
        Me.Node29.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Tree
        Me.Node29.Parent = Nothing
        Me.Node29.Text = "Abertos"
        '
        'Node13
        '
        Me.Node13._Navigator = Me.eBar
        Me.Node13._Order = 2
        Me.Node13.BackgroundStyle = NodeBackgroundStyle3
        Me.Node13.Group = Me.Group3
        Me.Node13.Navigator = Me.eBar
        Me.Node13.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Tree
        Me.Node13.Parent = Nothing
        Me.Node13.Text = "Enviados"
        '
        'Node14
        '
        Me.Node14._Navigator = Me.eBar
        Me.Node14._Order = 3
        Me.Node14.BackgroundStyle = NodeBackgroundStyle4
        Me.Node14.Group = Me.Group3
        Me.Node14.Navigator = Me.eBar
        Me.Node14.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Tree
        Me.Node14.Parent = Nothing
        Me.Node14.Text = "Aceites Total"
        '
        'Node30
        '
        Me.Node30._Navigator = Me.eBar
        Me.Node30._Order = 4
        Me.Node30.BackgroundStyle = NodeBackgroundStyle5
        Me.Node30.Group = Me.Group3
        Me.Node30.Navigator = Me.eBar
        Me.Node30.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Tree
        Me.Node30.Parent = Nothing
        Me.Node30.Text = "Aceites Parcial"
        '
        'Node31
        '
        Me.Node31._Navigator = Me.eBar
        Me.Node31._Order = 5
        Me.Node31.BackgroundStyle = NodeBackgroundStyle6
        Me.Node31.Group = Me.Group3
        Me.Node31.Navigator = Me.eBar
        Me.Node31.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Tree
        Me.Node31.Parent = Nothing
        Me.Node31.Text = "Declinados"
        '
        'Group4
        '
        Me.Group4.Navigator = Me.eBar
        Me.Group4.Text = "Recebido"
        '
        'Group5
        '
        Me.Group5.Navigator = Me.eBar
        Me.Group5.Text = "A Receber"
        '
        'Group6
        '
        Me.Group6.Navigator = Me.eBar
        Me.Group6.Text = "Compras"
        '
        'Group7
        '
        Me.Group7.Navigator = Me.eBar
        Me.Group7.Text = "Encomendas Forn"
        '
        'Group8
        '
        Me.Group8.Navigator = Me.eBar
        Me.Group8.Text = "Pagamentos"
        '
        'Group9
        '
        Me.Group9.Navigator = Me.eBar
        Me.Group9.Text = "A Pagar"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 2000
        Me.ToolTip1.InitialDelay = 8000
        Me.ToolTip1.ReshowDelay = 100
        '
        'Grid1
        '
        Me.Grid1.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.Grid1.AllowEditing = False
        Me.Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.Grid1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Grid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ContextMenuStrip = Me.ContextK80X
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Raised
        Me.Grid1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Grid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid1.Location = New System.Drawing.Point(188, 0)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 30
        Me.Grid1.Rows.DefaultSize = 20
        Me.Grid1.Rows.MaxSize = 25
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(1292, 562)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 2
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'ContextK80X
        '
        Me.ContextK80X.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextK80X.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxAdd, Me.mxView, Me.mxPrint, Me.ToolStripSeparator1, Me.mxDelete, Me.ToolStripSeparator2, Me.mxAjustaOrc, Me.mxChangeCli, Me.mxStatus, Me.mxRecalcOrc, Me.mxAnalisaPrecos, Me.mXToExcelCabos, Me.ToolStripSeparator4, Me.mxNotes, Me.mXFollowUps, Me.mxFind, Me.mxSeq, Me.ToolStripSeparator3, Me.mxArquivo, Me.mxTotais, Me.ToolStripSeparator7, Me.mxPedidos, Me.mxContaCorrente})
        Me.ContextK80X.Name = "ContextMenuStrip1"
        Me.ContextK80X.Size = New System.Drawing.Size(250, 740)
        '
        'mxAdd
        '
        Me.mxAdd.Enabled = False
        Me.mxAdd.Image = CType(resources.GetObject("mxAdd.Image"), System.Drawing.Image)
        Me.mxAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxAdd.Name = "mxAdd"
        Me.mxAdd.Size = New System.Drawing.Size(249, 38)
        Me.mxAdd.Text = "Adiciona Orçamento"
        '
        'mxView
        '
        Me.mxView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxViewHdr, Me.mxViewDet})
        Me.mxView.Image = CType(resources.GetObject("mxView.Image"), System.Drawing.Image)
        Me.mxView.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxView.Name = "mxView"
        Me.mxView.Size = New System.Drawing.Size(249, 38)
        Me.mxView.Text = "Visualiza"
        '
        'mxViewHdr
        '
        Me.mxViewHdr.Name = "mxViewHdr"
        Me.mxViewHdr.Size = New System.Drawing.Size(180, 22)
        Me.mxViewHdr.Text = "Cabeçalho"
        '
        'mxViewDet
        '
        Me.mxViewDet.Name = "mxViewDet"
        Me.mxViewDet.Size = New System.Drawing.Size(180, 22)
        Me.mxViewDet.Text = "Detalhes"
        '
        'mxPrint
        '
        Me.mxPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxPrintOrc, Me.mxPrintOrcSemDesct, Me.mxPrintOrcFormat3, Me.mxPrintOrcSemIva, Me.mxPrintOrcFormat4, Me.ToolStripSeparator5, Me.mxPrintCatalogo})
        Me.mxPrint.Image = CType(resources.GetObject("mxPrint.Image"), System.Drawing.Image)
        Me.mxPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxPrint.Name = "mxPrint"
        Me.mxPrint.Size = New System.Drawing.Size(249, 38)
        Me.mxPrint.Text = "Imprime"
        '
        'mxPrintOrc
        '
        Me.mxPrintOrc.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxPrintOrcPT, Me.mxPrintOrcEN, Me.mxPrintOrcSP})
        Me.mxPrintOrc.Name = "mxPrintOrc"
        Me.mxPrintOrc.Size = New System.Drawing.Size(251, 22)
        Me.mxPrintOrc.Text = "Folha de Orçamento c/Descontos"
        '
        'mxPrintOrcPT
        '
        Me.mxPrintOrcPT.Name = "mxPrintOrcPT"
        Me.mxPrintOrcPT.Size = New System.Drawing.Size(180, 22)
        Me.mxPrintOrcPT.Text = "Português"
        '
        'mxPrintOrcEN
        '
        Me.mxPrintOrcEN.Name = "mxPrintOrcEN"
        Me.mxPrintOrcEN.Size = New System.Drawing.Size(180, 22)
        Me.mxPrintOrcEN.Text = "Inglês"
        '
        'mxPrintOrcSP
        '
        Me.mxPrintOrcSP.Name = "mxPrintOrcSP"
        Me.mxPrintOrcSP.Size = New System.Drawing.Size(180, 22)
        Me.mxPrintOrcSP.Text = "Espanhol"
        '
        'mxPrintOrcSemDesct
        '
        Me.mxPrintOrcSemDesct.Name = "mxPrintOrcSemDesct"
        Me.mxPrintOrcSemDesct.Size = New System.Drawing.Size(251, 22)
        Me.mxPrintOrcSemDesct.Text = "Folha de Orçamento s/Descontos"
        '
        'mxPrintOrcFormat3
        '
        Me.mxPrintOrcFormat3.Name = "mxPrintOrcFormat3"
        Me.mxPrintOrcFormat3.Size = New System.Drawing.Size(251, 22)
        Me.mxPrintOrcFormat3.Text = "Folha de Orçamento - Formato 3"
        '
        'mxPrintOrcSemIva
        '
        Me.mxPrintOrcSemIva.Name = "mxPrintOrcSemIva"
        Me.mxPrintOrcSemIva.Size = New System.Drawing.Size(251, 22)
        Me.mxPrintOrcSemIva.Text = "Folha de Orçamento sem IVA"
        '
        'mxPrintOrcFormat4
        '
        Me.mxPrintOrcFormat4.Name = "mxPrintOrcFormat4"
        Me.mxPrintOrcFormat4.Size = New System.Drawing.Size(251, 22)
        Me.mxPrintOrcFormat4.Text = "Folha de Orçamento - Formato 4"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(248, 6)
        '
        'mxPrintCatalogo
        '
        Me.mxPrintCatalogo.Name = "mxPrintCatalogo"
        Me.mxPrintCatalogo.Size = New System.Drawing.Size(251, 22)
        Me.mxPrintCatalogo.Text = "Catálogo"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(246, 6)
        '
        'mxDelete
        '
        Me.mxDelete.Enabled = False
        Me.mxDelete.Image = CType(resources.GetObject("mxDelete.Image"), System.Drawing.Image)
        Me.mxDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxDelete.Name = "mxDelete"
        Me.mxDelete.Size = New System.Drawing.Size(249, 38)
        Me.mxDelete.Text = "Elimina"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(246, 6)
        '
        'mxAjustaOrc
        '
        Me.mxAjustaOrc.Enabled = False
        Me.mxAjustaOrc.Image = CType(resources.GetObject("mxAjustaOrc.Image"), System.Drawing.Image)
        Me.mxAjustaOrc.Name = "mxAjustaOrc"
        Me.mxAjustaOrc.Size = New System.Drawing.Size(249, 38)
        Me.mxAjustaOrc.Text = "Ajusta Orçamento"
        '
        'mxChangeCli
        '
        Me.mxChangeCli.Enabled = False
        Me.mxChangeCli.Image = CType(resources.GetObject("mxChangeCli.Image"), System.Drawing.Image)
        Me.mxChangeCli.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxChangeCli.Name = "mxChangeCli"
        Me.mxChangeCli.Size = New System.Drawing.Size(249, 38)
        Me.mxChangeCli.Text = "Altera o Cliente"
        '
        'mxStatus
        '
        Me.mxStatus.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxStatusA, Me.mxStatusB, Me.mxStatusC, Me.mxStatusD, Me.mxStatusX})
        Me.mxStatus.Image = CType(resources.GetObject("mxStatus.Image"), System.Drawing.Image)
        Me.mxStatus.Name = "mxStatus"
        Me.mxStatus.Size = New System.Drawing.Size(249, 38)
        Me.mxStatus.Text = "Muda Situação do Orçamento"
        '
        'mxStatusA
        '
        Me.mxStatusA.Name = "mxStatusA"
        Me.mxStatusA.Size = New System.Drawing.Size(199, 22)
        Me.mxStatusA.Text = "A - Aberto"
        '
        'mxStatusB
        '
        Me.mxStatusB.Name = "mxStatusB"
        Me.mxStatusB.Size = New System.Drawing.Size(199, 22)
        Me.mxStatusB.Text = "B - Enviado ao Cliente"
        '
        'mxStatusC
        '
        Me.mxStatusC.Name = "mxStatusC"
        Me.mxStatusC.Size = New System.Drawing.Size(199, 22)
        Me.mxStatusC.Text = "C - Aceite na Totalidade"
        '
        'mxStatusD
        '
        Me.mxStatusD.Name = "mxStatusD"
        Me.mxStatusD.Size = New System.Drawing.Size(199, 22)
        Me.mxStatusD.Text = "D - Aceite Parcialmente"
        '
        'mxStatusX
        '
        Me.mxStatusX.Name = "mxStatusX"
        Me.mxStatusX.Size = New System.Drawing.Size(199, 22)
        Me.mxStatusX.Text = "X - Não Aceite"
        '
        'mxRecalcOrc
        '
        Me.mxRecalcOrc.Enabled = False
        Me.mxRecalcOrc.Image = CType(resources.GetObject("mxRecalcOrc.Image"), System.Drawing.Image)
        Me.mxRecalcOrc.Name = "mxRecalcOrc"
        Me.mxRecalcOrc.Size = New System.Drawing.Size(249, 38)
        Me.mxRecalcOrc.Text = "Recálcula o Orçamento"
        '
        'mxAnalisaPrecos
        '
        Me.mxAnalisaPrecos.Image = CType(resources.GetObject("mxAnalisaPrecos.Image"), System.Drawing.Image)
        Me.mxAnalisaPrecos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxAnalisaPrecos.Name = "mxAnalisaPrecos"
        Me.mxAnalisaPrecos.Size = New System.Drawing.Size(249, 38)
        Me.mxAnalisaPrecos.Text = "Análise de Preços"
        '
        'mXToExcelCabos
        '
        Me.mXToExcelCabos.Image = CType(resources.GetObject("mXToExcelCabos.Image"), System.Drawing.Image)
        Me.mXToExcelCabos.Name = "mXToExcelCabos"
        Me.mXToExcelCabos.Size = New System.Drawing.Size(249, 38)
        Me.mXToExcelCabos.Text = "Exporta para Excel (Cabos)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(246, 6)
        '
        'mxNotes
        '
        Me.mxNotes.Image = CType(resources.GetObject("mxNotes.Image"), System.Drawing.Image)
        Me.mxNotes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxNotes.Name = "mxNotes"
        Me.mxNotes.Size = New System.Drawing.Size(249, 38)
        Me.mxNotes.Text = "Notas Diversas"
        '
        'mXFollowUps
        '
        Me.mXFollowUps.Image = CType(resources.GetObject("mXFollowUps.Image"), System.Drawing.Image)
        Me.mXFollowUps.Name = "mXFollowUps"
        Me.mXFollowUps.Size = New System.Drawing.Size(249, 38)
        Me.mXFollowUps.Text = "Follow Ups"
        '
        'mxFind
        '
        Me.mxFind.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxFindNum, Me.mxFindCli, Me.mxFindData, Me.ToolStripSeparator8, Me.mxFiltraRef, Me.mxCleanFiltro})
        Me.mxFind.Image = CType(resources.GetObject("mxFind.Image"), System.Drawing.Image)
        Me.mxFind.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxFind.Name = "mxFind"
        Me.mxFind.Size = New System.Drawing.Size(249, 38)
        Me.mxFind.Text = "Pesquisa"
        '
        'mxFindNum
        '
        Me.mxFindNum.Name = "mxFindNum"
        Me.mxFindNum.Size = New System.Drawing.Size(197, 22)
        Me.mxFindNum.Text = "Número de Orçamento"
        '
        'mxFindCli
        '
        Me.mxFindCli.Name = "mxFindCli"
        Me.mxFindCli.Size = New System.Drawing.Size(197, 22)
        Me.mxFindCli.Text = "Cliente"
        '
        'mxFindData
        '
        Me.mxFindData.Name = "mxFindData"
        Me.mxFindData.Size = New System.Drawing.Size(197, 22)
        Me.mxFindData.Text = "Data"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(194, 6)
        '
        'mxFiltraRef
        '
        Me.mxFiltraRef.Name = "mxFiltraRef"
        Me.mxFiltraRef.Size = New System.Drawing.Size(197, 22)
        Me.mxFiltraRef.Text = "Filtra Referência"
        '
        'mxCleanFiltro
        '
        Me.mxCleanFiltro.Name = "mxCleanFiltro"
        Me.mxCleanFiltro.Size = New System.Drawing.Size(197, 22)
        Me.mxCleanFiltro.Text = "Limpa Filtro"
        '
        'mxSeq
        '
        Me.mxSeq.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxSeqNum, Me.mxSeqCli, Me.mxSeqData, Me.mxSeqRef})
        Me.mxSeq.Image = CType(resources.GetObject("mxSeq.Image"), System.Drawing.Image)
        Me.mxSeq.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxSeq.Name = "mxSeq"
        Me.mxSeq.Size = New System.Drawing.Size(249, 38)
        Me.mxSeq.Text = "Sequência de Visualização"
        '
        'mxSeqNum
        '
        Me.mxSeqNum.Name = "mxSeqNum"
        Me.mxSeqNum.Size = New System.Drawing.Size(197, 22)
        Me.mxSeqNum.Text = "Número de Orçamento"
        '
        'mxSeqCli
        '
        Me.mxSeqCli.Name = "mxSeqCli"
        Me.mxSeqCli.Size = New System.Drawing.Size(197, 22)
        Me.mxSeqCli.Text = "Cliente"
        '
        'mxSeqData
        '
        Me.mxSeqData.Name = "mxSeqData"
        Me.mxSeqData.Size = New System.Drawing.Size(197, 22)
        Me.mxSeqData.Text = "Data"
        '
        'mxSeqRef
        '
        Me.mxSeqRef.Name = "mxSeqRef"
        Me.mxSeqRef.Size = New System.Drawing.Size(197, 22)
        Me.mxSeqRef.Text = "Referência"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(246, 6)
        '
        'mxArquivo
        '
        Me.mxArquivo.Image = CType(resources.GetObject("mxArquivo.Image"), System.Drawing.Image)
        Me.mxArquivo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxArquivo.Name = "mxArquivo"
        Me.mxArquivo.Size = New System.Drawing.Size(249, 38)
        Me.mxArquivo.Text = "Arquivo Electrónico"
        '
        'mxTotais
        '
        Me.mxTotais.Image = CType(resources.GetObject("mxTotais.Image"), System.Drawing.Image)
        Me.mxTotais.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxTotais.Name = "mxTotais"
        Me.mxTotais.Size = New System.Drawing.Size(249, 38)
        Me.mxTotais.Text = "Totais de Orçamentos"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(246, 6)
        '
        'mxPedidos
        '
        Me.mxPedidos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxPedeAutorizacao, Me.mxAutoriza, Me.ToolStripSeparator6})
        Me.mxPedidos.Image = CType(resources.GetObject("mxPedidos.Image"), System.Drawing.Image)
        Me.mxPedidos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxPedidos.Name = "mxPedidos"
        Me.mxPedidos.Size = New System.Drawing.Size(249, 38)
        Me.mxPedidos.Text = "Processa Autorizações"
        '
        'mxPedeAutorizacao
        '
        Me.mxPedeAutorizacao.Name = "mxPedeAutorizacao"
        Me.mxPedeAutorizacao.Size = New System.Drawing.Size(181, 22)
        Me.mxPedeAutorizacao.Text = "Solicita Autorização"
        '
        'mxAutoriza
        '
        Me.mxAutoriza.Name = "mxAutoriza"
        Me.mxAutoriza.Size = New System.Drawing.Size(181, 22)
        Me.mxAutoriza.Text = "Autoriza Orçamento"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(178, 6)
        '
        'mxContaCorrente
        '
        Me.mxContaCorrente.Image = CType(resources.GetObject("mxContaCorrente.Image"), System.Drawing.Image)
        Me.mxContaCorrente.Name = "mxContaCorrente"
        Me.mxContaCorrente.Size = New System.Drawing.Size(249, 38)
        Me.mxContaCorrente.Text = "Conta Corrente do Cliente"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Left)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Right)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Bottom)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Top)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 52)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1498, 64)
        Me.Panel1.TabIndex = 0
        '
        '_Panel1_Toolbars_Dock_Area_Left
        '
        Me._Panel1_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._Panel1_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 63)
        Me._Panel1_Toolbars_Dock_Area_Left.Name = "_Panel1_Toolbars_Dock_Area_Left"
        Me._Panel1_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 1)
        Me._Panel1_Toolbars_Dock_Area_Left.ToolbarsManager = Me.Toolbar1
        '
        'Toolbar1
        '
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.True
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.Panel1
        Me.Toolbar1.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar1.LockToolbars = True
        Me.Toolbar1.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Fade
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.True
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2003
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12, ButtonTool13, ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool17, ButtonTool18, ButtonTool19, ButtonTool20})
        UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Style3D
        UltraToolbar1.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.West
        UltraToolbar1.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.False
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Style3D
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.None
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndTextVertical
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        ButtonTool21.SharedPropsInternal.AllowMultipleInstances = False
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        ButtonTool21.SharedPropsInternal.AppearancesLarge.Appearance = Appearance1
        ButtonTool21.SharedPropsInternal.Caption = "Ajuda"
        ButtonTool21.SharedPropsInternal.ToolTipText = "Documentação online"
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        ButtonTool22.SharedPropsInternal.AppearancesLarge.Appearance = Appearance2
        ButtonTool22.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool22.SharedPropsInternal.ToolTipText = "Página Anterior"
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool23.SharedPropsInternal.AppearancesLarge.Appearance = Appearance3
        ButtonTool23.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool23.SharedPropsInternal.ToolTipText = "Página Seguinte"
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool24.SharedPropsInternal.AppearancesLarge.Appearance = Appearance4
        ButtonTool24.SharedPropsInternal.Caption = "Cli"
        ButtonTool24.SharedPropsInternal.ToolTipText = "Ficheiro de Clientes"
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool25.SharedPropsInternal.AppearancesLarge.Appearance = Appearance5
        ButtonTool25.SharedPropsInternal.Caption = "Saída"
        ButtonTool25.SharedPropsInternal.ToolTipText = "Saída do programa"
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool26.SharedPropsInternal.AppearancesLarge.Appearance = Appearance6
        ButtonTool26.SharedPropsInternal.Caption = "Forn"
        ButtonTool26.SharedPropsInternal.ToolTipText = "Ficheiro de Fornecedores"
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool27.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        ButtonTool27.SharedPropsInternal.Caption = "Prod"
        ButtonTool27.SharedPropsInternal.ToolTipText = "Ficheiro de Produtos"
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool28.SharedPropsInternal.AppearancesLarge.Appearance = Appearance8
        ButtonTool28.SharedPropsInternal.Caption = "Calc"
        ButtonTool28.SharedPropsInternal.ToolTipText = "Calculadora"
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool29.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        ButtonTool29.SharedPropsInternal.Caption = "Calº"
        ButtonTool29.SharedPropsInternal.ToolTipText = "Calendário"
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool30.SharedPropsInternal.AppearancesLarge.Appearance = Appearance10
        ButtonTool30.SharedPropsInternal.Caption = "Menu"
        ButtonTool30.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool31.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool31.SharedPropsInternal.Caption = "Mail"
        ButtonTool31.SharedPropsInternal.ToolTipText = "Envio de Email através do Outlook"
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool32.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        ButtonTool32.SharedPropsInternal.Caption = "Scanner"
        ButtonTool32.SharedPropsInternal.ToolTipText = "Arquivo Electronico de Documentos"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool33.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool33.SharedPropsInternal.Caption = "Orç Rápido"
        ButtonTool33.SharedPropsInternal.ToolTipText = "Ecrã de Orçamento Rápido"
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        ButtonTool34.SharedPropsInternal.AppearancesLarge.Appearance = Appearance14
        ButtonTool34.SharedPropsInternal.Caption = "CRM"
        ButtonTool34.SharedPropsInternal.ToolTipText = "Gestão de Actividades de Clientes"
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        ButtonTool35.SharedPropsInternal.AppearancesLarge.Appearance = Appearance15
        ButtonTool35.SharedPropsInternal.Caption = "FollowUp"
        ButtonTool35.SharedPropsInternal.ToolTipText = "Sub Sistema de Seguimento de Orçamentos"
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        ButtonTool36.SharedPropsInternal.AppearancesLarge.Appearance = Appearance16
        ButtonTool36.SharedPropsInternal.Caption = "Totais"
        ButtonTool36.SharedPropsInternal.ToolTipText = "Gráfico Estatistico de Orçamentos"
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        ButtonTool37.SharedPropsInternal.AppearancesLarge.Appearance = Appearance17
        ButtonTool37.SharedPropsInternal.Caption = "Imprime"
        Appearance18.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        ButtonTool38.SharedPropsInternal.AppearancesLarge.Appearance = Appearance18
        ButtonTool38.SharedPropsInternal.Caption = "Agenda"
        ButtonTool38.SharedPropsInternal.ToolTipText = "Agenda Pessoal"
        Appearance19.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        ButtonTool39.SharedPropsInternal.AppearancesLarge.Appearance = Appearance19
        ButtonTool39.SharedPropsInternal.Caption = "Bobines"
        ButtonTool39.SharedPropsInternal.ToolTipText = "Mostra Ficheiro de Bobines"
        Appearance20.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        ButtonTool40.SharedPropsInternal.AppearancesLarge.Appearance = Appearance20
        ButtonTool40.SharedPropsInternal.Caption = "Teclado"
        ButtonTool40.SharedPropsInternal.ToolTipText = "Teclado Virtual no ecrã"
        Appearance21.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        ButtonTool41.SharedPropsInternal.AppearancesLarge.Appearance = Appearance21
        ButtonTool41.SharedPropsInternal.Caption = "Assinatura"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool21, ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27, ButtonTool28, ButtonTool29, ButtonTool30, ButtonTool31, ButtonTool32, ButtonTool33, ButtonTool34, ButtonTool35, ButtonTool36, ButtonTool37, ButtonTool38, ButtonTool39, ButtonTool40, ButtonTool41})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
        '
        '_Panel1_Toolbars_Dock_Area_Right
        '
        Me._Panel1_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Panel1_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1498, 63)
        Me._Panel1_Toolbars_Dock_Area_Right.Name = "_Panel1_Toolbars_Dock_Area_Right"
        Me._Panel1_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 1)
        Me._Panel1_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_Bottom
        '
        Me._Panel1_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Panel1_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 64)
        Me._Panel1_Toolbars_Dock_Area_Bottom.Name = "_Panel1_Toolbars_Dock_Area_Bottom"
        Me._Panel1_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1498, 0)
        Me._Panel1_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_Top
        '
        Me._Panel1_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._Panel1_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._Panel1_Toolbars_Dock_Area_Top.Name = "_Panel1_Toolbars_Dock_Area_Top"
        Me._Panel1_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1498, 63)
        Me._Panel1_Toolbars_Dock_Area_Top.ToolbarsManager = Me.Toolbar1
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VScroll1.Location = New System.Drawing.Point(1480, 0)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.ScrollTipsEnabled = False
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(18, 562)
        Me.VScroll1.TabIndex = 119
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 678)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance22.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        UltraStatusPanel1.Appearance = Appearance22
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.DateTime
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        UltraStatusPanel2.Appearance = Appearance23
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.OwnerDrawImage
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.TextAndImage
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.TextAndImage
        UltraStatusPanel4.KeyStateInfo.Key = Infragistics.Win.UltraWinStatusBar.KeyState.CapsLock
        UltraStatusPanel4.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel4.Width = 40
        UltraStatusPanel5.Key = "SysName"
        UltraStatusPanel5.Text = "LaserWin"
        UltraStatusPanel6.Key = "Version"
        UltraStatusPanel6.Text = "Ver 1.0 (25/12/2003)"
        UltraStatusPanel6.Width = 120
        UltraStatusPanel7.Key = "Licence"
        UltraStatusPanel7.Text = "Licenciado a:"
        UltraStatusPanel7.Width = 370
        UltraStatusPanel8.Key = "Copyright"
        UltraStatusPanel8.Text = "Copyright Beldavel, Lda. 2007"
        UltraStatusPanel8.Width = 180
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, UltraStatusPanel3, UltraStatusPanel4, UltraStatusPanel5, UltraStatusPanel6, UltraStatusPanel7, UltraStatusPanel8})
        Me.StatusBar1.Size = New System.Drawing.Size(1498, 24)
        Me.StatusBar1.TabIndex = 2
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        'miDetails
        '
        Me.miDetails.Index = 1
        Me.miDetails.Text = "&Detalhes"
        '
        'ContextK80
        '
        Me.ContextK80.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miAdd, Me.miView, Me.miPrint, Me.MenuItem79, Me.miDelete, Me.MenuItem80, Me.MenuItem3, Me.miAjusta, Me.miAltCli, Me.miNotes, Me.miFollowUp, Me.MenuItem81, Me.miFind, Me.miSeq, Me.MenuItem1, Me.miArquivo, Me.miExcelCabos, Me.miTotais, Me.MenuItem4, Me.miAutoriza, Me.miContaCorr, Me.MenuItem5, Me.miPreços, Me.miRecalc})
        '
        'miAdd
        '
        Me.miAdd.Enabled = False
        Me.miAdd.Index = 0
        Me.miAdd.Text = "&Adiciona um novo Orçamento"
        '
        'miView
        '
        Me.miView.Index = 1
        Me.miView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miHeader, Me.miDetails})
        Me.miView.Text = "&Visualiza Orçamento"
        '
        'miHeader
        '
        Me.miHeader.Index = 0
        Me.miHeader.Text = "&Cabeçalho"
        '
        'miPrint
        '
        Me.miPrint.Enabled = False
        Me.miPrint.Index = 2
        Me.miPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miPrintEnc, Me.miPrintEnc2, Me.mPrintOrc3, Me.miPrintOrc4, Me.MenuItem9, Me.miPrintOrc2015, Me.MenuItem2, Me.miPrintCat})
        Me.miPrint.Text = "&Imprime"
        '
        'miPrintEnc
        '
        Me.miPrintEnc.Index = 0
        Me.miPrintEnc.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miPrintEncP, Me.miPrintEncS, Me.miPrintEncE})
        Me.miPrintEnc.Text = "Folha de Orçamento c/Descontos"
        '
        'miPrintEncP
        '
        Me.miPrintEncP.Index = 0
        Me.miPrintEncP.Text = "Português"
        '
        'miPrintEncS
        '
        Me.miPrintEncS.Index = 1
        Me.miPrintEncS.Text = "Espanhol"
        '
        'miPrintEncE
        '
        Me.miPrintEncE.Index = 2
        Me.miPrintEncE.Text = "Inglês"
        '
        'miPrintEnc2
        '
        Me.miPrintEnc2.Index = 1
        Me.miPrintEnc2.Text = "Folha de Orçamentos s/Descontos"
        '
        'mPrintOrc3
        '
        Me.mPrintOrc3.Index = 2
        Me.mPrintOrc3.Text = "Folha de Orçamento - Formato 3"
        '
        'miPrintOrc4
        '
        Me.miPrintOrc4.Index = 3
        Me.miPrintOrc4.Text = "Folha de Orçamento sem IVA"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 4
        Me.MenuItem9.Text = "-"
        '
        'miPrintOrc2015
        '
        Me.miPrintOrc2015.Index = 5
        Me.miPrintOrc2015.Text = "Folha de Orçamento ver 2015"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 6
        Me.MenuItem2.Text = "-"
        '
        'miPrintCat
        '
        Me.miPrintCat.Index = 7
        Me.miPrintCat.Text = "Catálogo"
        '
        'MenuItem79
        '
        Me.MenuItem79.Index = 3
        Me.MenuItem79.Text = "-"
        '
        'miDelete
        '
        Me.miDelete.Enabled = False
        Me.miDelete.Index = 4
        Me.miDelete.Text = "&Elimina"
        '
        'MenuItem80
        '
        Me.MenuItem80.Index = 5
        Me.MenuItem80.Text = "-"
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = False
        Me.MenuItem3.Index = 6
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miStatA, Me.miStatB, Me.miStatC, Me.miStatD, Me.miStatX})
        Me.MenuItem3.Text = "Muda Situação"
        '
        'miStatA
        '
        Me.miStatA.Index = 0
        Me.miStatA.Text = "A - Aberto"
        '
        'miStatB
        '
        Me.miStatB.Index = 1
        Me.miStatB.Text = "B - Enviado ao Cliente"
        '
        'miStatC
        '
        Me.miStatC.Index = 2
        Me.miStatC.Text = "C - Aceite na Totalidade"
        '
        'miStatD
        '
        Me.miStatD.Index = 3
        Me.miStatD.Text = "D - Aceite Parcialmente"
        '
        'miStatX
        '
        Me.miStatX.Index = 4
        Me.miStatX.Text = "X - Não Aceite"
        '
        'miAjusta
        '
        Me.miAjusta.Enabled = False
        Me.miAjusta.Index = 7
        Me.miAjusta.Text = "Ajusta Orçamento"
        '
        'miAltCli
        '
        Me.miAltCli.Enabled = False
        Me.miAltCli.Index = 8
        Me.miAltCli.Text = "Altera o &Cliente"
        '
        'miNotes
        '
        Me.miNotes.Index = 9
        Me.miNotes.Text = "&Notas Diversas"
        '
        'miFollowUp
        '
        Me.miFollowUp.Index = 10
        Me.miFollowUp.Text = "&Follow Ups"
        '
        'MenuItem81
        '
        Me.MenuItem81.Index = 11
        Me.MenuItem81.Text = "-"
        '
        'miFind
        '
        Me.miFind.Index = 12
        Me.miFind.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindEnc, Me.miFindCli, Me.miFindDate, Me.MenuItem8, Me.miFindRef, Me.miCleanFilter})
        Me.miFind.Text = "&Pesquisa"
        '
        'miFindEnc
        '
        Me.miFindEnc.Index = 0
        Me.miFindEnc.Text = "Orçamento"
        '
        'miFindCli
        '
        Me.miFindCli.Index = 1
        Me.miFindCli.Text = "Cliente"
        '
        'miFindDate
        '
        Me.miFindDate.Index = 2
        Me.miFindDate.Text = "Data"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 3
        Me.MenuItem8.Text = "-"
        '
        'miFindRef
        '
        Me.miFindRef.Index = 4
        Me.miFindRef.Text = "Filtra Referência"
        '
        'miCleanFilter
        '
        Me.miCleanFilter.Index = 5
        Me.miCleanFilter.Text = "Limpa Filtro"
        '
        'miSeq
        '
        Me.miSeq.Index = 13
        Me.miSeq.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miSeqNum, Me.miSeqCli, Me.miSeqDate, Me.miSeqRef})
        Me.miSeq.Text = "Sequência de Visualização"
        '
        'miSeqNum
        '
        Me.miSeqNum.Index = 0
        Me.miSeqNum.Text = "Orçamento"
        '
        'miSeqCli
        '
        Me.miSeqCli.Index = 1
        Me.miSeqCli.Text = "Cliente"
        '
        'miSeqDate
        '
        Me.miSeqDate.Index = 2
        Me.miSeqDate.Text = "Data"
        '
        'miSeqRef
        '
        Me.miSeqRef.Index = 3
        Me.miSeqRef.Text = "Referência"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 14
        Me.MenuItem1.Text = "-"
        '
        'miArquivo
        '
        Me.miArquivo.Index = 15
        Me.miArquivo.Text = "Arquivo Electrónico"
        '
        'miExcelCabos
        '
        Me.miExcelCabos.Index = 16
        Me.miExcelCabos.Text = "Exporta para Excel (Cabos)"
        '
        'miTotais
        '
        Me.miTotais.Index = 17
        Me.miTotais.Text = "&Totais de Orçamentos"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 18
        Me.MenuItem4.Text = "-"
        '
        'miAutoriza
        '
        Me.miAutoriza.Index = 19
        Me.miAutoriza.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miPedeAuto, Me.miProcAuto})
        Me.miAutoriza.Text = "Autorização"
        '
        'miPedeAuto
        '
        Me.miPedeAuto.Index = 0
        Me.miPedeAuto.Text = "Pede Autorização"
        '
        'miProcAuto
        '
        Me.miProcAuto.Index = 1
        Me.miProcAuto.Text = "Processa Autorização"
        '
        'miContaCorr
        '
        Me.miContaCorr.Index = 20
        Me.miContaCorr.Text = "&Situação (Conta Corrente)"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 21
        Me.MenuItem5.Text = "-"
        '
        'miPreços
        '
        Me.miPreços.Index = 22
        Me.miPreços.Text = "Análise de Preços"
        '
        'miRecalc
        '
        Me.miRecalc.Enabled = False
        Me.miRecalc.Index = 23
        Me.miRecalc.Text = "&Recalcula o Orçamento"
        '
        'miFindCli2
        '
        Me.miFindCli2.Index = 1
        Me.miFindCli2.Text = "Cliente"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "&Cabeçalho"
        '
        'SubMenu2
        '
        Me.SubMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindEnc2, Me.miFindCli2, Me.miFindDate2})
        '
        'miFindEnc2
        '
        Me.miFindEnc2.Index = 0
        Me.miFindEnc2.Text = "Orçamento"
        '
        'miFindDate2
        '
        Me.miFindDate2.Index = 2
        Me.miFindDate2.Text = "Data"
        '
        'SubMenu1
        '
        Me.SubMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem7})
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 1
        Me.MenuItem7.Text = "&Detalhes"
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.NicePanel1)
        Me.C1Sizer1.Controls.Add(Me.Grid1)
        Me.C1Sizer1.Controls.Add(Me.eBar)
        Me.C1Sizer1.Controls.Add(Me.VScroll1)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "98.576512455516:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.4659546061415:False:False;"
        Me.C1Sizer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 116)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1498, 562)
        Me.C1Sizer1.TabIndex = 1
        Me.C1Sizer1.TabStop = False
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.None
        ContainerImage2.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage2
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sScan)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        Me.NicePanel1.Controls.Add(Me.btnOK)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.CommentIcon
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Pesquisa Referência"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(712, 345)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(283, 162)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle2.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Gradient_Horizontal
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle2.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle2
        Me.NicePanel1.TabIndex = 3
        Me.NicePanel1.Visible = False
        '
        'sScan
        '
        Me.sScan.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sScan.Location = New System.Drawing.Point(23, 55)
        Me.sScan.MaxLength = 20
        Me.sScan.Name = "sScan"
        Me.sScan.Size = New System.Drawing.Size(232, 21)
        Me.sScan.TabIndex = 0
        '
        'btnCancel
        '
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        Me.btnCancel.Appearance = Appearance24
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(160, 96)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Desiste"
        '
        'btnOK
        '
        Appearance25.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        Me.btnOK.Appearance = Appearance25
        Me.btnOK.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnOK.Location = New System.Drawing.Point(24, 96)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 44)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        '
        '_PCFK80_Lista_Toolbars_Dock_Area_Left
        '
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 52)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.Name = "_PCFK80_Lista_Toolbars_Dock_Area_Left"
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 626)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenu0K
        '
        'MainMenu0K
        '
        Me.MainMenu0K.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.True
        Me.MainMenu0K.DesignerFlags = 1
        Me.MainMenu0K.DockWithinContainer = Me
        Me.MainMenu0K.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenu0K.LockToolbars = True
        Me.MainMenu0K.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Fade
        Me.MainMenu0K.ShowFontNamesInFont = False
        Me.MainMenu0K.ShowFullMenusDelay = 500
        Me.MainMenu0K.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2007
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 0
        UltraToolbar2.IsMainMenuBar = True
        UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1, PopupMenuTool2, PopupMenuTool3, PopupMenuTool4})
        UltraToolbar2.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.False
        UltraToolbar2.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Style3D
        UltraToolbar2.Text = "Main Menu Clientes"
        Me.MainMenu0K.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar2})
        Me.MainMenu0K.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Style3D
        PopupMenuTool5.SharedPropsInternal.AllowMultipleInstances = False
        PopupMenuTool5.SharedPropsInternal.Caption = "Opções"
        PopupMenuTool5.SharedPropsInternal.Category = "MainMenu"
        ButtonTool43.InstanceProps.IsFirstInGroup = True
        PopupMenuTool5.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool6, ButtonTool42, ButtonTool43, ButtonTool44, ButtonTool45})
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        PopupMenuTool7.SharedPropsInternal.AppearancesLarge.Appearance = Appearance26
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        PopupMenuTool7.SharedPropsInternal.AppearancesSmall.Appearance = Appearance27
        PopupMenuTool7.SharedPropsInternal.Caption = "Impressão de Mapas"
        PopupMenuTool7.SharedPropsInternal.Category = "MainMenu"
        ButtonTool48.InstanceProps.IsFirstInGroup = True
        ButtonTool49.InstanceProps.IsFirstInGroup = True
        PopupMenuTool7.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool46, ButtonTool47, ButtonTool48, ButtonTool49})
        ButtonTool50.SharedPropsInternal.Caption = "Lista de Orçamentos"
        ButtonTool50.SharedPropsInternal.Category = "MainMenu"
        ButtonTool51.SharedPropsInternal.Caption = "Lista de Itens de Orçamentos"
        ButtonTool51.SharedPropsInternal.Category = "MainMenu"
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool52.SharedPropsInternal.AppearancesLarge.Appearance = Appearance28
        ButtonTool52.SharedPropsInternal.Caption = "Adiciona Cliente"
        ButtonTool52.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool8.SharedPropsInternal.Caption = "Ficheiros Base"
        PopupMenuTool8.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool9.InstanceProps.IsFirstInGroup = True
        PopupMenuTool8.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool53, ButtonTool54, ButtonTool55, PopupMenuTool9})
        Appearance29.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        ButtonTool56.SharedPropsInternal.AppearancesLarge.Appearance = Appearance29
        ButtonTool56.SharedPropsInternal.Caption = "Ficheiro de Clientes"
        ButtonTool56.SharedPropsInternal.Category = "MainMenu"
        ButtonTool56.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        Appearance30.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        ButtonTool57.SharedPropsInternal.AppearancesLarge.Appearance = Appearance30
        ButtonTool57.SharedPropsInternal.Caption = "Ficheiro de Fornecedores"
        ButtonTool57.SharedPropsInternal.Category = "MainMenu"
        ButtonTool57.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F6
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        ButtonTool58.SharedPropsInternal.AppearancesLarge.Appearance = Appearance31
        ButtonTool58.SharedPropsInternal.Caption = "Ficheiro de Produtos"
        ButtonTool58.SharedPropsInternal.Category = "MainMenu"
        ButtonTool58.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        PopupMenuTool10.SharedPropsInternal.Caption = "Visualiza Tabelas"
        PopupMenuTool10.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool10.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool59, ButtonTool60, ButtonTool61, PopupMenuTool11, ButtonTool62, ButtonTool63, ButtonTool64, StateButtonTool1, ButtonTool65, ButtonTool66, ButtonTool67, ButtonTool68, ButtonTool69, ButtonTool70, ButtonTool71})
        ButtonTool72.SharedPropsInternal.Caption = "Bancos"
        ButtonTool72.SharedPropsInternal.Category = "MainMenu"
        ButtonTool73.SharedPropsInternal.Caption = "Vendedores"
        ButtonTool73.SharedPropsInternal.Category = "MainMenu"
        ButtonTool74.SharedPropsInternal.Caption = "Armazéns"
        ButtonTool74.SharedPropsInternal.Category = "MainMenu"
        ButtonTool75.SharedPropsInternal.Caption = "Famílias"
        ButtonTool75.SharedPropsInternal.Category = "MainMenu"
        Appearance32.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        ButtonTool76.SharedPropsInternal.AppearancesSmall.Appearance = Appearance32
        ButtonTool76.SharedPropsInternal.Caption = "Memos/Notas Diversas"
        ButtonTool76.SharedPropsInternal.Category = "MainMenu"
        ButtonTool76.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        PopupMenuTool12.SharedPropsInternal.Caption = "Utilitários"
        PopupMenuTool12.SharedPropsInternal.Category = "MainMenu"
        ButtonTool81.InstanceProps.IsFirstInGroup = True
        ButtonTool83.InstanceProps.IsFirstInGroup = True
        PopupMenuTool12.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool77, ButtonTool78, ButtonTool79, ButtonTool80, ButtonTool81, ButtonTool82, ButtonTool83})
        Appearance33.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        ButtonTool84.SharedPropsInternal.AppearancesLarge.Appearance = Appearance33
        ButtonTool84.SharedPropsInternal.Caption = "Envio de Email"
        ButtonTool84.SharedPropsInternal.Category = "MainMenu"
        Appearance34.Image = CType(resources.GetObject("Appearance34.Image"), Object)
        ButtonTool85.SharedPropsInternal.AppearancesLarge.Appearance = Appearance34
        ButtonTool85.SharedPropsInternal.Caption = "Máquina de Calcular"
        ButtonTool85.SharedPropsInternal.Category = "MainMenu"
        Appearance35.Image = CType(resources.GetObject("Appearance35.Image"), Object)
        ButtonTool86.SharedPropsInternal.AppearancesLarge.Appearance = Appearance35
        ButtonTool86.SharedPropsInternal.Caption = "Calendário"
        ButtonTool86.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool13.SharedPropsInternal.Caption = "Liguagem"
        PopupMenuTool13.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool13.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool87, ButtonTool88, ButtonTool89, ButtonTool90})
        Appearance36.Image = CType(resources.GetObject("Appearance36.Image"), Object)
        ButtonTool91.SharedPropsInternal.AppearancesSmall.Appearance = Appearance36
        ButtonTool91.SharedPropsInternal.Caption = "Português"
        ButtonTool91.SharedPropsInternal.Category = "MainMenu"
        Appearance37.Image = CType(resources.GetObject("Appearance37.Image"), Object)
        ButtonTool92.SharedPropsInternal.AppearancesSmall.Appearance = Appearance37
        ButtonTool92.SharedPropsInternal.Caption = "Inglês"
        ButtonTool92.SharedPropsInternal.Category = "MainMenu"
        Appearance38.Image = CType(resources.GetObject("Appearance38.Image"), Object)
        ButtonTool93.SharedPropsInternal.AppearancesSmall.Appearance = Appearance38
        ButtonTool93.SharedPropsInternal.Caption = "Espanhol"
        ButtonTool93.SharedPropsInternal.Category = "MainMenu"
        Appearance39.Image = CType(resources.GetObject("Appearance39.Image"), Object)
        ButtonTool94.SharedPropsInternal.AppearancesSmall.Appearance = Appearance39
        ButtonTool94.SharedPropsInternal.Caption = "Francês"
        ButtonTool94.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool14.SharedPropsInternal.Caption = "Help"
        PopupMenuTool14.SharedPropsInternal.Category = "MainMenu"
        ButtonTool96.InstanceProps.IsFirstInGroup = True
        ButtonTool98.InstanceProps.IsFirstInGroup = True
        PopupMenuTool14.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool95, ButtonTool96, ButtonTool97, ButtonTool98})
        Appearance40.Image = CType(resources.GetObject("Appearance40.Image"), Object)
        ButtonTool99.SharedPropsInternal.AppearancesLarge.Appearance = Appearance40
        ButtonTool99.SharedPropsInternal.Caption = "Manual do Lasernet"
        ButtonTool99.SharedPropsInternal.Category = "MainMenu"
        ButtonTool99.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        Appearance41.Image = CType(resources.GetObject("Appearance41.Image"), Object)
        ButtonTool100.SharedPropsInternal.AppearancesLarge.Appearance = Appearance41
        ButtonTool100.SharedPropsInternal.Caption = "Web Page"
        ButtonTool100.SharedPropsInternal.Category = "MainMenu"
        Appearance42.Image = CType(resources.GetObject("Appearance42.Image"), Object)
        ButtonTool101.SharedPropsInternal.AppearancesLarge.Appearance = Appearance42
        ButtonTool101.SharedPropsInternal.Caption = "Leia-me (Read Me)"
        ButtonTool101.SharedPropsInternal.Category = "MainMenu"
        Appearance43.Image = CType(resources.GetObject("Appearance43.Image"), Object)
        ButtonTool102.SharedPropsInternal.AppearancesLarge.Appearance = Appearance43
        ButtonTool102.SharedPropsInternal.Caption = "Versão"
        ButtonTool102.SharedPropsInternal.Category = "MainMenu"
        Appearance44.Image = CType(resources.GetObject("Appearance44.Image"), Object)
        ButtonTool103.SharedPropsInternal.AppearancesLarge.Appearance = Appearance44
        ButtonTool103.SharedPropsInternal.Caption = "O Meu Perfíl"
        ButtonTool104.SharedPropsInternal.Caption = "Regiões"
        ButtonTool105.SharedPropsInternal.Caption = "Tipos de Cliente"
        ButtonTool106.SharedPropsInternal.Caption = "Métodos de Pagamento"
        StateButtonTool2.SharedPropsInternal.Caption = "Moedas"
        Appearance45.Image = CType(resources.GetObject("Appearance45.Image"), Object)
        ButtonTool107.SharedPropsInternal.AppearancesSmall.Appearance = Appearance45
        ButtonTool107.SharedPropsInternal.Caption = "Adiciona Fornecedor"
        Appearance46.Image = CType(resources.GetObject("Appearance46.Image"), Object)
        ButtonTool108.SharedPropsInternal.AppearancesLarge.Appearance = Appearance46
        Appearance47.Image = CType(14, Object)
        ButtonTool108.SharedPropsInternal.AppearancesSmall.Appearance = Appearance47
        ButtonTool108.SharedPropsInternal.Caption = "Adiciona Produto"
        Appearance48.Image = CType(resources.GetObject("Appearance48.Image"), Object)
        ButtonTool109.SharedPropsInternal.AppearancesLarge.Appearance = Appearance48
        ButtonTool109.SharedPropsInternal.Caption = "Localização da Base de Dados"
        ButtonTool110.SharedPropsInternal.Caption = "Tipos de Obra"
        ButtonTool111.SharedPropsInternal.Caption = "Referências Alternativas"
        ButtonTool112.SharedPropsInternal.Caption = "Departamentos"
        ButtonTool113.SharedPropsInternal.Caption = "Grelha de Descontos"
        Appearance49.Image = CType(resources.GetObject("Appearance49.Image"), Object)
        ButtonTool114.SharedPropsInternal.AppearancesSmall.Appearance = Appearance49
        ButtonTool114.SharedPropsInternal.Caption = "Envio de Mensagem"
        PopupMenuTool15.SharedPropsInternal.Caption = "Descontos"
        PopupMenuTool15.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool15.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool115, ButtonTool116})
        ButtonTool117.SharedPropsInternal.Caption = "Descontos a Clientes"
        ButtonTool118.SharedPropsInternal.Caption = "Descontos de Fornecedores"
        ButtonTool119.SharedPropsInternal.Caption = "Situação de Orçamentos"
        ButtonTool120.SharedPropsInternal.Caption = "Motivos"
        ButtonTool121.SharedPropsInternal.Caption = "Referências Genéricas"
        Appearance50.Image = CType(resources.GetObject("Appearance50.Image"), Object)
        ButtonTool122.SharedPropsInternal.AppearancesLarge.Appearance = Appearance50
        ButtonTool122.SharedPropsInternal.Caption = "Mini Report Generator"
        Appearance51.Image = CType(resources.GetObject("Appearance51.Image"), Object)
        ButtonTool123.SharedPropsInternal.AppearancesLarge.Appearance = Appearance51
        ButtonTool123.SharedPropsInternal.Caption = "Velocidade da Internet"
        Appearance52.Image = CType(resources.GetObject("Appearance52.Image"), Object)
        ButtonTool124.SharedPropsInternal.AppearancesLarge.Appearance = Appearance52
        ButtonTool124.SharedPropsInternal.Caption = "Dicionário de Dados"
        ButtonTool125.SharedPropsInternal.Caption = "Envia SMS"
        ButtonTool126.SharedPropsInternal.Caption = "Códigos de Barra"
        ButtonTool127.SharedPropsInternal.Caption = "Orçamentos por Operador"
        Me.MainMenu0K.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool5, PopupMenuTool7, ButtonTool50, ButtonTool51, ButtonTool52, PopupMenuTool8, ButtonTool56, ButtonTool57, ButtonTool58, PopupMenuTool10, ButtonTool72, ButtonTool73, ButtonTool74, ButtonTool75, ButtonTool76, PopupMenuTool12, ButtonTool84, ButtonTool85, ButtonTool86, PopupMenuTool13, ButtonTool91, ButtonTool92, ButtonTool93, ButtonTool94, PopupMenuTool14, ButtonTool99, ButtonTool100, ButtonTool101, ButtonTool102, ButtonTool103, ButtonTool104, ButtonTool105, ButtonTool106, StateButtonTool2, ButtonTool107, ButtonTool108, ButtonTool109, ButtonTool110, ButtonTool111, ButtonTool112, ButtonTool113, ButtonTool114, PopupMenuTool15, ButtonTool117, ButtonTool118, ButtonTool119, ButtonTool120, ButtonTool121, ButtonTool122, ButtonTool123, ButtonTool124, ButtonTool125, ButtonTool126, ButtonTool127})
        Me.MainMenu0K.UseLargeImagesOnMenu = True
        Me.MainMenu0K.UseLargeImagesOnToolbar = True
        '
        '_PCFK80_Lista_Toolbars_Dock_Area_Right
        '
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1498, 52)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.Name = "_PCFK80_Lista_Toolbars_Dock_Area_Right"
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 626)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenu0K
        '
        '_PCFK80_Lista_Toolbars_Dock_Area_Top
        '
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.Name = "_PCFK80_Lista_Toolbars_Dock_Area_Top"
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1498, 28)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu0K
        '
        '_PCFK80_Lista_Toolbars_Dock_Area_Bottom
        '
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 678)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.Name = "_PCFK80_Lista_Toolbars_Dock_Area_Bottom"
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1498, 0)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenu0K
        '
        'PCFK80_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1498, 702)
        Me.Controls.Add(Me.C1Sizer1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._PCFK80_Lista_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFK80_Lista_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me._PCFK80_Lista_Toolbars_Dock_Area_Top)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFK80_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Orçamentos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextK80X.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sScan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu0K, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
