Partial Public Class PCF280_Lista
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NavigatorStyle1 As PureComponents.Navigator.NavigatorStyle = New PureComponents.Navigator.NavigatorStyle()
        Dim GroupStyle1 As PureComponents.Navigator.GroupStyle = New PureComponents.Navigator.GroupStyle()
        Dim TreeStyle1 As PureComponents.Navigator.TreeStyle = New PureComponents.Navigator.TreeStyle()
        Dim NodeStyle1 As PureComponents.Navigator.NodeStyle = New PureComponents.Navigator.NodeStyle()
        Dim NodeBackgroundStyle1 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle2 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle3 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle4 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle5 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF280_Lista))
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Bobines")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Assinatura")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Bobines")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Assinatura")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu02")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miFactFor")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miFactFor")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtDocs")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtCompras1")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtItems")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDesc")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim StateButtonTool1 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBarras")
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDesc")
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseMemos")
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Velocidade da Internet")
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim PopupMenuTool13 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim ButtonTool86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim StateButtonTool2 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool98 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool100 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtDocs")
        Dim ButtonTool101 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtCompras1")
        Dim ButtonTool102 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtTop10")
        Dim ButtonTool103 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Velocidade da Internet")
        Dim ButtonTool104 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool105 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool106 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Dim ButtonTool107 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBarras")
        Me.eBar = New PureComponents.Navigator.Navigator()
        Me.Group1 = New PureComponents.Navigator.Group()
        Me.Group2 = New PureComponents.Navigator.Group()
        Me.Group3 = New PureComponents.Navigator.Group()
        Me.Group4 = New PureComponents.Navigator.Group()
        Me.Group5 = New PureComponents.Navigator.Group()
        Me.Group6 = New PureComponents.Navigator.Group()
        Me.Node1 = New PureComponents.Navigator.Node()
        Me.Node2 = New PureComponents.Navigator.Node()
        Me.Node4 = New PureComponents.Navigator.Node()
        Me.Node5 = New PureComponents.Navigator.Node()
        Me.Node3 = New PureComponents.Navigator.Node()
        Me.Group7 = New PureComponents.Navigator.Group()
        Me.Group8 = New PureComponents.Navigator.Group()
        Me.Group9 = New PureComponents.Navigator.Group()
        Me.miFindCli2 = New System.Windows.Forms.MenuItem()
        Me.miFindEnc2 = New System.Windows.Forms.MenuItem()
        Me.miFindDate2 = New System.Windows.Forms.MenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Context280 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AdicionaUmNovoDocumentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FaturaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuiaDeRemessaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.NotaDeCréditoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DevoluçãoDeMaterialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcertoDePreçosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotaDeDébitoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PedidoDeDevolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuiaDeEntradaDeMaterialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisualizaDocumentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CabeçalhoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DetalhesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.EliminaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MudaNúmeroDeDoocumentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComverteGuiaEmFaturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TotalDeComprasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecalculaDocumentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.PesquisaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NúmeroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FornecedorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SequênciaDeVisualizaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NúmeroToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FornecedorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArquivoElectrónicoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubMenu1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.SubMenu2 = New System.Windows.Forms.ContextMenu()
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Teste2_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Teste2_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Teste2_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me._PCF280_Lista_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.MainMenu02 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCF280_Lista_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCF280_Lista_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.SubMenu3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FaturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuiaDeRemessaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.NotaDeCréditoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotaDeDébitoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PedidoDeDevoluçãoDeMaterialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuiaDeEntregaDeMaterialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Context280.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubMenu3.SuspendLayout()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9})
        Me.eBar.Location = New System.Drawing.Point(0, 92)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 632)
        NavigatorStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(35, Byte), Integer))
        GroupStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(181, Byte), Integer))
        GroupStyle1.BackFadeColor = System.Drawing.Color.White
        GroupStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        GroupStyle1.HoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        GroupStyle1.IconBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        GroupStyle1.IconHoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        GroupStyle1.IconSelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle1.Parent = Nothing
        GroupStyle1.SelectedBackColor = System.Drawing.Color.White
        GroupStyle1.SelectedBackFadeColor = System.Drawing.Color.White
        TreeStyle1.AutoCollapse = True
        TreeStyle1.HighlightSelectedPath = True
        TreeStyle1.LineColor = System.Drawing.Color.DarkGray
        TreeStyle1.LineStyle = PureComponents.Navigator.LineStyle.Solid
        NodeStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(140, Byte), Integer))
        NodeStyle1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        TreeStyle1.NodeStyle = NodeStyle1
        TreeStyle1.Parent = Nothing
        TreeStyle1.ShowPlusMinus = False
        GroupStyle1.TreeStyle = TreeStyle1
        NavigatorStyle1.DefaultGroupStyle = GroupStyle1
        NavigatorStyle1.GroupSize = PureComponents.Navigator.GroupSize.Large
        NavigatorStyle1.Parent = Me.eBar
        Me.eBar.Style = NavigatorStyle1
        Me.eBar.TabIndex = 226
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
        Me.Group3.Text = "Orçamentos"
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
        Me.Group6.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Node1, Me.Node2, Me.Node4, Me.Node5, Me.Node3})
        Me.Group6.Text = "Compras"
        '
        'Node1
        '
        Me.Node1._Navigator = Me.eBar
        Me.Node1._Order = 0
        Me.Node1.BackgroundStyle = NodeBackgroundStyle1
        Me.Node1.Group = Me.Group6
        Me.Node1.Navigator = Me.eBar
        Me.Node1.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node1.Parent = Nothing
        Me.Node1.Text = "Todos"
        '
        'Node2
        '
        Me.Node2._Navigator = Me.eBar
        Me.Node2._Order = 1
        Me.Node2.BackgroundStyle = NodeBackgroundStyle2
        Me.Node2.Group = Me.Group6
        Me.Node2.Navigator = Me.eBar
        Me.Node2.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node2.Parent = Nothing
        Me.Node2.Text = "Faturas"
        '
        'Node4
        '
        Me.Node4._Navigator = Me.eBar
        Me.Node4._Order = 2
        Me.Node4.BackgroundStyle = NodeBackgroundStyle3
        Me.Node4.Group = Me.Group6
        Me.Node4.Navigator = Me.eBar
        Me.Node4.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node4.Parent = Nothing
        Me.Node4.Text = "N/Crédito"
        '
        'Node5
        '
        Me.Node5._Navigator = Me.eBar
        Me.Node5._Order = 3
        Me.Node5.BackgroundStyle = NodeBackgroundStyle4
        Me.Node5.Group = Me.Group6
        Me.Node5.Navigator = Me.eBar
        Me.Node5.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node5.Parent = Nothing
        Me.Node5.Text = "N/Débito"
        '
        'Node3
        '
        Me.Node3._Navigator = Me.eBar
        Me.Node3._Order = 4
        Me.Node3.BackgroundStyle = NodeBackgroundStyle5
        Me.Node3.Group = Me.Group6
        Me.Node3.Navigator = Me.eBar
        Me.Node3.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node3.Parent = Nothing
        Me.Node3.Text = "Guias de Remessa"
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
        'miFindCli2
        '
        Me.miFindCli2.Index = 1
        Me.miFindCli2.Text = "Fornecedor"
        '
        'miFindEnc2
        '
        Me.miFindEnc2.Index = 0
        Me.miFindEnc2.Text = "Número"
        '
        'miFindDate2
        '
        Me.miFindDate2.Index = 2
        Me.miFindDate2.Text = "Data"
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
        Me.Grid1.BackColor = System.Drawing.Color.PeachPuff
        Me.Grid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ContextMenuStrip = Me.Context280
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Raised
        Me.Grid1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Grid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid1.Location = New System.Drawing.Point(188, 92)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 30
        Me.Grid1.Rows.DefaultSize = 18
        Me.Grid1.Rows.MaxSize = 25
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(1308, 632)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 144
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'Context280
        '
        Me.Context280.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdicionaUmNovoDocumentoToolStripMenuItem, Me.VisualizaDocumentoToolStripMenuItem, Me.ImprimeToolStripMenuItem, Me.ToolStripSeparator5, Me.EliminaToolStripMenuItem, Me.ToolStripSeparator6, Me.MudaNúmeroDeDoocumentoToolStripMenuItem, Me.ComverteGuiaEmFaturaToolStripMenuItem, Me.TotalDeComprasToolStripMenuItem, Me.RecalculaDocumentoToolStripMenuItem, Me.ToolStripSeparator7, Me.PesquisaToolStripMenuItem, Me.SequênciaDeVisualizaçãoToolStripMenuItem, Me.ArquivoElectrónicoToolStripMenuItem})
        Me.Context280.Name = "ContextMenuStrip1"
        Me.Context280.Size = New System.Drawing.Size(235, 264)
        '
        'AdicionaUmNovoDocumentoToolStripMenuItem
        '
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FaturaToolStripMenuItem1, Me.GuiaDeRemessaToolStripMenuItem1, Me.ToolStripSeparator3, Me.NotaDeCréditoToolStripMenuItem1, Me.NotaDeDébitoToolStripMenuItem1, Me.ToolStripSeparator4, Me.PedidoDeDevolToolStripMenuItem, Me.GuiaDeEntradaDeMaterialToolStripMenuItem})
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.Image = CType(resources.GetObject("AdicionaUmNovoDocumentoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.Name = "AdicionaUmNovoDocumentoToolStripMenuItem"
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.Text = "Adiciona novo Documento"
        '
        'FaturaToolStripMenuItem1
        '
        Me.FaturaToolStripMenuItem1.Name = "FaturaToolStripMenuItem1"
        Me.FaturaToolStripMenuItem1.Size = New System.Drawing.Size(248, 22)
        Me.FaturaToolStripMenuItem1.Text = "Fatura"
        '
        'GuiaDeRemessaToolStripMenuItem1
        '
        Me.GuiaDeRemessaToolStripMenuItem1.Name = "GuiaDeRemessaToolStripMenuItem1"
        Me.GuiaDeRemessaToolStripMenuItem1.Size = New System.Drawing.Size(248, 22)
        Me.GuiaDeRemessaToolStripMenuItem1.Text = "Guia de Remessa"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(245, 6)
        '
        'NotaDeCréditoToolStripMenuItem1
        '
        Me.NotaDeCréditoToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DevoluçãoDeMaterialToolStripMenuItem, Me.AcertoDePreçosToolStripMenuItem})
        Me.NotaDeCréditoToolStripMenuItem1.Name = "NotaDeCréditoToolStripMenuItem1"
        Me.NotaDeCréditoToolStripMenuItem1.Size = New System.Drawing.Size(248, 22)
        Me.NotaDeCréditoToolStripMenuItem1.Text = "Nota de Crédito"
        '
        'DevoluçãoDeMaterialToolStripMenuItem
        '
        Me.DevoluçãoDeMaterialToolStripMenuItem.Name = "DevoluçãoDeMaterialToolStripMenuItem"
        Me.DevoluçãoDeMaterialToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.DevoluçãoDeMaterialToolStripMenuItem.Text = "Devolução de Material"
        '
        'AcertoDePreçosToolStripMenuItem
        '
        Me.AcertoDePreçosToolStripMenuItem.Name = "AcertoDePreçosToolStripMenuItem"
        Me.AcertoDePreçosToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.AcertoDePreçosToolStripMenuItem.Text = "Acerto de Preços"
        '
        'NotaDeDébitoToolStripMenuItem1
        '
        Me.NotaDeDébitoToolStripMenuItem1.Name = "NotaDeDébitoToolStripMenuItem1"
        Me.NotaDeDébitoToolStripMenuItem1.Size = New System.Drawing.Size(248, 22)
        Me.NotaDeDébitoToolStripMenuItem1.Text = "Nota de Débito"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(245, 6)
        '
        'PedidoDeDevolToolStripMenuItem
        '
        Me.PedidoDeDevolToolStripMenuItem.Name = "PedidoDeDevolToolStripMenuItem"
        Me.PedidoDeDevolToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.PedidoDeDevolToolStripMenuItem.Text = "Pedido de Devolução de Material"
        '
        'GuiaDeEntradaDeMaterialToolStripMenuItem
        '
        Me.GuiaDeEntradaDeMaterialToolStripMenuItem.Name = "GuiaDeEntradaDeMaterialToolStripMenuItem"
        Me.GuiaDeEntradaDeMaterialToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.GuiaDeEntradaDeMaterialToolStripMenuItem.Text = "Guia de Entrada de Material"
        '
        'VisualizaDocumentoToolStripMenuItem
        '
        Me.VisualizaDocumentoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CabeçalhoToolStripMenuItem, Me.DetalhesToolStripMenuItem})
        Me.VisualizaDocumentoToolStripMenuItem.Image = CType(resources.GetObject("VisualizaDocumentoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VisualizaDocumentoToolStripMenuItem.Name = "VisualizaDocumentoToolStripMenuItem"
        Me.VisualizaDocumentoToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.VisualizaDocumentoToolStripMenuItem.Text = "Visualiza Documento"
        '
        'CabeçalhoToolStripMenuItem
        '
        Me.CabeçalhoToolStripMenuItem.Name = "CabeçalhoToolStripMenuItem"
        Me.CabeçalhoToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.CabeçalhoToolStripMenuItem.Text = "Cabeçalho"
        '
        'DetalhesToolStripMenuItem
        '
        Me.DetalhesToolStripMenuItem.Name = "DetalhesToolStripMenuItem"
        Me.DetalhesToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.DetalhesToolStripMenuItem.Text = "Detalhes"
        '
        'ImprimeToolStripMenuItem
        '
        Me.ImprimeToolStripMenuItem.Image = CType(resources.GetObject("ImprimeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImprimeToolStripMenuItem.Name = "ImprimeToolStripMenuItem"
        Me.ImprimeToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.ImprimeToolStripMenuItem.Text = "Imprime"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(231, 6)
        '
        'EliminaToolStripMenuItem
        '
        Me.EliminaToolStripMenuItem.Image = CType(resources.GetObject("EliminaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EliminaToolStripMenuItem.Name = "EliminaToolStripMenuItem"
        Me.EliminaToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.EliminaToolStripMenuItem.Text = "Elimina"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(231, 6)
        '
        'MudaNúmeroDeDoocumentoToolStripMenuItem
        '
        Me.MudaNúmeroDeDoocumentoToolStripMenuItem.Image = CType(resources.GetObject("MudaNúmeroDeDoocumentoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MudaNúmeroDeDoocumentoToolStripMenuItem.Name = "MudaNúmeroDeDoocumentoToolStripMenuItem"
        Me.MudaNúmeroDeDoocumentoToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.MudaNúmeroDeDoocumentoToolStripMenuItem.Text = "Muda Número de Documento"
        '
        'ComverteGuiaEmFaturaToolStripMenuItem
        '
        Me.ComverteGuiaEmFaturaToolStripMenuItem.Image = CType(resources.GetObject("ComverteGuiaEmFaturaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ComverteGuiaEmFaturaToolStripMenuItem.Name = "ComverteGuiaEmFaturaToolStripMenuItem"
        Me.ComverteGuiaEmFaturaToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.ComverteGuiaEmFaturaToolStripMenuItem.Text = "Converte Guia em Fatura"
        '
        'TotalDeComprasToolStripMenuItem
        '
        Me.TotalDeComprasToolStripMenuItem.Image = CType(resources.GetObject("TotalDeComprasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TotalDeComprasToolStripMenuItem.Name = "TotalDeComprasToolStripMenuItem"
        Me.TotalDeComprasToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.TotalDeComprasToolStripMenuItem.Text = "Total de Compras"
        '
        'RecalculaDocumentoToolStripMenuItem
        '
        Me.RecalculaDocumentoToolStripMenuItem.Image = CType(resources.GetObject("RecalculaDocumentoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RecalculaDocumentoToolStripMenuItem.Name = "RecalculaDocumentoToolStripMenuItem"
        Me.RecalculaDocumentoToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.RecalculaDocumentoToolStripMenuItem.Text = "Recalcula Documento"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(231, 6)
        '
        'PesquisaToolStripMenuItem
        '
        Me.PesquisaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NúmeroToolStripMenuItem, Me.FornecedorToolStripMenuItem, Me.DataToolStripMenuItem})
        Me.PesquisaToolStripMenuItem.Image = CType(resources.GetObject("PesquisaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PesquisaToolStripMenuItem.Name = "PesquisaToolStripMenuItem"
        Me.PesquisaToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.PesquisaToolStripMenuItem.Text = "Pesquisa"
        '
        'NúmeroToolStripMenuItem
        '
        Me.NúmeroToolStripMenuItem.Name = "NúmeroToolStripMenuItem"
        Me.NúmeroToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.NúmeroToolStripMenuItem.Text = "Número"
        '
        'FornecedorToolStripMenuItem
        '
        Me.FornecedorToolStripMenuItem.Name = "FornecedorToolStripMenuItem"
        Me.FornecedorToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.FornecedorToolStripMenuItem.Text = "Fornecedor"
        '
        'DataToolStripMenuItem
        '
        Me.DataToolStripMenuItem.Name = "DataToolStripMenuItem"
        Me.DataToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.DataToolStripMenuItem.Text = "Data"
        '
        'SequênciaDeVisualizaçãoToolStripMenuItem
        '
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NúmeroToolStripMenuItem1, Me.FornecedorToolStripMenuItem1, Me.DataToolStripMenuItem1})
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Image = CType(resources.GetObject("SequênciaDeVisualizaçãoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Name = "SequênciaDeVisualizaçãoToolStripMenuItem"
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Text = "Sequência de Visualização"
        '
        'NúmeroToolStripMenuItem1
        '
        Me.NúmeroToolStripMenuItem1.Name = "NúmeroToolStripMenuItem1"
        Me.NúmeroToolStripMenuItem1.Size = New System.Drawing.Size(134, 22)
        Me.NúmeroToolStripMenuItem1.Text = "Número"
        '
        'FornecedorToolStripMenuItem1
        '
        Me.FornecedorToolStripMenuItem1.Name = "FornecedorToolStripMenuItem1"
        Me.FornecedorToolStripMenuItem1.Size = New System.Drawing.Size(134, 22)
        Me.FornecedorToolStripMenuItem1.Text = "Fornecedor"
        '
        'DataToolStripMenuItem1
        '
        Me.DataToolStripMenuItem1.Name = "DataToolStripMenuItem1"
        Me.DataToolStripMenuItem1.Size = New System.Drawing.Size(134, 22)
        Me.DataToolStripMenuItem1.Text = "Data"
        '
        'ArquivoElectrónicoToolStripMenuItem
        '
        Me.ArquivoElectrónicoToolStripMenuItem.Image = CType(resources.GetObject("ArquivoElectrónicoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ArquivoElectrónicoToolStripMenuItem.Name = "ArquivoElectrónicoToolStripMenuItem"
        Me.ArquivoElectrónicoToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.ArquivoElectrónicoToolStripMenuItem.Text = "Arquivo Electrónico"
        '
        'SubMenu1
        '
        Me.SubMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem7})
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "&Cabeçalho"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 1
        Me.MenuItem7.Text = "&Detalhes"
        '
        'SubMenu2
        '
        Me.SubMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindEnc2, Me.miFindCli2, Me.miFindDate2})
        '
        'Toolbar1
        '
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.Panel1
        Me.Toolbar1.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar1.LockToolbars = True
        Me.Toolbar1.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Unfold
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.OfficeXP
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12, ButtonTool13, ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool17, ButtonTool18})
        UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        UltraToolbar1.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.LeftEdge
        UltraToolbar1.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.Office2003
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        ButtonTool19.SharedPropsInternal.AllowMultipleInstances = False
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        ButtonTool19.SharedPropsInternal.AppearancesLarge.Appearance = Appearance1
        ButtonTool19.SharedPropsInternal.Caption = "Ajuda"
        ButtonTool19.SharedPropsInternal.ToolTipText = "Documentação online"
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        ButtonTool20.SharedPropsInternal.AppearancesLarge.Appearance = Appearance2
        ButtonTool20.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool20.SharedPropsInternal.ToolTipText = "Página Anterior"
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool21.SharedPropsInternal.AppearancesLarge.Appearance = Appearance3
        ButtonTool21.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool21.SharedPropsInternal.ToolTipText = "Página Seguinte"
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool22.SharedPropsInternal.AppearancesLarge.Appearance = Appearance4
        ButtonTool22.SharedPropsInternal.Caption = "Cli"
        ButtonTool22.SharedPropsInternal.ToolTipText = "Ficheiro de Clientes"
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool23.SharedPropsInternal.AppearancesLarge.Appearance = Appearance5
        ButtonTool23.SharedPropsInternal.Caption = "Saída"
        ButtonTool23.SharedPropsInternal.ToolTipText = "Saída do programa"
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool24.SharedPropsInternal.AppearancesLarge.Appearance = Appearance6
        ButtonTool24.SharedPropsInternal.Caption = "Forn"
        ButtonTool24.SharedPropsInternal.ToolTipText = "Ficheiro de Fornecedores"
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool25.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        ButtonTool25.SharedPropsInternal.Caption = "Prod"
        ButtonTool25.SharedPropsInternal.ToolTipText = "Ficheiro de Produtos"
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool26.SharedPropsInternal.AppearancesLarge.Appearance = Appearance8
        ButtonTool26.SharedPropsInternal.Caption = "Calc"
        ButtonTool26.SharedPropsInternal.ToolTipText = "Calculadora"
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool27.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        ButtonTool27.SharedPropsInternal.Caption = "Calº"
        ButtonTool27.SharedPropsInternal.ToolTipText = "Calendário"
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool28.SharedPropsInternal.AppearancesLarge.Appearance = Appearance10
        ButtonTool28.SharedPropsInternal.Caption = "Menu"
        ButtonTool28.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool29.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool29.SharedPropsInternal.Caption = "Mail"
        ButtonTool29.SharedPropsInternal.ToolTipText = "Envio de Email através do Outlook"
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool30.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        ButtonTool30.SharedPropsInternal.Caption = "Scanner"
        ButtonTool30.SharedPropsInternal.ToolTipText = "Arquivo Electronico de Documentos"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool31.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool31.SharedPropsInternal.Caption = "Orç Rápido"
        ButtonTool31.SharedPropsInternal.ToolTipText = "Ecrã de Orçamento Rápido"
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        ButtonTool32.SharedPropsInternal.AppearancesLarge.Appearance = Appearance14
        ButtonTool32.SharedPropsInternal.Caption = "CRM"
        ButtonTool32.SharedPropsInternal.ToolTipText = "Gestão de Actividades de Clientes"
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        ButtonTool33.SharedPropsInternal.AppearancesLarge.Appearance = Appearance15
        ButtonTool33.SharedPropsInternal.Caption = "Totais"
        ButtonTool33.SharedPropsInternal.ToolTipText = "Gráfico de Totais de Compras"
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        ButtonTool34.SharedPropsInternal.AppearancesLarge.Appearance = Appearance16
        ButtonTool34.SharedPropsInternal.Caption = "Agenda"
        ButtonTool34.SharedPropsInternal.ToolTipText = "Agenda Pessoal"
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        ButtonTool35.SharedPropsInternal.AppearancesLarge.Appearance = Appearance17
        ButtonTool35.SharedPropsInternal.Caption = "Bobines"
        ButtonTool35.SharedPropsInternal.ToolTipText = "Ficheiro de Bobines"
        Appearance18.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        ButtonTool36.SharedPropsInternal.AppearancesLarge.Appearance = Appearance18
        ButtonTool36.SharedPropsInternal.Caption = "Teclado"
        ButtonTool36.SharedPropsInternal.ToolTipText = "Teclado Virtual no ecrã"
        Appearance19.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        ButtonTool37.SharedPropsInternal.AppearancesLarge.Appearance = Appearance19
        ButtonTool37.SharedPropsInternal.Caption = "Assinatura"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool19, ButtonTool20, ButtonTool21, ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27, ButtonTool28, ButtonTool29, ButtonTool30, ButtonTool31, ButtonTool32, ButtonTool33, ButtonTool34, ButtonTool35, ButtonTool36, ButtonTool37})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Left)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Right)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Bottom)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Top)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1515, 64)
        Me.Panel1.TabIndex = 146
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
        '_Panel1_Toolbars_Dock_Area_Right
        '
        Me._Panel1_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Panel1_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1515, 63)
        Me._Panel1_Toolbars_Dock_Area_Right.Name = "_Panel1_Toolbars_Dock_Area_Right"
        Me._Panel1_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 1)
        Me._Panel1_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_Top
        '
        Me._Panel1_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._Panel1_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._Panel1_Toolbars_Dock_Area_Top.Name = "_Panel1_Toolbars_Dock_Area_Top"
        Me._Panel1_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1515, 63)
        Me._Panel1_Toolbars_Dock_Area_Top.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_Bottom
        '
        Me._Panel1_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Panel1_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 64)
        Me._Panel1_Toolbars_Dock_Area_Bottom.Name = "_Panel1_Toolbars_Dock_Area_Bottom"
        Me._Panel1_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1515, 0)
        Me._Panel1_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        '_Teste2_Toolbars_Dock_Area_Bottom
        '
        Me._Teste2_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Teste2_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Teste2_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Teste2_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Teste2_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 724)
        Me._Teste2_Toolbars_Dock_Area_Bottom.Name = "_Teste2_Toolbars_Dock_Area_Bottom"
        Me._Teste2_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1515, 0)
        Me._Teste2_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        '_Teste2_Toolbars_Dock_Area_Left
        '
        Me._Teste2_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Teste2_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Teste2_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._Teste2_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Teste2_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 28)
        Me._Teste2_Toolbars_Dock_Area_Left.Name = "_Teste2_Toolbars_Dock_Area_Left"
        Me._Teste2_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 696)
        Me._Teste2_Toolbars_Dock_Area_Left.ToolbarsManager = Me.Toolbar1
        '
        '_Teste2_Toolbars_Dock_Area_Right
        '
        Me._Teste2_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Teste2_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Teste2_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Teste2_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Teste2_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1515, 28)
        Me._Teste2_Toolbars_Dock_Area_Right.Name = "_Teste2_Toolbars_Dock_Area_Right"
        Me._Teste2_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 696)
        Me._Teste2_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VScroll1.Location = New System.Drawing.Point(1496, 92)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.ScrollTipsEnabled = False
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(19, 632)
        Me.VScroll1.TabIndex = 145
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 724)
        Me.StatusBar1.Name = "StatusBar1"
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Date
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Time
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.LED
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.LED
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
        UltraStatusPanel8.Text = "Copyright Beldavel, Lda. 2003"
        UltraStatusPanel8.Width = 180
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, UltraStatusPanel3, UltraStatusPanel4, UltraStatusPanel5, UltraStatusPanel6, UltraStatusPanel7, UltraStatusPanel8})
        Me.StatusBar1.Size = New System.Drawing.Size(1515, 24)
        Me.StatusBar1.TabIndex = 151
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        '_PCF280_Lista_Toolbars_Dock_Area_Left
        '
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 28)
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.Name = "_PCF280_Lista_Toolbars_Dock_Area_Left"
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 696)
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenu02
        '
        'MainMenu02
        '
        Me.MainMenu02.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.MainMenu02.DesignerFlags = 1
        Me.MainMenu02.DockWithinContainer = Me
        Me.MainMenu02.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenu02.LockToolbars = True
        Me.MainMenu02.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.SystemWhenAvailable
        Me.MainMenu02.ShowFontNamesInFont = False
        Me.MainMenu02.ShowFullMenusDelay = 500
        Me.MainMenu02.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.WindowsVista
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 0
        UltraToolbar2.IsMainMenuBar = True
        UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1, PopupMenuTool2, PopupMenuTool3, PopupMenuTool4})
        UltraToolbar2.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        UltraToolbar2.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        UltraToolbar2.Text = "Main Menu Fornecedores"
        Me.MainMenu02.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar2})
        Me.MainMenu02.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        PopupMenuTool5.SharedPropsInternal.AllowMultipleInstances = False
        PopupMenuTool5.SharedPropsInternal.Caption = "Opções"
        PopupMenuTool5.SharedPropsInternal.Category = "Options"
        ButtonTool39.InstanceProps.IsFirstInGroup = True
        PopupMenuTool5.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool6, ButtonTool38, ButtonTool39, ButtonTool40, ButtonTool41})
        PopupMenuTool7.SharedPropsInternal.Caption = "Impressão de Mapas"
        PopupMenuTool7.SharedPropsInternal.Category = "Options"
        PopupMenuTool7.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool42, ButtonTool43})
        ButtonTool44.SharedPropsInternal.Caption = "Compras por Produto"
        ButtonTool44.SharedPropsInternal.Category = "Options"
        ButtonTool45.SharedPropsInternal.Caption = "Adiciona Cliente"
        ButtonTool45.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool8.SharedPropsInternal.Caption = "Ficheiros Base"
        PopupMenuTool8.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool9.InstanceProps.IsFirstInGroup = True
        PopupMenuTool8.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool46, ButtonTool47, ButtonTool48, PopupMenuTool9})
        ButtonTool49.SharedPropsInternal.Caption = "Ficheiro de Clientes"
        ButtonTool49.SharedPropsInternal.Category = "MainMenu"
        ButtonTool49.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        ButtonTool50.SharedPropsInternal.Caption = "Ficheiro de Fornecedores"
        ButtonTool50.SharedPropsInternal.Category = "MainMenu"
        ButtonTool50.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F6
        ButtonTool51.SharedPropsInternal.Caption = "Ficheiro de Produtos"
        ButtonTool51.SharedPropsInternal.Category = "MainMenu"
        ButtonTool51.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        PopupMenuTool10.SharedPropsInternal.Caption = "Visualiza Tabelas"
        PopupMenuTool10.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool10.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool52, ButtonTool53, ButtonTool54, ButtonTool55, ButtonTool56, ButtonTool57, ButtonTool58, StateButtonTool1, ButtonTool59, ButtonTool60})
        ButtonTool61.SharedPropsInternal.Caption = "Bancos"
        ButtonTool61.SharedPropsInternal.Category = "MainMenu"
        ButtonTool62.SharedPropsInternal.Caption = "Vendedores"
        ButtonTool62.SharedPropsInternal.Category = "MainMenu"
        ButtonTool63.SharedPropsInternal.Caption = "Descontos"
        ButtonTool63.SharedPropsInternal.Category = "MainMenu"
        ButtonTool64.SharedPropsInternal.Caption = "Armazéns"
        ButtonTool64.SharedPropsInternal.Category = "MainMenu"
        ButtonTool65.SharedPropsInternal.Caption = "Famílias"
        ButtonTool65.SharedPropsInternal.Category = "MainMenu"
        ButtonTool66.SharedPropsInternal.Caption = "Memos/Notas Diversas"
        ButtonTool66.SharedPropsInternal.Category = "MainMenu"
        ButtonTool66.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        PopupMenuTool11.SharedPropsInternal.Caption = "Utilitários"
        PopupMenuTool11.SharedPropsInternal.Category = "MainMenu"
        ButtonTool70.InstanceProps.IsFirstInGroup = True
        ButtonTool73.InstanceProps.IsFirstInGroup = True
        PopupMenuTool11.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool67, ButtonTool68, ButtonTool69, ButtonTool70, ButtonTool71, ButtonTool72, ButtonTool73})
        ButtonTool74.SharedPropsInternal.Caption = "Envio de Email"
        ButtonTool74.SharedPropsInternal.Category = "MainMenu"
        ButtonTool75.SharedPropsInternal.Caption = "Máquina de Calcular"
        ButtonTool75.SharedPropsInternal.Category = "MainMenu"
        ButtonTool76.SharedPropsInternal.Caption = "Calendário"
        ButtonTool76.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool12.SharedPropsInternal.Caption = "Liguagem"
        PopupMenuTool12.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool12.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool77, ButtonTool78, ButtonTool79, ButtonTool80})
        ButtonTool81.SharedPropsInternal.Caption = "Português"
        ButtonTool81.SharedPropsInternal.Category = "MainMenu"
        ButtonTool82.SharedPropsInternal.Caption = "Inglês"
        ButtonTool82.SharedPropsInternal.Category = "MainMenu"
        ButtonTool83.SharedPropsInternal.Caption = "Espanhol"
        ButtonTool83.SharedPropsInternal.Category = "MainMenu"
        ButtonTool84.SharedPropsInternal.Caption = "Francês"
        ButtonTool84.SharedPropsInternal.Category = "MainMenu"
        ButtonTool85.SharedPropsInternal.Caption = "Localização da Base de Dados"
        ButtonTool85.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool13.SharedPropsInternal.Caption = "Help"
        PopupMenuTool13.SharedPropsInternal.Category = "MainMenu"
        ButtonTool87.InstanceProps.IsFirstInGroup = True
        ButtonTool89.InstanceProps.IsFirstInGroup = True
        PopupMenuTool13.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool86, ButtonTool87, ButtonTool88, ButtonTool89})
        ButtonTool90.SharedPropsInternal.Caption = "Manual do Lasernet"
        ButtonTool90.SharedPropsInternal.Category = "MainMenu"
        ButtonTool90.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        ButtonTool91.SharedPropsInternal.Caption = "Web Page"
        ButtonTool91.SharedPropsInternal.Category = "MainMenu"
        ButtonTool92.SharedPropsInternal.Caption = "Leia-me (Read Me)"
        ButtonTool92.SharedPropsInternal.Category = "MainMenu"
        ButtonTool93.SharedPropsInternal.Caption = "Versão"
        ButtonTool93.SharedPropsInternal.Category = "MainMenu"
        ButtonTool94.SharedPropsInternal.Caption = "O Meu Perfíl"
        ButtonTool94.SharedPropsInternal.Category = "MainMenu"
        ButtonTool95.SharedPropsInternal.Caption = "Regiões"
        ButtonTool95.SharedPropsInternal.Category = "MainMenu"
        ButtonTool96.SharedPropsInternal.Caption = "Tipos de Cliente"
        ButtonTool96.SharedPropsInternal.Category = "MainMenu"
        ButtonTool97.SharedPropsInternal.Caption = "Métodos de Pagamento"
        ButtonTool97.SharedPropsInternal.Category = "MainMenu"
        StateButtonTool2.SharedPropsInternal.Caption = "Moedas"
        StateButtonTool2.SharedPropsInternal.Category = "MainMenu"
        Appearance20.Image = 5
        ButtonTool98.SharedPropsInternal.AppearancesSmall.Appearance = Appearance20
        ButtonTool98.SharedPropsInternal.Caption = "Adiciona Fornecedor"
        ButtonTool98.SharedPropsInternal.Category = "MainMenu"
        Appearance21.Image = 14
        ButtonTool99.SharedPropsInternal.AppearancesSmall.Appearance = Appearance21
        ButtonTool99.SharedPropsInternal.Caption = "Adiciona Produto"
        ButtonTool99.SharedPropsInternal.Category = "MainMenu"
        ButtonTool100.SharedPropsInternal.Caption = "Documentos de Fornecedor"
        ButtonTool100.SharedPropsInternal.Category = "Options"
        ButtonTool101.SharedPropsInternal.Caption = "Compras por Produto"
        ButtonTool101.SharedPropsInternal.Category = "Options"
        ButtonTool102.SharedPropsInternal.Caption = "Maiores Fornecedores"
        ButtonTool102.SharedPropsInternal.Category = "Options"
        ButtonTool103.SharedPropsInternal.Caption = "Velocidade da Internet"
        ButtonTool103.SharedPropsInternal.Category = "miInternetSpeed"
        ButtonTool104.SharedPropsInternal.Caption = "Dicionário de Dados"
        ButtonTool105.SharedPropsInternal.Caption = "Mini Report Generator"
        ButtonTool106.SharedPropsInternal.Caption = "Envia SMS"
        ButtonTool107.SharedPropsInternal.Caption = "Códigos de Barra"
        Me.MainMenu02.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool5, PopupMenuTool7, ButtonTool44, ButtonTool45, PopupMenuTool8, ButtonTool49, ButtonTool50, ButtonTool51, PopupMenuTool10, ButtonTool61, ButtonTool62, ButtonTool63, ButtonTool64, ButtonTool65, ButtonTool66, PopupMenuTool11, ButtonTool74, ButtonTool75, ButtonTool76, PopupMenuTool12, ButtonTool81, ButtonTool82, ButtonTool83, ButtonTool84, ButtonTool85, PopupMenuTool13, ButtonTool90, ButtonTool91, ButtonTool92, ButtonTool93, ButtonTool94, ButtonTool95, ButtonTool96, ButtonTool97, StateButtonTool2, ButtonTool98, ButtonTool99, ButtonTool100, ButtonTool101, ButtonTool102, ButtonTool103, ButtonTool104, ButtonTool105, ButtonTool106, ButtonTool107})
        '
        '_PCF280_Lista_Toolbars_Dock_Area_Right
        '
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1515, 28)
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.Name = "_PCF280_Lista_Toolbars_Dock_Area_Right"
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 696)
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenu02
        '
        '_PCF280_Lista_Toolbars_Dock_Area_Top
        '
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.Name = "_PCF280_Lista_Toolbars_Dock_Area_Top"
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1515, 28)
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu02
        '
        '_PCF280_Lista_Toolbars_Dock_Area_Bottom
        '
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 724)
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.Name = "_PCF280_Lista_Toolbars_Dock_Area_Bottom"
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1515, 0)
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenu02
        '
        'SubMenu3
        '
        Me.SubMenu3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FaturaToolStripMenuItem, Me.GuiaDeRemessaToolStripMenuItem, Me.ToolStripSeparator1, Me.NotaDeCréditoToolStripMenuItem, Me.NotaDeDébitoToolStripMenuItem, Me.ToolStripSeparator2, Me.PedidoDeDevoluçãoDeMaterialToolStripMenuItem, Me.GuiaDeEntregaDeMaterialToolStripMenuItem})
        Me.SubMenu3.Name = "SubMenu3"
        Me.SubMenu3.Size = New System.Drawing.Size(249, 148)
        '
        'FaturaToolStripMenuItem
        '
        Me.FaturaToolStripMenuItem.Name = "FaturaToolStripMenuItem"
        Me.FaturaToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.FaturaToolStripMenuItem.Text = "Fatura"
        '
        'GuiaDeRemessaToolStripMenuItem
        '
        Me.GuiaDeRemessaToolStripMenuItem.Name = "GuiaDeRemessaToolStripMenuItem"
        Me.GuiaDeRemessaToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.GuiaDeRemessaToolStripMenuItem.Text = "Guia de Remessa"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(245, 6)
        '
        'NotaDeCréditoToolStripMenuItem
        '
        Me.NotaDeCréditoToolStripMenuItem.Name = "NotaDeCréditoToolStripMenuItem"
        Me.NotaDeCréditoToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.NotaDeCréditoToolStripMenuItem.Text = "Nota de Crédito"
        '
        'NotaDeDébitoToolStripMenuItem
        '
        Me.NotaDeDébitoToolStripMenuItem.Name = "NotaDeDébitoToolStripMenuItem"
        Me.NotaDeDébitoToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.NotaDeDébitoToolStripMenuItem.Text = "Nota de Débito"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(245, 6)
        '
        'PedidoDeDevoluçãoDeMaterialToolStripMenuItem
        '
        Me.PedidoDeDevoluçãoDeMaterialToolStripMenuItem.Name = "PedidoDeDevoluçãoDeMaterialToolStripMenuItem"
        Me.PedidoDeDevoluçãoDeMaterialToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.PedidoDeDevoluçãoDeMaterialToolStripMenuItem.Text = "Pedido de Devolução de Material"
        '
        'GuiaDeEntregaDeMaterialToolStripMenuItem
        '
        Me.GuiaDeEntregaDeMaterialToolStripMenuItem.Name = "GuiaDeEntregaDeMaterialToolStripMenuItem"
        Me.GuiaDeEntregaDeMaterialToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.GuiaDeEntregaDeMaterialToolStripMenuItem.Text = "Guia de Entrega de Material"
        '
        'PCF280_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1515, 748)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.eBar)
        Me.Controls.Add(Me.VScroll1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCF280_Lista_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCF280_Lista_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me._PCF280_Lista_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me._PCF280_Lista_Toolbars_Dock_Area_Top)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF280_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documentos de Fornecedor"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Context280.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubMenu3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
