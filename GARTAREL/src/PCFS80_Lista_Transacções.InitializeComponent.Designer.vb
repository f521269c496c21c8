Partial Public Class PCFS80_Lista_Transacções
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim NavigatorStyle1 As PureComponents.Navigator.NavigatorStyle = New PureComponents.Navigator.NavigatorStyle
        Dim GroupStyle1 As PureComponents.Navigator.GroupStyle = New PureComponents.Navigator.GroupStyle
        Dim TreeStyle1 As PureComponents.Navigator.TreeStyle = New PureComponents.Navigator.TreeStyle
        Dim NodeStyle1 As PureComponents.Navigator.NodeStyle = New PureComponents.Navigator.NodeStyle
        Dim UltraToolbar6 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool104 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim ButtonTool105 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim ButtonTool106 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim ButtonTool107 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim ButtonTool108 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool109 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool110 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool111 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool112 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim ButtonTool113 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim ButtonTool114 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool115 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim ButtonTool116 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool117 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim ButtonTool118 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFS80_Lista_Transacções))
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraToolbar5 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu0L")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim PopupMenuTool13 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim PopupMenuTool21 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrintList")
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miPend")
        Dim ButtonTool98 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsPend")
        Dim ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncPend")
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miAll")
        Dim ButtonTool100 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncAll")
        Dim ButtonTool101 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsAll")
        Dim ButtonTool102 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsAll")
        Dim ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncAll")
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miLate")
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncLate")
        Dim ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsLate")
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsLate")
        Dim ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncLate")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miComp")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncComp")
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsComp")
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsComp")
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncComp")
        Dim ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWaitProc")
        Dim ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEnvArm")
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncVend")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim PopupMenuTool14 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim StateButtonTool7 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGrelha")
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMotivos")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseMemos")
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool15 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool16 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilTeste2")
        Dim PopupMenuTool17 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool103 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilBonus")
        Dim ButtonTool22PL As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miVendas1")
        Dim ButtonTool23PL As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miVendas2")
        Dim ButtonTool81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim StateButtonTool8 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilMelhores")
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilFam")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtlProj")
        Dim ButtonTool24PL As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedBob")
        Dim ButtonTool25PL As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedPeças")
        Dim ButtonTool26PL As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedOther")
        Dim PopupMenuTool17PL As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miPedidos")
        Dim ButtonTool23PLR As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedOther")
        Dim ButtonTool24PLR As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedBob")
        Dim ButtonTool25PLR As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedPeças")
        Dim ButtonTool26XX As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool27XX As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool28XX As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGrelha")
        Dim ButtonTool29XX As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim PopupMenuTool18 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool20PL As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool21PL As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrintList")
        Dim ButtonTool30PL As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilMessage")
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool31PL As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMotivos")
        Dim ButtonTool32PL As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool33PL As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool34PL As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool35PL As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool36PL As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.eBar = New PureComponents.Navigator.Navigator
        Me.Group1 = New PureComponents.Navigator.Group
        Me.Group2 = New PureComponents.Navigator.Group
        Me.Group3 = New PureComponents.Navigator.Group
        Me.Group4 = New PureComponents.Navigator.Group
        Me.Group5 = New PureComponents.Navigator.Group
        Me.Group6 = New PureComponents.Navigator.Group
        Me.Group7 = New PureComponents.Navigator.Group
        Me.Group8 = New PureComponents.Navigator.Group
        Me.Group9 = New PureComponents.Navigator.Group
        Me.Group10 = New PureComponents.Navigator.Group
        Me.Panel1 = New System.Windows.Forms.Panel
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.ContextS80 = New System.Windows.Forms.ContextMenu
        Me.miSelectBank = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.MenuItem17 = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.MenuItem19 = New System.Windows.Forms.MenuItem
        Me.MenuItem20 = New System.Windows.Forms.MenuItem
        Me.miFicha = New System.Windows.Forms.MenuItem
        Me.sep1 = New System.Windows.Forms.MenuItem
        Me.miAdd = New System.Windows.Forms.MenuItem
        Me.miModify = New System.Windows.Forms.MenuItem
        Me.miDelete = New System.Windows.Forms.MenuItem
        Me.Sep2 = New System.Windows.Forms.MenuItem
        Me.miTransfer = New System.Windows.Forms.MenuItem
        Me.miReconcileX = New System.Windows.Forms.MenuItem
        Me.miReconcile = New System.Windows.Forms.MenuItem
        Me.miDeleteRecon = New System.Windows.Forms.MenuItem
        Me.miReconGlobal = New System.Windows.Forms.MenuItem
        Me.sep4 = New System.Windows.Forms.MenuItem
        Me.miPrint = New System.Windows.Forms.MenuItem
        Me.miPrintTrans = New System.Windows.Forms.MenuItem
        Me.miPrintExtrato = New System.Windows.Forms.MenuItem
        Me.miPrintRecon = New System.Windows.Forms.MenuItem
        Me.Sep3 = New System.Windows.Forms.MenuItem
        Me.miFind = New System.Windows.Forms.MenuItem
        Me.miFindCheque = New System.Windows.Forms.MenuItem
        Me.miFindDate = New System.Windows.Forms.MenuItem
        Me.Sep6 = New System.Windows.Forms.MenuItem
        Me.miArquivo = New System.Windows.Forms.MenuItem
        Me.miSumario = New System.Windows.Forms.MenuItem
        Me.miClose = New System.Windows.Forms.MenuItem
        Me.miRefresh = New System.Windows.Forms.MenuItem
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu0S = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.btnCalc = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.sPayee = New AxPOWEREDITLib.AxPowerEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.sCheque1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sValor = New AxPOWEREDITLib.AxPowerEdit
        Me.lTip = New System.Windows.Forms.Label
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit
        Me.lDate = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.sDescr = New AxPOWEREDITLib.AxPowerEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.sDateFind = New AxPOWEREDITLib.AxPowerEdit
        Me.btnSearch2 = New Infragistics.Win.Misc.UltraButton
        Me.btnCancel2 = New Infragistics.Win.Misc.UltraButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.sChequeFind = New AxPOWEREDITLib.AxPowerEdit
        Me.BkBal20 = New System.Windows.Forms.Label
        Me.BkNm20 = New Infragistics.Win.Misc.UltraButton
        Me.BkBal19 = New System.Windows.Forms.Label
        Me.BkNm19 = New Infragistics.Win.Misc.UltraButton
        Me.BkBal18 = New System.Windows.Forms.Label
        Me.BkNm18 = New Infragistics.Win.Misc.UltraButton
        Me.BkBal17 = New System.Windows.Forms.Label
        Me.BkNm17 = New Infragistics.Win.Misc.UltraButton
        Me.BkBal16 = New System.Windows.Forms.Label
        Me.BkNm16 = New Infragistics.Win.Misc.UltraButton
        Me.BkBal15 = New System.Windows.Forms.Label
        Me.BkNm15 = New Infragistics.Win.Misc.UltraButton
        Me.BkBal14 = New System.Windows.Forms.Label
        Me.BkNm14 = New Infragistics.Win.Misc.UltraButton
        Me.BkBal13 = New System.Windows.Forms.Label
        Me.BkNm13 = New Infragistics.Win.Misc.UltraButton
        Me.BkBal12 = New System.Windows.Forms.Label
        Me.BkNm12 = New Infragistics.Win.Misc.UltraButton
        Me.BkBal11 = New System.Windows.Forms.Label
        Me.BkNm11 = New Infragistics.Win.Misc.UltraButton
        Me.BkBal10 = New System.Windows.Forms.Label
        Me.BkNm10 = New Infragistics.Win.Misc.UltraButton
        Me.sCalendar = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.btnRecalcUltraButton1 = New Infragistics.Win.Misc.UltraButton
        Me.sSum2 = New System.Windows.Forms.Label
        Me.sSum1 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btnAdd1 = New Infragistics.Win.Misc.UltraButton
        Me.CCBal9 = New System.Windows.Forms.Label
        Me.CCBal8 = New System.Windows.Forms.Label
        Me.CCBal7 = New System.Windows.Forms.Label
        Me.CCBal6 = New System.Windows.Forms.Label
        Me.CCBal5 = New System.Windows.Forms.Label
        Me.CCBal4 = New System.Windows.Forms.Label
        Me.CCBal3 = New System.Windows.Forms.Label
        Me.CCBal2 = New System.Windows.Forms.Label
        Me.CCBal1 = New System.Windows.Forms.Label
        Me.BKBal9 = New System.Windows.Forms.Label
        Me.BKBal8 = New System.Windows.Forms.Label
        Me.BkBal7 = New System.Windows.Forms.Label
        Me.BkBal6 = New System.Windows.Forms.Label
        Me.BkBal5 = New System.Windows.Forms.Label
        Me.BkBal4 = New System.Windows.Forms.Label
        Me.BkBal3 = New System.Windows.Forms.Label
        Me.BKBal2 = New System.Windows.Forms.Label
        Me.BKBal1 = New System.Windows.Forms.Label
        Me.CCNm9 = New Infragistics.Win.Misc.UltraButton
        Me.CCNm8 = New Infragistics.Win.Misc.UltraButton
        Me.CCNm7 = New Infragistics.Win.Misc.UltraButton
        Me.CCNm6 = New Infragistics.Win.Misc.UltraButton
        Me.CCNm5 = New Infragistics.Win.Misc.UltraButton
        Me.CCNm4 = New Infragistics.Win.Misc.UltraButton
        Me.CCNm3 = New Infragistics.Win.Misc.UltraButton
        Me.CCNm2 = New Infragistics.Win.Misc.UltraButton
        Me.CCNm1 = New Infragistics.Win.Misc.UltraButton
        Me.BkNm9 = New Infragistics.Win.Misc.UltraButton
        Me.BkNm8 = New Infragistics.Win.Misc.UltraButton
        Me.BkNm7 = New Infragistics.Win.Misc.UltraButton
        Me.BkNm6 = New Infragistics.Win.Misc.UltraButton
        Me.BkNm5 = New Infragistics.Win.Misc.UltraButton
        Me.BkNm4 = New Infragistics.Win.Misc.UltraButton
        Me.BkNm3 = New Infragistics.Win.Misc.UltraButton
        Me.BkNm2 = New Infragistics.Win.Misc.UltraButton
        Me.BkNm1 = New Infragistics.Win.Misc.UltraButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer
        Me.Panel1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu0S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sPayee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCheque1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sValor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        CType(Me.sDateFind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sChequeFind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCalendar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9, Me.Group10})
        Me.eBar.Location = New System.Drawing.Point(0, 0)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 625)
        NavigatorStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        GroupStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        GroupStyle1.BackFadeColor = System.Drawing.Color.White
        GroupStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        GroupStyle1.HoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        GroupStyle1.IconBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        GroupStyle1.IconHoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        GroupStyle1.IconSelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle1.Parent = Nothing
        GroupStyle1.SelectedBackColor = System.Drawing.Color.White
        GroupStyle1.SelectedBackFadeColor = System.Drawing.Color.White
        TreeStyle1.AutoCollapse = True
        TreeStyle1.HighlightSelectedPath = True
        TreeStyle1.LineColor = System.Drawing.Color.DarkGray
        TreeStyle1.LineStyle = PureComponents.Navigator.LineStyle.Dotted
        NodeStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(207, Byte), Integer))
        NodeStyle1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(162, Byte), Integer))
        TreeStyle1.NodeStyle = NodeStyle1
        TreeStyle1.Parent = Nothing
        TreeStyle1.ShowPlusMinus = False
        GroupStyle1.TreeStyle = TreeStyle1
        NavigatorStyle1.DefaultGroupStyle = GroupStyle1
        NavigatorStyle1.GroupSize = PureComponents.Navigator.GroupSize.Large
        NavigatorStyle1.Parent = Me.eBar
        Me.eBar.Style = NavigatorStyle1
        Me.eBar.TabIndex = 162
        '
        'Group1
        '
        Me.Group1.Navigator = Me.eBar
        Me.Group1.Text = "Faturação"
        '
        'Group2
        '
        Me.Group2.Navigator = Me.eBar
        Me.Group2.Text = "Encomendas"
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
        'Group10
        '
        Me.Group10.Navigator = Me.eBar
        Me.Group10.Text = "Bancos"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Top)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1393, 64)
        Me.Panel1.TabIndex = 20
        '
        '_Panel1_Toolbars_Dock_Area_Top
        '
        Me._Panel1_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._Panel1_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._Panel1_Toolbars_Dock_Area_Top.Name = "_Panel1_Toolbars_Dock_Area_Top"
        Me._Panel1_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1393, 63)
        Me._Panel1_Toolbars_Dock_Area_Top.ToolbarsManager = Me.Toolbar1
        '
        'Toolbar1
        '
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.True
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.Panel1
        Me.Toolbar1.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar1.LockToolbars = True
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.True
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2003
        UltraToolbar6.DockedColumn = 0
        UltraToolbar6.DockedRow = 0
        UltraToolbar6.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool104, ButtonTool105, ButtonTool106, ButtonTool107, ButtonTool108, ButtonTool109, ButtonTool110, ButtonTool111, ButtonTool112, ButtonTool113, ButtonTool114, ButtonTool115, ButtonTool116, ButtonTool117})
        UltraToolbar6.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        UltraToolbar6.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.RightOfImageAndText
        UltraToolbar6.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar6})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.False
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.None
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        ButtonTool118.SharedPropsInternal.AllowMultipleInstances = False
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        ButtonTool118.SharedPropsInternal.AppearancesLarge.Appearance = Appearance1
        ButtonTool118.SharedPropsInternal.Caption = "Ajuda"
        ButtonTool118.SharedPropsInternal.ToolTipText = "Documentação online"
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        ButtonTool1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance2
        ButtonTool1.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool1.SharedPropsInternal.ToolTipText = "Página Anterior"
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool2.SharedPropsInternal.AppearancesLarge.Appearance = Appearance3
        ButtonTool2.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool2.SharedPropsInternal.ToolTipText = "Página Seguinte"
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool3.SharedPropsInternal.AppearancesLarge.Appearance = Appearance4
        ButtonTool3.SharedPropsInternal.Caption = "Cli"
        ButtonTool3.SharedPropsInternal.ToolTipText = "Ficheiro de Clientes"
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool4.SharedPropsInternal.AppearancesLarge.Appearance = Appearance5
        ButtonTool4.SharedPropsInternal.Caption = "Saída"
        ButtonTool4.SharedPropsInternal.ToolTipText = "Saída do programa"
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool5.SharedPropsInternal.AppearancesLarge.Appearance = Appearance6
        ButtonTool5.SharedPropsInternal.Caption = "Forn"
        ButtonTool5.SharedPropsInternal.ToolTipText = "Ficheiro de Fornecedores"
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool6.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        ButtonTool6.SharedPropsInternal.Caption = "Prod"
        ButtonTool6.SharedPropsInternal.ToolTipText = "Ficheiro de Produtos"
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool7.SharedPropsInternal.AppearancesLarge.Appearance = Appearance8
        ButtonTool7.SharedPropsInternal.Caption = "Calc"
        ButtonTool7.SharedPropsInternal.ToolTipText = "Calculadora"
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool8.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        ButtonTool8.SharedPropsInternal.Caption = "Calº"
        ButtonTool8.SharedPropsInternal.ToolTipText = "Calendário"
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool9.SharedPropsInternal.AppearancesLarge.Appearance = Appearance10
        ButtonTool9.SharedPropsInternal.Caption = "Menu"
        ButtonTool9.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool10.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool10.SharedPropsInternal.Caption = "Mail"
        ButtonTool10.SharedPropsInternal.ToolTipText = "Envio de Email"
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool11.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        ButtonTool11.SharedPropsInternal.Caption = "Scanner"
        ButtonTool11.SharedPropsInternal.ToolTipText = "Anotações diversas"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool12.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool12.SharedPropsInternal.Caption = "Orç Rápido"
        Appearance82.Image = CType(resources.GetObject("Appearance82.Image"), Object)
        ButtonTool13.SharedPropsInternal.AppearancesLarge.Appearance = Appearance82
        ButtonTool13.SharedPropsInternal.Caption = "CRM"
        Appearance83.Image = CType(resources.GetObject("Appearance83.Image"), Object)
        ButtonTool14.SharedPropsInternal.AppearancesLarge.Appearance = Appearance83
        ButtonTool14.SharedPropsInternal.Caption = "Agenda"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool118, ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12, ButtonTool13, ButtonTool14})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
        '
        'Grid1
        '
        Me.Grid1.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.Grid1.AllowEditing = False
        Me.Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.Grid1.BackColor = System.Drawing.Color.White
        Me.Grid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ContextMenu = Me.ContextS80
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Raised
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid1.Location = New System.Drawing.Point(0, 0)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 30
        Me.Grid1.Rows.DefaultSize = 18
        Me.Grid1.Rows.MaxSize = 20
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(1393, 625)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 143
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'ContextS80
        '
        Me.ContextS80.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miSelectBank, Me.miFicha, Me.sep1, Me.miAdd, Me.miModify, Me.miDelete, Me.Sep2, Me.miTransfer, Me.miReconcileX, Me.sep4, Me.miPrint, Me.Sep3, Me.miFind, Me.Sep6, Me.miArquivo, Me.miSumario, Me.miClose, Me.miRefresh})
        '
        'miSelectBank
        '
        Me.miSelectBank.Index = 0
        Me.miSelectBank.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2, Me.MenuItem3, Me.MenuItem4, Me.MenuItem5, Me.MenuItem6, Me.MenuItem7, Me.MenuItem8, Me.MenuItem9, Me.MenuItem10, Me.MenuItem11, Me.MenuItem12, Me.MenuItem13, Me.MenuItem14, Me.MenuItem15, Me.MenuItem16, Me.MenuItem17, Me.MenuItem18, Me.MenuItem19, Me.MenuItem20})
        Me.miSelectBank.Text = "Selecciona &Banco"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Text = "B1"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "B2"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Text = "B3"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = "B4"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 4
        Me.MenuItem5.Text = "B5"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 5
        Me.MenuItem6.Text = "B6"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 6
        Me.MenuItem7.Text = "B7"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 7
        Me.MenuItem8.Text = "B8"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 8
        Me.MenuItem9.Text = "B9"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 9
        Me.MenuItem10.Text = "B10"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 10
        Me.MenuItem11.Text = "B11"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 11
        Me.MenuItem12.Text = "B12"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 12
        Me.MenuItem13.Text = "B13"
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 13
        Me.MenuItem14.Text = "B14"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 14
        Me.MenuItem15.Text = "B15"
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 15
        Me.MenuItem16.Text = "B16"
        '
        'MenuItem17
        '
        Me.MenuItem17.Index = 16
        Me.MenuItem17.Text = "B17"
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 17
        Me.MenuItem18.Text = "B18"
        '
        'MenuItem19
        '
        Me.MenuItem19.Index = 18
        Me.MenuItem19.Text = "B19"
        '
        'MenuItem20
        '
        Me.MenuItem20.Index = 19
        Me.MenuItem20.Text = "B20"
        '
        'miFicha
        '
        Me.miFicha.Index = 1
        Me.miFicha.Text = "Visualiza &Ficha do Banco"
        '
        'sep1
        '
        Me.sep1.Index = 2
        Me.sep1.Text = "-"
        '
        'miAdd
        '
        Me.miAdd.Index = 3
        Me.miAdd.Text = "&Adiciona uma Nova Entrada"
        '
        'miModify
        '
        Me.miModify.Index = 4
        Me.miModify.Text = "&Modifica uma Entrada"
        '
        'miDelete
        '
        Me.miDelete.Index = 5
        Me.miDelete.Text = "&Elimina uma Entrada"
        '
        'Sep2
        '
        Me.Sep2.Index = 6
        Me.Sep2.Text = "-"
        '
        'miTransfer
        '
        Me.miTransfer.Index = 7
        Me.miTransfer.Text = "&Transferência"
        '
        'miReconcileX
        '
        Me.miReconcileX.Index = 8
        Me.miReconcileX.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miReconcile, Me.miDeleteRecon, Me.miReconGlobal})
        Me.miReconcileX.Text = "&Reconciliação"
        '
        'miReconcile
        '
        Me.miReconcile.Index = 0
        Me.miReconcile.Text = "Executa Reconciliação"
        '
        'miDeleteRecon
        '
        Me.miDeleteRecon.Index = 1
        Me.miDeleteRecon.Text = "Anula Reconciliação"
        '
        'miReconGlobal
        '
        Me.miReconGlobal.Index = 2
        Me.miReconGlobal.Text = "Reconciliação Global"
        '
        'sep4
        '
        Me.sep4.Index = 9
        Me.sep4.Text = "-"
        '
        'miPrint
        '
        Me.miPrint.Index = 10
        Me.miPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miPrintTrans, Me.miPrintExtrato, Me.miPrintRecon})
        Me.miPrint.Text = "Imprime"
        '
        'miPrintTrans
        '
        Me.miPrintTrans.Index = 0
        Me.miPrintTrans.Text = "Lista de Transacções"
        '
        'miPrintExtrato
        '
        Me.miPrintExtrato.Index = 1
        Me.miPrintExtrato.Text = "Extracto de Conta"
        '
        'miPrintRecon
        '
        Me.miPrintRecon.Index = 2
        Me.miPrintRecon.Text = "Reconciliação Bancária"
        '
        'Sep3
        '
        Me.Sep3.Index = 11
        Me.Sep3.Text = "-"
        '
        'miFind
        '
        Me.miFind.Index = 12
        Me.miFind.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindCheque, Me.miFindDate})
        Me.miFind.Text = "&Pesquisa"
        '
        'miFindCheque
        '
        Me.miFindCheque.Index = 0
        Me.miFindCheque.Text = "Cheque"
        '
        'miFindDate
        '
        Me.miFindDate.Index = 1
        Me.miFindDate.Text = "Data"
        '
        'Sep6
        '
        Me.Sep6.Index = 13
        Me.Sep6.Text = "-"
        '
        'miArquivo
        '
        Me.miArquivo.Index = 14
        Me.miArquivo.Text = "Ar&quivo Electrónico"
        '
        'miSumario
        '
        Me.miSumario.Index = 15
        Me.miSumario.Text = "&Sumário da Conta"
        '
        'miClose
        '
        Me.miClose.Index = 16
        Me.miClose.Text = "Fecha Conta"
        '
        'miRefresh
        '
        Me.miRefresh.Index = 17
        Me.miRefresh.Text = "Refresca"
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 714)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        UltraStatusPanel1.Appearance = Appearance14
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.DateTime
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        UltraStatusPanel2.Appearance = Appearance15
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Time
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.LargeGraphic
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.LargeGraphic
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
        Me.StatusBar1.Size = New System.Drawing.Size(1393, 28)
        Me.StatusBar1.TabIndex = 164
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        '_Panel1_Toolbars_Dock_Area_Bottom
        '
        Me._Panel1_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Panel1_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 714)
        Me._Panel1_Toolbars_Dock_Area_Bottom.Name = "_Panel1_Toolbars_Dock_Area_Bottom"
        Me._Panel1_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1393, 0)
        Me._Panel1_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_Left
        '
        Me._Panel1_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._Panel1_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 25)
        Me._Panel1_Toolbars_Dock_Area_Left.Name = "_Panel1_Toolbars_Dock_Area_Left"
        Me._Panel1_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 689)
        Me._Panel1_Toolbars_Dock_Area_Left.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_Right
        '
        Me._Panel1_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Panel1_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1393, 25)
        Me._Panel1_Toolbars_Dock_Area_Right.Name = "_Panel1_Toolbars_Dock_Area_Right"
        Me._Panel1_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 689)
        Me._Panel1_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 2000
        Me.ToolTip1.InitialDelay = 8000
        Me.ToolTip1.ReshowDelay = 100
        '
        'MainMenu0S
        '
        Me.MainMenu0S.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.True
        Me.MainMenu0S.DesignerFlags = 1
        Me.MainMenu0S.DockWithinContainer = Me
        Me.MainMenu0S.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenu0S.LockToolbars = True
        Me.MainMenu0S.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.None
        Me.MainMenu0S.ShowFontNamesInFont = False
        Me.MainMenu0S.ShowFullMenusDelay = 500
        Me.MainMenu0S.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2003
        UltraToolbar5.DockedColumn = 0
        UltraToolbar5.DockedRow = 0
        UltraToolbar5.FloatingLocation = New System.Drawing.Point(351, 411)
        UltraToolbar5.FloatingSize = New System.Drawing.Size(222, 40)
        UltraToolbar5.IsMainMenuBar = True
        UltraToolbar5.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1, PopupMenuTool2, PopupMenuTool3, PopupMenuTool4})
        UltraToolbar5.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.False
        UltraToolbar5.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        UltraToolbar5.Text = "Main Menu Clientes"
        Me.MainMenu0S.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar5})
        Me.MainMenu0S.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        PopupMenuTool13.SharedPropsInternal.AllowMultipleInstances = False
        PopupMenuTool13.SharedPropsInternal.Caption = "Opções"
        PopupMenuTool13.SharedPropsInternal.Category = "MainMenu"
        ButtonTool15.InstanceProps.IsFirstInGroup = True
        PopupMenuTool13.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool5, ButtonTool20, ButtonTool15, ButtonTool16, ButtonTool17})
        Appearance50.Image = CType(resources.GetObject("Appearance50.Image"), Object)
        PopupMenuTool21.SharedPropsInternal.AppearancesSmall.Appearance = Appearance50
        PopupMenuTool21.SharedPropsInternal.Caption = "Impressão de Mapas"
        PopupMenuTool21.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool21.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool73})
        PopupMenuTool10.SharedPropsInternal.Caption = "Encomendas Pendentes"
        PopupMenuTool10.SharedPropsInternal.Category = "MainMenu"
        ButtonTool98.SharedPropsInternal.Caption = "Lista de Itens de Encomendas"
        ButtonTool98.SharedPropsInternal.Category = "MainMenu"
        ButtonTool99.SharedPropsInternal.Caption = "Lista de Encomendas"
        ButtonTool99.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool11.SharedPropsInternal.Caption = "Todas as Encomendas"
        PopupMenuTool11.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool11.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool100, ButtonTool101})
        ButtonTool102.SharedPropsInternal.Caption = "Lista de Itens de Encomendas"
        ButtonTool102.SharedPropsInternal.Category = "MainMenu"
        ButtonTool96.SharedPropsInternal.Caption = "Lista de Encomendas"
        ButtonTool96.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool12.SharedPropsInternal.Caption = "Encomendas Atrazadas"
        PopupMenuTool12.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool12.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool92, ButtonTool93})
        ButtonTool94.SharedPropsInternal.Caption = "Lista de Itens de Encomendas"
        ButtonTool94.SharedPropsInternal.Category = "MainMenu"
        ButtonTool95.SharedPropsInternal.Caption = "Lista de Encomendas"
        ButtonTool95.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool7.SharedPropsInternal.Caption = "Encomendas Completas"
        PopupMenuTool7.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool7.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool21, ButtonTool22})
        ButtonTool23.SharedPropsInternal.Caption = "Lista de Itens de Encomendas"
        ButtonTool23.SharedPropsInternal.Category = "MainMenu"
        ButtonTool88.SharedPropsInternal.Caption = "Lista de Encomendas"
        ButtonTool88.SharedPropsInternal.Category = "MainMenu"
        ButtonTool89.SharedPropsInternal.Caption = "Encomendas Aguardando Processamento"
        ButtonTool89.SharedPropsInternal.Category = "MainMenu"
        ButtonTool90.SharedPropsInternal.Caption = "Enviadas ao Armazém"
        ButtonTool90.SharedPropsInternal.Category = "MainMenu"
        ButtonTool91.SharedPropsInternal.Caption = "Encomendas por Vendedor / Família"
        ButtonTool91.SharedPropsInternal.Category = "MainMenu"
        Appearance51.Image = CType(resources.GetObject("Appearance51.Image"), Object)
        ButtonTool18.SharedPropsInternal.AppearancesSmall.Appearance = Appearance51
        ButtonTool18.SharedPropsInternal.Caption = "Adiciona Cliente"
        ButtonTool18.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool6.SharedPropsInternal.Caption = "Ficheiros Base"
        PopupMenuTool6.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool8.InstanceProps.IsFirstInGroup = True
        PopupMenuTool6.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool19, ButtonTool24, ButtonTool25, PopupMenuTool8})
        Appearance52.Image = CType(resources.GetObject("Appearance52.Image"), Object)
        ButtonTool26.SharedPropsInternal.AppearancesSmall.Appearance = Appearance52
        ButtonTool26.SharedPropsInternal.Caption = "Ficheiro de Clientes"
        ButtonTool26.SharedPropsInternal.Category = "MainMenu"
        ButtonTool26.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        Appearance53.Image = CType(resources.GetObject("Appearance53.Image"), Object)
        ButtonTool27.SharedPropsInternal.AppearancesSmall.Appearance = Appearance53
        ButtonTool27.SharedPropsInternal.Caption = "Ficheiro de Fornecedores"
        ButtonTool27.SharedPropsInternal.Category = "MainMenu"
        ButtonTool27.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F6
        Appearance54.Image = CType(resources.GetObject("Appearance54.Image"), Object)
        ButtonTool28.SharedPropsInternal.AppearancesSmall.Appearance = Appearance54
        ButtonTool28.SharedPropsInternal.Caption = "Ficheiro de Produtos"
        ButtonTool28.SharedPropsInternal.Category = "MainMenu"
        ButtonTool28.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        PopupMenuTool9.SharedPropsInternal.Caption = "Visualiza Tabelas"
        PopupMenuTool9.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool9.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool29, ButtonTool30, ButtonTool31, PopupMenuTool14, ButtonTool67, ButtonTool68, ButtonTool69, StateButtonTool7, ButtonTool70, ButtonTool86, ButtonTool87, ButtonTool57, ButtonTool58, ButtonTool53, ButtonTool54})
        ButtonTool61.SharedPropsInternal.Caption = "Bancos"
        ButtonTool61.SharedPropsInternal.Category = "MainMenu"
        ButtonTool62.SharedPropsInternal.Caption = "Vendedores"
        ButtonTool62.SharedPropsInternal.Category = "MainMenu"
        ButtonTool63.SharedPropsInternal.Caption = "Armazéns"
        ButtonTool63.SharedPropsInternal.Category = "MainMenu"
        ButtonTool64.SharedPropsInternal.Caption = "Famílias"
        ButtonTool64.SharedPropsInternal.Category = "MainMenu"
        Appearance55.Image = CType(resources.GetObject("Appearance55.Image"), Object)
        ButtonTool55.SharedPropsInternal.AppearancesSmall.Appearance = Appearance55
        ButtonTool55.SharedPropsInternal.Caption = "Memos/Notas Diversas"
        ButtonTool55.SharedPropsInternal.Category = "MainMenu"
        ButtonTool55.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        PopupMenuTool15.SharedPropsInternal.Caption = "Utilitários"
        PopupMenuTool15.SharedPropsInternal.Category = "MainMenu"
        ButtonTool50.InstanceProps.IsFirstInGroup = True
        ButtonTool38.InstanceProps.IsFirstInGroup = True
        PopupMenuTool15.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool47, ButtonTool48, ButtonTool49, ButtonTool50, ButtonTool32, ButtonTool33, ButtonTool38})
        Appearance56.Image = CType(resources.GetObject("Appearance56.Image"), Object)
        ButtonTool34.SharedPropsInternal.AppearancesSmall.Appearance = Appearance56
        ButtonTool34.SharedPropsInternal.Caption = "Envio de Email"
        ButtonTool34.SharedPropsInternal.Category = "MainMenu"
        Appearance57.Image = CType(resources.GetObject("Appearance57.Image"), Object)
        ButtonTool35.SharedPropsInternal.AppearancesSmall.Appearance = Appearance57
        ButtonTool35.SharedPropsInternal.Caption = "Máquina de Calcular"
        ButtonTool35.SharedPropsInternal.Category = "MainMenu"
        Appearance58.Image = CType(resources.GetObject("Appearance58.Image"), Object)
        ButtonTool36.SharedPropsInternal.AppearancesSmall.Appearance = Appearance58
        ButtonTool36.SharedPropsInternal.Caption = "Calendário"
        ButtonTool36.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool16.SharedPropsInternal.Caption = "Liguagem"
        PopupMenuTool16.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool16.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool56, ButtonTool59, ButtonTool60, ButtonTool71})
        Appearance59.Image = CType(resources.GetObject("Appearance59.Image"), Object)
        ButtonTool37.SharedPropsInternal.AppearancesSmall.Appearance = Appearance59
        ButtonTool37.SharedPropsInternal.Caption = "Português"
        ButtonTool37.SharedPropsInternal.Category = "MainMenu"
        Appearance60.Image = CType(resources.GetObject("Appearance60.Image"), Object)
        ButtonTool39.SharedPropsInternal.AppearancesSmall.Appearance = Appearance60
        ButtonTool39.SharedPropsInternal.Caption = "Inglês"
        ButtonTool39.SharedPropsInternal.Category = "MainMenu"
        Appearance61.Image = CType(resources.GetObject("Appearance61.Image"), Object)
        ButtonTool40.SharedPropsInternal.AppearancesSmall.Appearance = Appearance61
        ButtonTool40.SharedPropsInternal.Caption = "Espanhol"
        ButtonTool40.SharedPropsInternal.Category = "MainMenu"
        Appearance62.Image = CType(resources.GetObject("Appearance62.Image"), Object)
        ButtonTool51.SharedPropsInternal.AppearancesSmall.Appearance = Appearance62
        ButtonTool51.SharedPropsInternal.Caption = "Francês"
        ButtonTool51.SharedPropsInternal.Category = "MainMenu"
        Appearance63.Image = CType(resources.GetObject("Appearance63.Image"), Object)
        ButtonTool52.SharedPropsInternal.AppearancesSmall.Appearance = Appearance63
        ButtonTool52.SharedPropsInternal.Caption = "Localização da Base de Dados"
        ButtonTool52.SharedPropsInternal.Category = "MainMenu"
        ButtonTool66.SharedPropsInternal.Caption = "Teste Cliente / Servidor"
        ButtonTool66.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool17.SharedPropsInternal.Caption = "Help"
        PopupMenuTool17.SharedPropsInternal.Category = "MainMenu"
        ButtonTool76.InstanceProps.IsFirstInGroup = True
        ButtonTool78.InstanceProps.IsFirstInGroup = True
        PopupMenuTool17.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool75, ButtonTool76, ButtonTool77, ButtonTool78})
        Appearance64.Image = CType(resources.GetObject("Appearance64.Image"), Object)
        ButtonTool79.SharedPropsInternal.AppearancesSmall.Appearance = Appearance64
        ButtonTool79.SharedPropsInternal.Caption = "Manual do Lasernet"
        ButtonTool79.SharedPropsInternal.Category = "MainMenu"
        ButtonTool79.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        Appearance65.Image = CType(resources.GetObject("Appearance65.Image"), Object)
        ButtonTool74.SharedPropsInternal.AppearancesSmall.Appearance = Appearance65
        ButtonTool74.SharedPropsInternal.Caption = "Web Page"
        ButtonTool74.SharedPropsInternal.Category = "MainMenu"
        ButtonTool80.SharedPropsInternal.Caption = "Leia-me (Read Me)"
        ButtonTool80.SharedPropsInternal.Category = "MainMenu"
        Appearance66.Image = CType(resources.GetObject("Appearance66.Image"), Object)
        ButtonTool103.SharedPropsInternal.AppearancesSmall.Appearance = Appearance66
        ButtonTool103.SharedPropsInternal.Caption = "Versão"
        ButtonTool103.SharedPropsInternal.Category = "MainMenu"
        ButtonTool41.SharedPropsInternal.Caption = "Gestão de Bonus"
        ButtonTool22PL.SharedPropsInternal.Caption = "Vendas Mensais por Cliente"
        ButtonTool22PL.SharedPropsInternal.Category = "MainMenu"
        ButtonTool23PL.SharedPropsInternal.Caption = "Mapa de Vendas por Vendedor/Familia"
        Appearance67.Image = CType(resources.GetObject("Appearance67.Image"), Object)
        ButtonTool81.SharedPropsInternal.AppearancesSmall.Appearance = Appearance67
        ButtonTool81.SharedPropsInternal.Caption = "O Meu Perfíl"
        ButtonTool82.SharedPropsInternal.Caption = "Regiões"
        ButtonTool83.SharedPropsInternal.Caption = "Tipos de Cliente"
        ButtonTool84.SharedPropsInternal.Caption = "Métodos de Pagamento"
        StateButtonTool8.SharedPropsInternal.Caption = "Moedas"
        Appearance68.Image = 5
        ButtonTool97.SharedPropsInternal.AppearancesSmall.Appearance = Appearance68
        ButtonTool97.SharedPropsInternal.Caption = "Adiciona Fornecedor"
        Appearance69.Image = 14
        ButtonTool85.SharedPropsInternal.AppearancesSmall.Appearance = Appearance69
        ButtonTool85.SharedPropsInternal.Caption = "Adiciona Produto"
        Appearance70.Image = 16
        ButtonTool43.SharedPropsInternal.AppearancesSmall.Appearance = Appearance70
        ButtonTool43.SharedPropsInternal.Caption = "Melhores Clientes"
        ButtonTool44.SharedPropsInternal.Caption = "Vendas por Família"
        ButtonTool45.SharedPropsInternal.Caption = "Projecção de Vendas"
        ButtonTool24PL.SharedPropsInternal.Caption = "Bobines"
        ButtonTool25PL.SharedPropsInternal.Caption = "Peças"
        ButtonTool26PL.SharedPropsInternal.Caption = "Outros Produtos"
        PopupMenuTool17PL.SharedPropsInternal.Caption = "Gestão de Pedidos"
        ButtonTool24PLR.InstanceProps.IsFirstInGroup = True
        PopupMenuTool17PL.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool23PLR, ButtonTool24PLR, ButtonTool25PLR})
        ButtonTool26XX.SharedPropsInternal.Caption = "Referências Alternativas"
        ButtonTool27XX.SharedPropsInternal.Caption = "Departamentos"
        ButtonTool28XX.SharedPropsInternal.Caption = "Grelha de Descontos"
        ButtonTool29XX.SharedPropsInternal.Caption = "Tipos de Obra"
        PopupMenuTool18.SharedPropsInternal.Caption = "Descontos"
        PopupMenuTool18.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool18.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool20PL, ButtonTool21PL})
        ButtonTool46.SharedPropsInternal.Caption = "Descontos a Clientes"
        ButtonTool72.SharedPropsInternal.Caption = "Descontos de Fornecedores"
        ButtonTool42.SharedPropsInternal.Caption = "Lista de Transacções"
        Appearance71.Image = CType(resources.GetObject("Appearance71.Image"), Object)
        ButtonTool30PL.SharedPropsInternal.AppearancesSmall.Appearance = Appearance71
        ButtonTool30PL.SharedPropsInternal.Caption = "Envio de Mensagem"
        ButtonTool31PL.SharedPropsInternal.Caption = "Motivos"
        ButtonTool32PL.SharedPropsInternal.Caption = "Referências Genéricas"
        ButtonTool33PL.SharedPropsInternal.Caption = "Mini Report Generator"
        ButtonTool34PL.SharedPropsInternal.Caption = "Dicionário de Dados"
        ButtonTool35PL.SharedPropsInternal.Caption = "Velocidade da Internet"
        ButtonTool36PL.SharedPropsInternal.Caption = "Envia SMS"
        Me.MainMenu0S.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool13, PopupMenuTool21, PopupMenuTool10, ButtonTool98, ButtonTool99, PopupMenuTool11, ButtonTool102, ButtonTool96, PopupMenuTool12, ButtonTool94, ButtonTool95, PopupMenuTool7, ButtonTool23, ButtonTool88, ButtonTool89, ButtonTool90, ButtonTool91, ButtonTool18, PopupMenuTool6, ButtonTool26, ButtonTool27, ButtonTool28, PopupMenuTool9, ButtonTool61, ButtonTool62, ButtonTool63, ButtonTool64, ButtonTool55, PopupMenuTool15, ButtonTool34, ButtonTool35, ButtonTool36, PopupMenuTool16, ButtonTool37, ButtonTool39, ButtonTool40, ButtonTool51, ButtonTool52, ButtonTool66, PopupMenuTool17, ButtonTool79, ButtonTool74, ButtonTool80, ButtonTool103, ButtonTool41, ButtonTool22PL, ButtonTool23PL, ButtonTool81, ButtonTool82, ButtonTool83, ButtonTool84, StateButtonTool8, ButtonTool97, ButtonTool85, ButtonTool43, ButtonTool44, ButtonTool45, ButtonTool24PL, ButtonTool25PL, ButtonTool26PL, PopupMenuTool17PL, ButtonTool26XX, ButtonTool27XX, ButtonTool28XX, ButtonTool29XX, PopupMenuTool18, ButtonTool46, ButtonTool72, ButtonTool42, ButtonTool30PL, ButtonTool31PL, ButtonTool32PL, ButtonTool33PL, ButtonTool34PL, ButtonTool35PL, ButtonTool36PL})
        '
        '_PCFL80_Lista_Toolbars_Dock_Area_Top
        '
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.Name = "_PCFL80_Lista_Toolbars_Dock_Area_Top"
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1393, 25)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu0S
        '
        '_PCFL80_Lista_Toolbars_Dock_Area_Bottom
        '
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 714)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.Name = "_PCFL80_Lista_Toolbars_Dock_Area_Bottom"
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1393, 0)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenu0S
        '
        '_PCFL80_Lista_Toolbars_Dock_Area_Left
        '
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 25)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.Name = "_PCFL80_Lista_Toolbars_Dock_Area_Left"
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 689)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenu0S
        '
        '_PCFL80_Lista_Toolbars_Dock_Area_Right
        '
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1393, 25)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.Name = "_PCFL80_Lista_Toolbars_Dock_Area_Right"
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 689)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenu0S
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VScroll1.Location = New System.Drawing.Point(1375, 0)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(18, 625)
        Me.VScroll1.TabIndex = 166
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.btnCalc)
        Me.NicePanel1.Controls.Add(Me.btnSave)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.sPayee)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.sCheque1)
        Me.NicePanel1.Controls.Add(Me.sValor)
        Me.NicePanel1.Controls.Add(Me.lTip)
        Me.NicePanel1.Controls.Add(Me.sDate)
        Me.NicePanel1.Controls.Add(Me.lDate)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sDescr)
        Me.NicePanel1.Controls.Add(Me.Label5)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Nova Entrada"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(167, 209)
        Me.NicePanel1.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.[Control]
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(441, 267)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.all
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.ElevatorLeft
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.RoundExtraSmall
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Dialog
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.None
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.NicePanel
        PanelHeaderStyle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 174
        '
        'btnCalc
        '
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        Me.btnCalc.Appearance = Appearance16
        Me.btnCalc.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.btnCalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalc.Location = New System.Drawing.Point(239, 214)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(40, 40)
        Me.btnCalc.TabIndex = 4
        Me.btnCalc.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'btnSave
        '
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        Me.btnSave.Appearance = Appearance17
        Me.btnSave.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ItunesButton
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(89, 216)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(40, 40)
        Me.btnSave.TabIndex = 7
        Me.btnSave.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'btnReturn
        '
        Appearance18.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        Me.btnReturn.Appearance = Appearance18
        Me.btnReturn.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ItunesButton
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(169, 216)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(40, 40)
        Me.btnReturn.TabIndex = 8
        Me.btnReturn.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(20, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 21)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Cliente/Forn"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPayee
        '
        Me.sPayee.Location = New System.Drawing.Point(116, 152)
        Me.sPayee.Name = "sPayee"
        Me.sPayee.OcxState = CType(resources.GetObject("sPayee.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPayee.Size = New System.Drawing.Size(88, 22)
        Me.sPayee.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(20, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 21)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Cheque/Docum"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCheque1
        '
        Me.sCheque1.Location = New System.Drawing.Point(116, 128)
        Me.sCheque1.Name = "sCheque1"
        Me.sCheque1.OcxState = CType(resources.GetObject("sCheque1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCheque1.Size = New System.Drawing.Size(152, 22)
        Me.sCheque1.TabIndex = 3
        '
        'sValor
        '
        Me.sValor.Location = New System.Drawing.Point(116, 176)
        Me.sValor.Name = "sValor"
        Me.sValor.OcxState = CType(resources.GetObject("sValor.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sValor.Size = New System.Drawing.Size(88, 22)
        Me.sValor.TabIndex = 6
        '
        'lTip
        '
        Me.lTip.BackColor = System.Drawing.Color.Transparent
        Me.lTip.Location = New System.Drawing.Point(20, 80)
        Me.lTip.Name = "lTip"
        Me.lTip.Size = New System.Drawing.Size(88, 21)
        Me.lTip.TabIndex = 40
        Me.lTip.Text = "Tipo"
        Me.lTip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(116, 56)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(88, 22)
        Me.sDate.TabIndex = 0
        '
        'lDate
        '
        Me.lDate.BackColor = System.Drawing.Color.Transparent
        Me.lDate.Location = New System.Drawing.Point(20, 56)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(88, 24)
        Me.lDate.TabIndex = 1
        Me.lDate.Text = "Data"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(20, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 21)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Descrição"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDescr
        '
        Me.sDescr.Location = New System.Drawing.Point(116, 104)
        Me.sDescr.Name = "sDescr"
        Me.sDescr.OcxState = CType(resources.GetObject("sDescr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr.Size = New System.Drawing.Size(280, 22)
        Me.sDescr.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(20, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 21)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Valor"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.C1Sizer1.Controls.Add(Me.NicePanel2)
        Me.C1Sizer1.Controls.Add(Me.NicePanel1)
        Me.Panel2.Controls.Add(Me.BkBal20)
        Me.Panel2.Controls.Add(Me.BkNm20)
        Me.Panel2.Controls.Add(Me.BkBal19)
        Me.Panel2.Controls.Add(Me.BkNm19)
        Me.Panel2.Controls.Add(Me.BkBal18)
        Me.Panel2.Controls.Add(Me.BkNm18)
        Me.Panel2.Controls.Add(Me.BkBal17)
        Me.Panel2.Controls.Add(Me.BkNm17)
        Me.Panel2.Controls.Add(Me.BkBal16)
        Me.Panel2.Controls.Add(Me.BkNm16)
        Me.Panel2.Controls.Add(Me.BkBal15)
        Me.Panel2.Controls.Add(Me.BkNm15)
        Me.Panel2.Controls.Add(Me.BkBal14)
        Me.Panel2.Controls.Add(Me.BkNm14)
        Me.Panel2.Controls.Add(Me.BkBal13)
        Me.Panel2.Controls.Add(Me.BkNm13)
        Me.Panel2.Controls.Add(Me.BkBal12)
        Me.Panel2.Controls.Add(Me.BkNm12)
        Me.Panel2.Controls.Add(Me.BkBal11)
        Me.Panel2.Controls.Add(Me.BkNm11)
        Me.Panel2.Controls.Add(Me.BkBal10)
        Me.Panel2.Controls.Add(Me.BkNm10)
        Me.Panel2.Controls.Add(Me.sCalendar)
        Me.Panel2.Controls.Add(Me.btnRecalcUltraButton1)
        Me.Panel2.Controls.Add(Me.sSum2)
        Me.Panel2.Controls.Add(Me.sSum1)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.btnAdd1)
        Me.Panel2.Controls.Add(Me.CCBal9)
        Me.Panel2.Controls.Add(Me.CCBal8)
        Me.Panel2.Controls.Add(Me.CCBal7)
        Me.Panel2.Controls.Add(Me.CCBal6)
        Me.Panel2.Controls.Add(Me.CCBal5)
        Me.Panel2.Controls.Add(Me.CCBal4)
        Me.Panel2.Controls.Add(Me.CCBal3)
        Me.Panel2.Controls.Add(Me.CCBal2)
        Me.Panel2.Controls.Add(Me.CCBal1)
        Me.Panel2.Controls.Add(Me.BKBal9)
        Me.Panel2.Controls.Add(Me.BKBal8)
        Me.Panel2.Controls.Add(Me.BkBal7)
        Me.Panel2.Controls.Add(Me.BkBal6)
        Me.Panel2.Controls.Add(Me.BkBal5)
        Me.Panel2.Controls.Add(Me.BkBal4)
        Me.Panel2.Controls.Add(Me.BkBal3)
        Me.Panel2.Controls.Add(Me.BKBal2)
        Me.Panel2.Controls.Add(Me.BKBal1)
        Me.Panel2.Controls.Add(Me.CCNm9)
        Me.Panel2.Controls.Add(Me.CCNm8)
        Me.Panel2.Controls.Add(Me.CCNm7)
        Me.Panel2.Controls.Add(Me.CCNm6)
        Me.Panel2.Controls.Add(Me.CCNm5)
        Me.Panel2.Controls.Add(Me.CCNm4)
        Me.Panel2.Controls.Add(Me.CCNm3)
        Me.Panel2.Controls.Add(Me.CCNm2)
        Me.Panel2.Controls.Add(Me.CCNm1)
        Me.Panel2.Controls.Add(Me.BkNm9)
        Me.Panel2.Controls.Add(Me.BkNm8)
        Me.Panel2.Controls.Add(Me.BkNm7)
        Me.Panel2.Controls.Add(Me.BkNm6)
        Me.Panel2.Controls.Add(Me.BkNm5)
        Me.Panel2.Controls.Add(Me.BkNm4)
        Me.Panel2.Controls.Add(Me.BkNm3)
        Me.Panel2.Controls.Add(Me.BkNm2)
        Me.Panel2.Controls.Add(Me.BkNm1)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(280, 88)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(800, 560)
        Me.Panel2.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(640, 61)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(140, 139)
        Me.PictureBox1.TabIndex = 326
        Me.PictureBox1.TabStop = False
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage2.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage2
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.sDateFind)
        Me.NicePanel2.Controls.Add(Me.btnSearch2)
        Me.NicePanel2.Controls.Add(Me.btnCancel2)
        Me.NicePanel2.Controls.Add(Me.Label9)
        Me.NicePanel2.Controls.Add(Me.sChequeFind)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage3
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Find
        HeaderImage4.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage4
        Me.NicePanel2.HeaderText = "Pesquisa"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(229, 44)
        Me.NicePanel2.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.[Control]
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(304, 144)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.DarkGoldenrod
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.all
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.ElevatorLeft
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.RoundExtraSmall
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(30, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.Gold
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(130, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Dialog
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.Goldenrod
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(130, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.SaddleBrown
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Big
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.NicePanel
        PanelHeaderStyle4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel2.Style = PanelStyle2
        Me.NicePanel2.TabIndex = 301
        '
        'sDateFind
        '
        Me.sDateFind.Location = New System.Drawing.Point(145, 54)
        Me.sDateFind.Name = "sDateFind"
        Me.sDateFind.OcxState = CType(resources.GetObject("sDateFind.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDateFind.Size = New System.Drawing.Size(88, 22)
        Me.sDateFind.TabIndex = 293
        '
        'btnSearch2
        '
        Appearance19.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        Me.btnSearch2.Appearance = Appearance19
        Me.btnSearch2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ItunesButton
        Me.btnSearch2.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSearch2.Location = New System.Drawing.Point(105, 94)
        Me.btnSearch2.Name = "btnSearch2"
        Me.btnSearch2.Size = New System.Drawing.Size(40, 40)
        Me.btnSearch2.TabIndex = 7
        Me.btnSearch2.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'btnCancel2
        '
        Appearance20.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        Me.btnCancel2.Appearance = Appearance20
        Me.btnCancel2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ItunesButton
        Me.btnCancel2.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel2.Location = New System.Drawing.Point(169, 94)
        Me.btnCancel2.Name = "btnCancel2"
        Me.btnCancel2.Size = New System.Drawing.Size(40, 40)
        Me.btnCancel2.TabIndex = 8
        Me.btnCancel2.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(89, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 21)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "Cheque"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sChequeFind
        '
        Me.sChequeFind.Location = New System.Drawing.Point(137, 54)
        Me.sChequeFind.Name = "sChequeFind"
        Me.sChequeFind.OcxState = CType(resources.GetObject("sChequeFind.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sChequeFind.Size = New System.Drawing.Size(104, 22)
        Me.sChequeFind.TabIndex = 3
        '
        'BkBal20
        '
        Me.BkBal20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal20.Location = New System.Drawing.Point(320, 344)
        Me.BkBal20.Name = "BkBal20"
        Me.BkBal20.Size = New System.Drawing.Size(104, 16)
        Me.BkBal20.TabIndex = 325
        Me.BkBal20.Text = "0.00"
        Me.BkBal20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkNm20
        '
        Appearance21.TextHAlignAsString = "Left"
        Me.BkNm20.Appearance = Appearance21
        Me.BkNm20.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm20.Location = New System.Drawing.Point(96, 344)
        Me.BkNm20.Name = "BkNm20"
        Me.BkNm20.ShowFocusRect = False
        Me.BkNm20.ShowOutline = False
        Me.BkNm20.Size = New System.Drawing.Size(208, 16)
        Me.BkNm20.TabIndex = 324
        Me.BkNm20.Text = "Conta 20"
        Me.BkNm20.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkBal19
        '
        Me.BkBal19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal19.Location = New System.Drawing.Point(320, 328)
        Me.BkBal19.Name = "BkBal19"
        Me.BkBal19.Size = New System.Drawing.Size(104, 16)
        Me.BkBal19.TabIndex = 323
        Me.BkBal19.Text = "0.00"
        Me.BkBal19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkNm19
        '
        Appearance22.TextHAlignAsString = "Left"
        Me.BkNm19.Appearance = Appearance22
        Me.BkNm19.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm19.Location = New System.Drawing.Point(96, 328)
        Me.BkNm19.Name = "BkNm19"
        Me.BkNm19.ShowFocusRect = False
        Me.BkNm19.ShowOutline = False
        Me.BkNm19.Size = New System.Drawing.Size(208, 16)
        Me.BkNm19.TabIndex = 322
        Me.BkNm19.Text = "Conta 19"
        Me.BkNm19.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkBal18
        '
        Me.BkBal18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal18.Location = New System.Drawing.Point(320, 312)
        Me.BkBal18.Name = "BkBal18"
        Me.BkBal18.Size = New System.Drawing.Size(104, 16)
        Me.BkBal18.TabIndex = 321
        Me.BkBal18.Text = "0.00"
        Me.BkBal18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkNm18
        '
        Appearance23.TextHAlignAsString = "Left"
        Me.BkNm18.Appearance = Appearance23
        Me.BkNm18.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm18.Location = New System.Drawing.Point(96, 312)
        Me.BkNm18.Name = "BkNm18"
        Me.BkNm18.ShowFocusRect = False
        Me.BkNm18.ShowOutline = False
        Me.BkNm18.Size = New System.Drawing.Size(208, 16)
        Me.BkNm18.TabIndex = 320
        Me.BkNm18.Text = "Conta 18"
        Me.BkNm18.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkBal17
        '
        Me.BkBal17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal17.Location = New System.Drawing.Point(320, 296)
        Me.BkBal17.Name = "BkBal17"
        Me.BkBal17.Size = New System.Drawing.Size(104, 16)
        Me.BkBal17.TabIndex = 319
        Me.BkBal17.Text = "0.00"
        Me.BkBal17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkNm17
        '
        Appearance24.TextHAlignAsString = "Left"
        Me.BkNm17.Appearance = Appearance24
        Me.BkNm17.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm17.Location = New System.Drawing.Point(96, 296)
        Me.BkNm17.Name = "BkNm17"
        Me.BkNm17.ShowFocusRect = False
        Me.BkNm17.ShowOutline = False
        Me.BkNm17.Size = New System.Drawing.Size(208, 16)
        Me.BkNm17.TabIndex = 318
        Me.BkNm17.Text = "Conta 17"
        Me.BkNm17.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkBal16
        '
        Me.BkBal16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal16.Location = New System.Drawing.Point(320, 280)
        Me.BkBal16.Name = "BkBal16"
        Me.BkBal16.Size = New System.Drawing.Size(104, 16)
        Me.BkBal16.TabIndex = 317
        Me.BkBal16.Text = "0.00"
        Me.BkBal16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkNm16
        '
        Appearance25.TextHAlignAsString = "Left"
        Me.BkNm16.Appearance = Appearance25
        Me.BkNm16.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm16.Location = New System.Drawing.Point(96, 280)
        Me.BkNm16.Name = "BkNm16"
        Me.BkNm16.ShowFocusRect = False
        Me.BkNm16.ShowOutline = False
        Me.BkNm16.Size = New System.Drawing.Size(208, 16)
        Me.BkNm16.TabIndex = 316
        Me.BkNm16.Text = "Conta 16"
        Me.BkNm16.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkBal15
        '
        Me.BkBal15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal15.Location = New System.Drawing.Point(320, 264)
        Me.BkBal15.Name = "BkBal15"
        Me.BkBal15.Size = New System.Drawing.Size(104, 16)
        Me.BkBal15.TabIndex = 315
        Me.BkBal15.Text = "0.00"
        Me.BkBal15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkNm15
        '
        Appearance26.TextHAlignAsString = "Left"
        Me.BkNm15.Appearance = Appearance26
        Me.BkNm15.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm15.Location = New System.Drawing.Point(96, 264)
        Me.BkNm15.Name = "BkNm15"
        Me.BkNm15.ShowFocusRect = False
        Me.BkNm15.ShowOutline = False
        Me.BkNm15.Size = New System.Drawing.Size(208, 16)
        Me.BkNm15.TabIndex = 314
        Me.BkNm15.Text = "Conta 15"
        Me.BkNm15.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkBal14
        '
        Me.BkBal14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal14.Location = New System.Drawing.Point(320, 248)
        Me.BkBal14.Name = "BkBal14"
        Me.BkBal14.Size = New System.Drawing.Size(104, 16)
        Me.BkBal14.TabIndex = 313
        Me.BkBal14.Text = "0.00"
        Me.BkBal14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkNm14
        '
        Appearance27.TextHAlignAsString = "Left"
        Me.BkNm14.Appearance = Appearance27
        Me.BkNm14.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm14.Location = New System.Drawing.Point(96, 248)
        Me.BkNm14.Name = "BkNm14"
        Me.BkNm14.ShowFocusRect = False
        Me.BkNm14.ShowOutline = False
        Me.BkNm14.Size = New System.Drawing.Size(208, 16)
        Me.BkNm14.TabIndex = 312
        Me.BkNm14.Text = "Conta 14"
        Me.BkNm14.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkBal13
        '
        Me.BkBal13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal13.Location = New System.Drawing.Point(320, 232)
        Me.BkBal13.Name = "BkBal13"
        Me.BkBal13.Size = New System.Drawing.Size(104, 16)
        Me.BkBal13.TabIndex = 311
        Me.BkBal13.Text = "0.00"
        Me.BkBal13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkNm13
        '
        Appearance28.TextHAlignAsString = "Left"
        Me.BkNm13.Appearance = Appearance28
        Me.BkNm13.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm13.Location = New System.Drawing.Point(96, 232)
        Me.BkNm13.Name = "BkNm13"
        Me.BkNm13.ShowFocusRect = False
        Me.BkNm13.ShowOutline = False
        Me.BkNm13.Size = New System.Drawing.Size(208, 16)
        Me.BkNm13.TabIndex = 310
        Me.BkNm13.Text = "Conta 13"
        Me.BkNm13.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkBal12
        '
        Me.BkBal12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal12.Location = New System.Drawing.Point(320, 216)
        Me.BkBal12.Name = "BkBal12"
        Me.BkBal12.Size = New System.Drawing.Size(104, 16)
        Me.BkBal12.TabIndex = 309
        Me.BkBal12.Text = "0.00"
        Me.BkBal12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkNm12
        '
        Appearance29.TextHAlignAsString = "Left"
        Me.BkNm12.Appearance = Appearance29
        Me.BkNm12.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm12.Location = New System.Drawing.Point(96, 216)
        Me.BkNm12.Name = "BkNm12"
        Me.BkNm12.ShowFocusRect = False
        Me.BkNm12.ShowOutline = False
        Me.BkNm12.Size = New System.Drawing.Size(208, 16)
        Me.BkNm12.TabIndex = 308
        Me.BkNm12.Text = "Conta 12"
        Me.BkNm12.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkBal11
        '
        Me.BkBal11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal11.Location = New System.Drawing.Point(320, 200)
        Me.BkBal11.Name = "BkBal11"
        Me.BkBal11.Size = New System.Drawing.Size(104, 16)
        Me.BkBal11.TabIndex = 307
        Me.BkBal11.Text = "0.00"
        Me.BkBal11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkNm11
        '
        Appearance30.TextHAlignAsString = "Left"
        Me.BkNm11.Appearance = Appearance30
        Me.BkNm11.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm11.Location = New System.Drawing.Point(96, 200)
        Me.BkNm11.Name = "BkNm11"
        Me.BkNm11.ShowFocusRect = False
        Me.BkNm11.ShowOutline = False
        Me.BkNm11.Size = New System.Drawing.Size(208, 16)
        Me.BkNm11.TabIndex = 306
        Me.BkNm11.Text = "Conta 11"
        Me.BkNm11.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkBal10
        '
        Me.BkBal10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal10.Location = New System.Drawing.Point(320, 184)
        Me.BkBal10.Name = "BkBal10"
        Me.BkBal10.Size = New System.Drawing.Size(104, 16)
        Me.BkBal10.TabIndex = 305
        Me.BkBal10.Text = "0.00"
        Me.BkBal10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkNm10
        '
        Appearance31.TextHAlignAsString = "Left"
        Me.BkNm10.Appearance = Appearance31
        Me.BkNm10.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm10.Location = New System.Drawing.Point(96, 184)
        Me.BkNm10.Name = "BkNm10"
        Me.BkNm10.ShowFocusRect = False
        Me.BkNm10.ShowOutline = False
        Me.BkNm10.Size = New System.Drawing.Size(208, 16)
        Me.BkNm10.TabIndex = 304
        Me.BkNm10.Text = "Conta 10"
        Me.BkNm10.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'sCalendar
        '
        Me.sCalendar.DateButtons.Add(DateButton1)
        Me.sCalendar.Location = New System.Drawing.Point(576, 16)
        Me.sCalendar.Name = "sCalendar"
        Me.sCalendar.NonAutoSizeHeight = 24
        Me.sCalendar.Size = New System.Drawing.Size(96, 21)
        Me.sCalendar.TabIndex = 303
        Me.sCalendar.Value = New Date(2006, 5, 2, 0, 0, 0, 0)
        '
        'btnRecalcUltraButton1
        '
        Me.btnRecalcUltraButton1.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnRecalcUltraButton1.Location = New System.Drawing.Point(656, 472)
        Me.btnRecalcUltraButton1.Name = "btnRecalcUltraButton1"
        Me.btnRecalcUltraButton1.Size = New System.Drawing.Size(112, 24)
        Me.btnRecalcUltraButton1.TabIndex = 301
        Me.btnRecalcUltraButton1.Text = "Recalcula Saldos"
        '
        'sSum2
        '
        Me.sSum2.BackColor = System.Drawing.Color.LightCyan
        Me.sSum2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sSum2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sSum2.Location = New System.Drawing.Point(496, 504)
        Me.sSum2.Name = "sSum2"
        Me.sSum2.Size = New System.Drawing.Size(104, 24)
        Me.sSum2.TabIndex = 300
        Me.sSum2.Text = "0.00"
        Me.sSum2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sSum1
        '
        Me.sSum1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.sSum1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sSum1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sSum1.Location = New System.Drawing.Point(488, 336)
        Me.sSum1.Name = "sSum1"
        Me.sSum1.Size = New System.Drawing.Size(104, 24)
        Me.sSum1.TabIndex = 299
        Me.sSum1.Text = "0.00"
        Me.sSum1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(11, 15)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(80, 73)
        Me.PictureBox3.TabIndex = 298
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(11, 354)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(78, 76)
        Me.PictureBox2.TabIndex = 297
        Me.PictureBox2.TabStop = False
        '
        'btnAdd1
        '
        Me.btnAdd1.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnAdd1.Location = New System.Drawing.Point(656, 504)
        Me.btnAdd1.Name = "btnAdd1"
        Me.btnAdd1.Size = New System.Drawing.Size(112, 24)
        Me.btnAdd1.TabIndex = 296
        Me.btnAdd1.Text = "Nova Conta"
        '
        'CCBal9
        '
        Me.CCBal9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCBal9.Location = New System.Drawing.Point(328, 528)
        Me.CCBal9.Name = "CCBal9"
        Me.CCBal9.Size = New System.Drawing.Size(104, 16)
        Me.CCBal9.TabIndex = 37
        Me.CCBal9.Text = "0.00"
        Me.CCBal9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CCBal8
        '
        Me.CCBal8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCBal8.Location = New System.Drawing.Point(328, 512)
        Me.CCBal8.Name = "CCBal8"
        Me.CCBal8.Size = New System.Drawing.Size(104, 16)
        Me.CCBal8.TabIndex = 36
        Me.CCBal8.Text = "0.00"
        Me.CCBal8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CCBal7
        '
        Me.CCBal7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCBal7.Location = New System.Drawing.Point(328, 496)
        Me.CCBal7.Name = "CCBal7"
        Me.CCBal7.Size = New System.Drawing.Size(104, 16)
        Me.CCBal7.TabIndex = 35
        Me.CCBal7.Text = "0.00"
        Me.CCBal7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CCBal6
        '
        Me.CCBal6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCBal6.Location = New System.Drawing.Point(328, 480)
        Me.CCBal6.Name = "CCBal6"
        Me.CCBal6.Size = New System.Drawing.Size(104, 16)
        Me.CCBal6.TabIndex = 34
        Me.CCBal6.Text = "0.00"
        Me.CCBal6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CCBal5
        '
        Me.CCBal5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCBal5.Location = New System.Drawing.Point(328, 464)
        Me.CCBal5.Name = "CCBal5"
        Me.CCBal5.Size = New System.Drawing.Size(104, 16)
        Me.CCBal5.TabIndex = 33
        Me.CCBal5.Text = "0.00"
        Me.CCBal5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CCBal4
        '
        Me.CCBal4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCBal4.Location = New System.Drawing.Point(328, 448)
        Me.CCBal4.Name = "CCBal4"
        Me.CCBal4.Size = New System.Drawing.Size(104, 16)
        Me.CCBal4.TabIndex = 32
        Me.CCBal4.Text = "0.00"
        Me.CCBal4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CCBal3
        '
        Me.CCBal3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCBal3.Location = New System.Drawing.Point(328, 432)
        Me.CCBal3.Name = "CCBal3"
        Me.CCBal3.Size = New System.Drawing.Size(104, 16)
        Me.CCBal3.TabIndex = 31
        Me.CCBal3.Text = "0.00"
        Me.CCBal3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CCBal2
        '
        Me.CCBal2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCBal2.Location = New System.Drawing.Point(328, 416)
        Me.CCBal2.Name = "CCBal2"
        Me.CCBal2.Size = New System.Drawing.Size(104, 16)
        Me.CCBal2.TabIndex = 30
        Me.CCBal2.Text = "0.00"
        Me.CCBal2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CCBal1
        '
        Me.CCBal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCBal1.Location = New System.Drawing.Point(328, 400)
        Me.CCBal1.Name = "CCBal1"
        Me.CCBal1.Size = New System.Drawing.Size(104, 16)
        Me.CCBal1.TabIndex = 29
        Me.CCBal1.Text = "0.00"
        Me.CCBal1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BKBal9
        '
        Me.BKBal9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BKBal9.Location = New System.Drawing.Point(320, 168)
        Me.BKBal9.Name = "BKBal9"
        Me.BKBal9.Size = New System.Drawing.Size(104, 16)
        Me.BKBal9.TabIndex = 28
        Me.BKBal9.Text = "0.00"
        Me.BKBal9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BKBal8
        '
        Me.BKBal8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BKBal8.Location = New System.Drawing.Point(320, 152)
        Me.BKBal8.Name = "BKBal8"
        Me.BKBal8.Size = New System.Drawing.Size(104, 16)
        Me.BKBal8.TabIndex = 27
        Me.BKBal8.Text = "0.00"
        Me.BKBal8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkBal7
        '
        Me.BkBal7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal7.Location = New System.Drawing.Point(320, 136)
        Me.BkBal7.Name = "BkBal7"
        Me.BkBal7.Size = New System.Drawing.Size(104, 16)
        Me.BkBal7.TabIndex = 26
        Me.BkBal7.Text = "0.00"
        Me.BkBal7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkBal6
        '
        Me.BkBal6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal6.Location = New System.Drawing.Point(320, 120)
        Me.BkBal6.Name = "BkBal6"
        Me.BkBal6.Size = New System.Drawing.Size(104, 16)
        Me.BkBal6.TabIndex = 25
        Me.BkBal6.Text = "0.00"
        Me.BkBal6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkBal5
        '
        Me.BkBal5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal5.Location = New System.Drawing.Point(320, 104)
        Me.BkBal5.Name = "BkBal5"
        Me.BkBal5.Size = New System.Drawing.Size(104, 16)
        Me.BkBal5.TabIndex = 24
        Me.BkBal5.Text = "0.00"
        Me.BkBal5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkBal4
        '
        Me.BkBal4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal4.Location = New System.Drawing.Point(320, 88)
        Me.BkBal4.Name = "BkBal4"
        Me.BkBal4.Size = New System.Drawing.Size(104, 16)
        Me.BkBal4.TabIndex = 23
        Me.BkBal4.Text = "0.00"
        Me.BkBal4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BkBal3
        '
        Me.BkBal3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BkBal3.Location = New System.Drawing.Point(320, 72)
        Me.BkBal3.Name = "BkBal3"
        Me.BkBal3.Size = New System.Drawing.Size(104, 16)
        Me.BkBal3.TabIndex = 22
        Me.BkBal3.Text = "0.00"
        Me.BkBal3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BKBal2
        '
        Me.BKBal2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BKBal2.Location = New System.Drawing.Point(320, 56)
        Me.BKBal2.Name = "BKBal2"
        Me.BKBal2.Size = New System.Drawing.Size(104, 16)
        Me.BKBal2.TabIndex = 21
        Me.BKBal2.Text = "0.00"
        Me.BKBal2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BKBal1
        '
        Me.BKBal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BKBal1.Location = New System.Drawing.Point(320, 40)
        Me.BKBal1.Name = "BKBal1"
        Me.BKBal1.Size = New System.Drawing.Size(104, 16)
        Me.BKBal1.TabIndex = 20
        Me.BKBal1.Text = "0.00"
        Me.BKBal1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CCNm9
        '
        Appearance33.TextHAlignAsString = "Left"
        Me.CCNm9.Appearance = Appearance33
        Me.CCNm9.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.CCNm9.Location = New System.Drawing.Point(104, 528)
        Me.CCNm9.Name = "CCNm9"
        Me.CCNm9.ShowFocusRect = False
        Me.CCNm9.ShowOutline = False
        Me.CCNm9.Size = New System.Drawing.Size(208, 16)
        Me.CCNm9.TabIndex = 17
        Me.CCNm9.Text = "Cartão 9"
        Me.CCNm9.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'CCNm8
        '
        Appearance34.TextHAlignAsString = "Left"
        Me.CCNm8.Appearance = Appearance34
        Me.CCNm8.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.CCNm8.Location = New System.Drawing.Point(104, 512)
        Me.CCNm8.Name = "CCNm8"
        Me.CCNm8.ShowFocusRect = False
        Me.CCNm8.ShowOutline = False
        Me.CCNm8.Size = New System.Drawing.Size(208, 16)
        Me.CCNm8.TabIndex = 16
        Me.CCNm8.Text = "Cartão 8"
        Me.CCNm8.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'CCNm7
        '
        Appearance35.TextHAlignAsString = "Left"
        Me.CCNm7.Appearance = Appearance35
        Me.CCNm7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.CCNm7.Location = New System.Drawing.Point(104, 496)
        Me.CCNm7.Name = "CCNm7"
        Me.CCNm7.ShowFocusRect = False
        Me.CCNm7.ShowOutline = False
        Me.CCNm7.Size = New System.Drawing.Size(208, 16)
        Me.CCNm7.TabIndex = 15
        Me.CCNm7.Text = "Cartão 7"
        Me.CCNm7.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'CCNm6
        '
        Appearance36.TextHAlignAsString = "Left"
        Me.CCNm6.Appearance = Appearance36
        Me.CCNm6.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.CCNm6.Location = New System.Drawing.Point(104, 480)
        Me.CCNm6.Name = "CCNm6"
        Me.CCNm6.ShowFocusRect = False
        Me.CCNm6.ShowOutline = False
        Me.CCNm6.Size = New System.Drawing.Size(208, 16)
        Me.CCNm6.TabIndex = 14
        Me.CCNm6.Text = "Cartão 6"
        Me.CCNm6.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'CCNm5
        '
        Appearance37.TextHAlignAsString = "Left"
        Me.CCNm5.Appearance = Appearance37
        Me.CCNm5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.CCNm5.Location = New System.Drawing.Point(104, 464)
        Me.CCNm5.Name = "CCNm5"
        Me.CCNm5.ShowFocusRect = False
        Me.CCNm5.ShowOutline = False
        Me.CCNm5.Size = New System.Drawing.Size(208, 16)
        Me.CCNm5.TabIndex = 13
        Me.CCNm5.Text = "Cartão 5"
        Me.CCNm5.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'CCNm4
        '
        Appearance38.TextHAlignAsString = "Left"
        Me.CCNm4.Appearance = Appearance38
        Me.CCNm4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.CCNm4.Location = New System.Drawing.Point(104, 448)
        Me.CCNm4.Name = "CCNm4"
        Me.CCNm4.ShowFocusRect = False
        Me.CCNm4.ShowOutline = False
        Me.CCNm4.Size = New System.Drawing.Size(208, 16)
        Me.CCNm4.TabIndex = 12
        Me.CCNm4.Text = "Cartão 4"
        Me.CCNm4.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'CCNm3
        '
        Appearance39.TextHAlignAsString = "Left"
        Me.CCNm3.Appearance = Appearance39
        Me.CCNm3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.CCNm3.Location = New System.Drawing.Point(104, 432)
        Me.CCNm3.Name = "CCNm3"
        Me.CCNm3.ShowFocusRect = False
        Me.CCNm3.ShowOutline = False
        Me.CCNm3.Size = New System.Drawing.Size(208, 16)
        Me.CCNm3.TabIndex = 11
        Me.CCNm3.Text = "Cartão 3"
        Me.CCNm3.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'CCNm2
        '
        Appearance40.TextHAlignAsString = "Left"
        Me.CCNm2.Appearance = Appearance40
        Me.CCNm2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.CCNm2.Location = New System.Drawing.Point(104, 416)
        Me.CCNm2.Name = "CCNm2"
        Me.CCNm2.ShowFocusRect = False
        Me.CCNm2.ShowOutline = False
        Me.CCNm2.Size = New System.Drawing.Size(208, 16)
        Me.CCNm2.TabIndex = 10
        Me.CCNm2.Text = "Cartão 2"
        Me.CCNm2.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'CCNm1
        '
        Appearance41.TextHAlignAsString = "Left"
        Me.CCNm1.Appearance = Appearance41
        Me.CCNm1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.CCNm1.Location = New System.Drawing.Point(104, 400)
        Me.CCNm1.Name = "CCNm1"
        Me.CCNm1.ShowFocusRect = False
        Me.CCNm1.ShowOutline = False
        Me.CCNm1.Size = New System.Drawing.Size(208, 16)
        Me.CCNm1.TabIndex = 9
        Me.CCNm1.Text = "Cartão 1"
        Me.CCNm1.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkNm9
        '
        Appearance42.TextHAlignAsString = "Left"
        Me.BkNm9.Appearance = Appearance42
        Me.BkNm9.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm9.Location = New System.Drawing.Point(96, 168)
        Me.BkNm9.Name = "BkNm9"
        Me.BkNm9.ShowFocusRect = False
        Me.BkNm9.ShowOutline = False
        Me.BkNm9.Size = New System.Drawing.Size(208, 16)
        Me.BkNm9.TabIndex = 8
        Me.BkNm9.Text = "Conta 9"
        Me.BkNm9.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkNm8
        '
        Appearance43.TextHAlignAsString = "Left"
        Me.BkNm8.Appearance = Appearance43
        Me.BkNm8.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm8.Location = New System.Drawing.Point(96, 152)
        Me.BkNm8.Name = "BkNm8"
        Me.BkNm8.ShowFocusRect = False
        Me.BkNm8.ShowOutline = False
        Me.BkNm8.Size = New System.Drawing.Size(208, 16)
        Me.BkNm8.TabIndex = 7
        Me.BkNm8.Text = "Conta 8"
        Me.BkNm8.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkNm7
        '
        Appearance44.TextHAlignAsString = "Left"
        Me.BkNm7.Appearance = Appearance44
        Me.BkNm7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm7.Location = New System.Drawing.Point(96, 136)
        Me.BkNm7.Name = "BkNm7"
        Me.BkNm7.ShowFocusRect = False
        Me.BkNm7.ShowOutline = False
        Me.BkNm7.Size = New System.Drawing.Size(208, 16)
        Me.BkNm7.TabIndex = 6
        Me.BkNm7.Text = "Conta 7"
        Me.BkNm7.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkNm6
        '
        Appearance45.TextHAlignAsString = "Left"
        Me.BkNm6.Appearance = Appearance45
        Me.BkNm6.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm6.Location = New System.Drawing.Point(96, 120)
        Me.BkNm6.Name = "BkNm6"
        Me.BkNm6.ShowFocusRect = False
        Me.BkNm6.ShowOutline = False
        Me.BkNm6.Size = New System.Drawing.Size(208, 16)
        Me.BkNm6.TabIndex = 5
        Me.BkNm6.Text = "Conta 6"
        Me.BkNm6.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkNm5
        '
        Appearance46.TextHAlignAsString = "Left"
        Me.BkNm5.Appearance = Appearance46
        Me.BkNm5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm5.Location = New System.Drawing.Point(96, 104)
        Me.BkNm5.Name = "BkNm5"
        Me.BkNm5.ShowFocusRect = False
        Me.BkNm5.ShowOutline = False
        Me.BkNm5.Size = New System.Drawing.Size(208, 16)
        Me.BkNm5.TabIndex = 4
        Me.BkNm5.Text = "Conta 5"
        Me.BkNm5.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkNm4
        '
        Appearance47.TextHAlignAsString = "Left"
        Me.BkNm4.Appearance = Appearance47
        Me.BkNm4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm4.Location = New System.Drawing.Point(96, 88)
        Me.BkNm4.Name = "BkNm4"
        Me.BkNm4.ShowFocusRect = False
        Me.BkNm4.ShowOutline = False
        Me.BkNm4.Size = New System.Drawing.Size(208, 16)
        Me.BkNm4.TabIndex = 3
        Me.BkNm4.Text = "Conta 4"
        Me.BkNm4.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkNm3
        '
        Appearance48.TextHAlignAsString = "Left"
        Me.BkNm3.Appearance = Appearance48
        Me.BkNm3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm3.Location = New System.Drawing.Point(96, 72)
        Me.BkNm3.Name = "BkNm3"
        Me.BkNm3.ShowFocusRect = False
        Me.BkNm3.ShowOutline = False
        Me.BkNm3.Size = New System.Drawing.Size(208, 16)
        Me.BkNm3.TabIndex = 2
        Me.BkNm3.Text = "Conta 3"
        Me.BkNm3.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkNm2
        '
        Appearance49.TextHAlignAsString = "Left"
        Me.BkNm2.Appearance = Appearance49
        Me.BkNm2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm2.Location = New System.Drawing.Point(96, 56)
        Me.BkNm2.Name = "BkNm2"
        Me.BkNm2.ShowFocusRect = False
        Me.BkNm2.ShowOutline = False
        Me.BkNm2.Size = New System.Drawing.Size(208, 16)
        Me.BkNm2.TabIndex = 1
        Me.BkNm2.Text = "Conta 2"
        Me.BkNm2.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'BkNm1
        '
        Appearance72.TextHAlignAsString = "Left"
        Me.BkNm1.Appearance = Appearance72
        Me.BkNm1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.BkNm1.Location = New System.Drawing.Point(96, 40)
        Me.BkNm1.Name = "BkNm1"
        Me.BkNm1.ShowFocusRect = False
        Me.BkNm1.ShowOutline = False
        Me.BkNm1.Size = New System.Drawing.Size(208, 16)
        Me.BkNm1.TabIndex = 0
        Me.BkNm1.Text = "Conta 1"
        Me.BkNm1.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(104, 376)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Cartões de Crédito"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(96, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 24)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Contas Correntes"
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.Panel2)
        Me.C1Sizer1.Controls.Add(Me.eBar)
        Me.C1Sizer1.Controls.Add(Me.VScroll1)
        Me.C1Sizer1.Controls.Add(Me.Grid1)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "98.72:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.4256999282125:False:Fal" & _
            "se;"
        Me.C1Sizer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 89)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1393, 625)
        Me.C1Sizer1.TabIndex = 182
        Me.C1Sizer1.TabStop = False
        '
        'PCFS80_Lista_Transacções
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1393, 742)
        Me.Controls.Add(Me.C1Sizer1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._PCFL80_Lista_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFL80_Lista_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFL80_Lista_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.StatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFS80_Lista_Transacções"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestão de Bancos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu0S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sPayee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCheque1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sValor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.sDateFind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sChequeFind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
