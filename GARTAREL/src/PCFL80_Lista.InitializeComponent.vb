Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinToolbars
Imports Microsoft.Office.Interop
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Public Class PCFL80_Lista
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
	
    'PCFL80 - Lista de Encomendas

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
        Dim NodeBackgroundStyle6 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle7 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle8 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle9 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle10 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle11 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle12 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle13 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle14 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle15 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle16 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle17 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle18 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFL80_Lista))
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu0L")
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miPedidos")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miVerifyOrders")
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim PopupMenuTool13 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miPend")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miAll")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miLate")
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miComp")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWaitProc")
        Dim PopupMenuTool14 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miPend")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncPend")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsPend")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsPend")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncPend")
        Dim PopupMenuTool15 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miAll")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncAll")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsAll")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsAll")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncAll")
        Dim PopupMenuTool16 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miLate")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncLate")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsLate")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsLate")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncLate")
        Dim PopupMenuTool17 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miComp")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncComp")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsComp")
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsComp")
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncComp")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWaitProc")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEnvArm")
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncVend")
        Dim ButtonTool1a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool36 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool42 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool13a As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim PopupMenuTool16a As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool17a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim ButtonTool18a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim StateButtonTool1 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool20a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool21a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool22a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool23a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim ButtonTool24a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMotivos")
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCapacidades")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBarras")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseMemos")
        Dim PopupMenuTool18 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("midataDict")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool32a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool35a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool36a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool19 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim ButtonTool43a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool44a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool45a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool46a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool30a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool29a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool28a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool27a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool26a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool47a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilTeste2")
        Dim PopupMenuTool20 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim ButtonTool48a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool49a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool50a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool51a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool31a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool34a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool33a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool32b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool25a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilBonus")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miVendas1")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miVendas2")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool32d As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool33c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim ButtonTool34c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim StateButtonTool1a As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool38a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool39a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool40a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilMelhores")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool41a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilFam")
        Dim ButtonTool42a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtlProj")
        Dim ButtonTool43b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedBob")
        Dim ButtonTool44b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedPeças")
        Dim ButtonTool45b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedOther")
        Dim PopupMenuTool21 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miPedidos")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool36b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedOther")
        Dim ButtonTool37a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedBob")
        Dim ButtonTool38b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedPeças")
        Dim ButtonTool39b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool40b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool41b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGrelha")
        Dim ButtonTool42b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim PopupMenuTool43 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool43c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool44c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool45c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool46c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool47c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilMessage")
        Dim ButtonTool48c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMotivos")
        Dim ButtonTool49c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool50c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCapacidades")
        Dim ButtonTool51b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool42c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool43d As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("midataDict")
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool19a As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Dim ButtonTool56b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miVerifyOrders")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBarras")
        Dim UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool57b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim ButtonTool58b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim ButtonTool59b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim ButtonTool60b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Bobines")
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pedidos")
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Assinatura")
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim ButtonTool24b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool25b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool26b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool27b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool28b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool29b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool30b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool31b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool32c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool33b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool34b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool35b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool36c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool37b As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pedidos")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool38c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool39c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool40c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool41c As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Bobines")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool42d As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool43e As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Assinatura")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.eBar = New PureComponents.Navigator.Navigator()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.XP = New System.Windows.Forms.MenuItem()
        Me.Messager = New System.Windows.Forms.MenuItem()
        Me.Outlook = New System.Windows.Forms.MenuItem()
        Me.Group1 = New PureComponents.Navigator.Group()
        Me.Group2 = New PureComponents.Navigator.Group()
        Me.Node9 = New PureComponents.Navigator.Node()
        Me.Node10 = New PureComponents.Navigator.Node()
        Me.Node11 = New PureComponents.Navigator.Node()
        Me.Group3 = New PureComponents.Navigator.Group()
        Me.Group4 = New PureComponents.Navigator.Group()
        Me.Group5 = New PureComponents.Navigator.Group()
        Me.Group6 = New PureComponents.Navigator.Group()
        Me.Group7 = New PureComponents.Navigator.Group()
        Me.Group8 = New PureComponents.Navigator.Group()
        Me.Group9 = New PureComponents.Navigator.Group()
        Me.Group99 = New PureComponents.Navigator.Group()
        Me.Teste1 = New PureComponents.Navigator.Node()
        Me.Teste2 = New PureComponents.Navigator.Node()
        Me.Teste3 = New PureComponents.Navigator.Node()
        Me.Teste4 = New PureComponents.Navigator.Node()
        Me.Teste5 = New PureComponents.Navigator.Node()
        Me.Teste6 = New PureComponents.Navigator.Node()
        Me.Teste7 = New PureComponents.Navigator.Node()
        Me.Teste8 = New PureComponents.Navigator.Node()
        Me.Teste9 = New PureComponents.Navigator.Node()
        Me.TesteX = New PureComponents.Navigator.Node()
        Me.TesteY = New PureComponents.Navigator.Node()
        Me.TesteA = New PureComponents.Navigator.Node()
        Me.TesteB = New PureComponents.Navigator.Node()
        Me.Node2 = New PureComponents.Navigator.Node()
        Me.Node1 = New PureComponents.Navigator.Node()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ContextL80X = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mxAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxAddStd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxAddOrc = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxViewHdr = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxViewDet = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrintEnc = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrintPos = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxPrintLabels = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrintLista = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxChangeCli = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxNotes = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPendOrders = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxTotEnc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxFind = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxFindNum = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxFindCli = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxFindData = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxSeq = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxSeqNum = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxSeqCli = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxSeqData = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxArquivo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxContaCorr = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxPedidos = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPedBob = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPec = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxProds = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxVerificaPed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextL80 = New System.Windows.Forms.ContextMenu()
        Me.miAdd = New System.Windows.Forms.MenuItem()
        Me.miAddStd = New System.Windows.Forms.MenuItem()
        Me.MenuItem15 = New System.Windows.Forms.MenuItem()
        Me.miAdddeOrc = New System.Windows.Forms.MenuItem()
        Me.miView = New System.Windows.Forms.MenuItem()
        Me.miHeader = New System.Windows.Forms.MenuItem()
        Me.miDetails = New System.Windows.Forms.MenuItem()
        Me.miPrint = New System.Windows.Forms.MenuItem()
        Me.miPrintEnc = New System.Windows.Forms.MenuItem()
        Me.miPrintPos = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.miPrintLabels = New System.Windows.Forms.MenuItem()
        Me.miPrintLista = New System.Windows.Forms.MenuItem()
        Me.MenuItem79 = New System.Windows.Forms.MenuItem()
        Me.miDelete = New System.Windows.Forms.MenuItem()
        Me.MenuItem80 = New System.Windows.Forms.MenuItem()
        Me.miAltCli = New System.Windows.Forms.MenuItem()
        Me.miNotes = New System.Windows.Forms.MenuItem()
        Me.miPendentes = New System.Windows.Forms.MenuItem()
        Me.miTot = New System.Windows.Forms.MenuItem()
        Me.MenuItem81 = New System.Windows.Forms.MenuItem()
        Me.miFind = New System.Windows.Forms.MenuItem()
        Me.miFindEnc = New System.Windows.Forms.MenuItem()
        Me.miFindCli = New System.Windows.Forms.MenuItem()
        Me.miFindDate = New System.Windows.Forms.MenuItem()
        Me.miSeq = New System.Windows.Forms.MenuItem()
        Me.miSeqNum = New System.Windows.Forms.MenuItem()
        Me.miSeqCli = New System.Windows.Forms.MenuItem()
        Me.miSeqDate = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.miArquivo = New System.Windows.Forms.MenuItem()
        Me.miContaCorr = New System.Windows.Forms.MenuItem()
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.MainMenu0L = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UltraToolbarsDockArea3 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.UltraToolbarsDockArea2 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.UltraToolbarsDockArea1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SubMenu1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.SubMenu2 = New System.Windows.Forms.ContextMenu()
        Me.miFindEnc2 = New System.Windows.Forms.MenuItem()
        Me.miFindCli2 = New System.Windows.Forms.MenuItem()
        Me.miFindDate2 = New System.Windows.Forms.MenuItem()
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextL80X.SuspendLayout()
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu0L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.ContextMenu = Me.ContextMenu1
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9, Me.Group99})
        Me.eBar.Location = New System.Drawing.Point(0, 0)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 632)
        NavigatorStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(72, Byte), Integer))
        GroupStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(185, Byte), Integer))
        GroupStyle1.BackFadeColor = System.Drawing.Color.White
        GroupStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        GroupStyle1.HoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(118, Byte), Integer))
        GroupStyle1.IconBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(118, Byte), Integer))
        GroupStyle1.IconHoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(118, Byte), Integer))
        GroupStyle1.IconSelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle1.Parent = Nothing
        GroupStyle1.SelectedBackColor = System.Drawing.Color.Honeydew
        GroupStyle1.SelectedBackFadeColor = System.Drawing.Color.White
        TreeStyle1.AutoCollapse = True
        TreeStyle1.BackColor = System.Drawing.Color.Honeydew
        TreeStyle1.HighlightSelectedPath = True
        TreeStyle1.LineColor = System.Drawing.Color.DarkGray
        TreeStyle1.LineStyle = CType(1, PureComponents.Navigator.LineStyle)
        NodeStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(159, Byte), Integer))
        NodeStyle1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(113, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(98, Byte), Integer))
        TreeStyle1.NodeStyle = NodeStyle1
        TreeStyle1.Parent = Nothing
        TreeStyle1.ShowPlusMinus = False
        GroupStyle1.TreeStyle = TreeStyle1
        NavigatorStyle1.DefaultGroupStyle = GroupStyle1
        NavigatorStyle1.GroupSize = CType(34, PureComponents.Navigator.GroupSize)
        NavigatorStyle1.Parent = Me.eBar
        Me.eBar.Style = NavigatorStyle1
        Me.eBar.TabIndex = 0
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.XP, Me.Messager, Me.Outlook})
        '
        'XP
        '
        Me.XP.Index = 0
        Me.XP.Text = "Windows XP"
        '
        'Messager
        '
        Me.Messager.Index = 1
        Me.Messager.Text = "Messanger"
        '
        'Outlook
        '
        Me.Outlook.Index = 2
        Me.Outlook.Text = "Outlook"
        '
        'Group1
        '
        Me.Group1.Navigator = Me.eBar
        Me.Group1.Text = "Faturação"
        '
        'Group2
        '
        Me.Group2.Navigator = Me.eBar
        Me.Group2.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Node9, Me.Node10, Me.Node11})
        Me.Group2.Text = "Encomendas"
        '
        'Node9
        '
        Me.Node9._Navigator = Me.eBar
        Me.Node9._Order = 0
        Me.Node9.BackgroundStyle = NodeBackgroundStyle1
        Me.Node9.Group = Me.Group2
        Me.Node9.Navigator = Me.eBar
        Me.Node9.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.Node9.Parent = Nothing
        Me.Node9.Text = "Todas"
        '
        'Node10
        '
        Me.Node10._Navigator = Me.eBar
        Me.Node10._Order = 1
        Me.Node10.BackgroundStyle = NodeBackgroundStyle2
        Me.Node10.Group = Me.Group2
        Me.Node10.Navigator = Me.eBar
        Me.Node10.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.Node10.Parent = Nothing
        Me.Node10.Text = "Pendentes"
        '
        'Node11
        '
        Me.Node11._Navigator = Me.eBar
        Me.Node11._Order = 2
        Me.Node11.BackgroundStyle = NodeBackgroundStyle3
        Me.Node11.Group = Me.Group2
        Me.Node11.Navigator = Me.eBar
        Me.Node11.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.Node11.Parent = Nothing
        Me.Node11.Text = "Fechadas"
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
        'Group99
        '
        Me.Group99.Navigator = Me.eBar
        Me.Group99.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Teste1, Me.Teste2, Me.Teste3, Me.Teste4, Me.Teste5, Me.Teste6, Me.Teste7, Me.Teste8, Me.Teste9, Me.TesteX, Me.TesteY, Me.TesteA, Me.TesteB, Me.Node2, Me.Node1})
        Me.Group99.Text = "Testes"
        '
        'Teste1
        '
        Me.Teste1._Navigator = Me.eBar
        Me.Teste1._Order = 0
        Me.Teste1.BackgroundStyle = NodeBackgroundStyle4
        Me.Teste1.Group = Me.Group99
        Me.Teste1.Navigator = Me.eBar
        Me.Teste1.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.Teste1.Parent = Nothing
        Me.Teste1.Text = "Teste 1 Gera Código"
        '
        'Teste2
        '
        Me.Teste2._Navigator = Me.eBar
        Me.Teste2._Order = 1
        Me.Teste2.BackgroundStyle = NodeBackgroundStyle5
        Me.Teste2.Group = Me.Group99
        Me.Teste2.Navigator = Me.eBar
        Me.Teste2.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.Teste2.Parent = Nothing
        Me.Teste2.Text = "Teste 2 Bitmaps"
        '
        'Teste3
        '
        Me.Teste3._Navigator = Me.eBar
        Me.Teste3._Order = 2
        Me.Teste3.BackgroundStyle = NodeBackgroundStyle6
        Me.Teste3.ContextMenuSource = CType(1, PureComponents.Navigator.ContextMenuSource)
        Me.Teste3.Group = Me.Group99
        Me.Teste3.Navigator = Me.eBar
        Me.Teste3.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.Teste3.Parent = Nothing
        Me.Teste3.Text = "Teste 3 Grids"
        '
        'Teste4
        '
        Me.Teste4._Navigator = Me.eBar
        Me.Teste4._Order = 3
        Me.Teste4.BackgroundStyle = NodeBackgroundStyle7
        Me.Teste4.Group = Me.Group99
        Me.Teste4.Navigator = Me.eBar
        Me.Teste4.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.Teste4.Parent = Nothing
        Me.Teste4.Text = "Teste 4 Print VB Refs"
        '
        'Teste5
        '
        Me.Teste5._Navigator = Me.eBar
        Me.Teste5._Order = 4
        Me.Teste5.BackgroundStyle = NodeBackgroundStyle8
        Me.Teste5.Group = Me.Group99
        Me.Teste5.Navigator = Me.eBar
        Me.Teste5.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.Teste5.Parent = Nothing
        Me.Teste5.Text = "Teste 5 Word"
        '
        'Teste6
        '
        Me.Teste6._Navigator = Me.eBar
        Me.Teste6._Order = 5
        Me.Teste6.BackgroundStyle = NodeBackgroundStyle9
        Me.Teste6.Group = Me.Group99
        Me.Teste6.Navigator = Me.eBar
        Me.Teste6.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.Teste6.Parent = Nothing
        Me.Teste6.Text = "Teste 6 Velocidade"
        '
        'Teste7
        '
        Me.Teste7._Navigator = Me.eBar
        Me.Teste7._Order = 6
        Me.Teste7.BackgroundStyle = NodeBackgroundStyle10
        Me.Teste7.Group = Me.Group99
        Me.Teste7.Navigator = Me.eBar
        Me.Teste7.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.Teste7.Parent = Nothing
        Me.Teste7.Text = "Teste 7 Open SSL"
        '
        'Teste8
        '
        Me.Teste8._Navigator = Me.eBar
        Me.Teste8._Order = 7
        Me.Teste8.BackgroundStyle = NodeBackgroundStyle11
        Me.Teste8.Group = Me.Group99
        Me.Teste8.Navigator = Me.eBar
        Me.Teste8.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.Teste8.Parent = Nothing
        Me.Teste8.Text = "Teste 8 AS400"
        '
        'Teste9
        '
        Me.Teste9._Navigator = Me.eBar
        Me.Teste9._Order = 8
        Me.Teste9.BackgroundStyle = NodeBackgroundStyle12
        Me.Teste9.Group = Me.Group99
        Me.Teste9.Navigator = Me.eBar
        Me.Teste9.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.Teste9.Parent = Nothing
        Me.Teste9.Text = "Teste 9 xHarbour"
        '
        'TesteX
        '
        Me.TesteX._Navigator = Me.eBar
        Me.TesteX._Order = 9
        Me.TesteX.BackgroundStyle = NodeBackgroundStyle13
        Me.TesteX.Group = Me.Group99
        Me.TesteX.Navigator = Me.eBar
        Me.TesteX.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.TesteX.Parent = Nothing
        Me.TesteX.Text = "Teste X Cria MDB"
        '
        'TesteY
        '
        Me.TesteY._Navigator = Me.eBar
        Me.TesteY._Order = 10
        Me.TesteY.BackgroundStyle = NodeBackgroundStyle14
        Me.TesteY.Group = Me.Group99
        Me.TesteY.Navigator = Me.eBar
        Me.TesteY.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.TesteY.Parent = Nothing
        Me.TesteY.Text = "Teste Y Cria Tabela"
        '
        'TesteA
        '
        Me.TesteA._Navigator = Me.eBar
        Me.TesteA._Order = 11
        Me.TesteA.BackgroundStyle = NodeBackgroundStyle15
        Me.TesteA.Group = Me.Group99
        Me.TesteA.Navigator = Me.eBar
        Me.TesteA.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.TesteA.Parent = Nothing
        Me.TesteA.Text = "Teste A Cria Database"
        '
        'TesteB
        '
        Me.TesteB._Navigator = Me.eBar
        Me.TesteB._Order = 12
        Me.TesteB.BackgroundStyle = NodeBackgroundStyle16
        Me.TesteB.Group = Me.Group99
        Me.TesteB.Navigator = Me.eBar
        Me.TesteB.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.TesteB.Parent = Nothing
        Me.TesteB.Text = "Teste B Lawson Access"
        '
        'Node2
        '
        Me.Node2._Navigator = Me.eBar
        Me.Node2._Order = 13
        Me.Node2.BackgroundStyle = NodeBackgroundStyle17
        Me.Node2.Group = Me.Group99
        Me.Node2.Navigator = Me.eBar
        Me.Node2.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.Node2.Parent = Nothing
        Me.Node2.Text = "Teste C POS"
        '
        'Node1
        '
        Me.Node1._Navigator = Me.eBar
        Me.Node1._Order = 14
        Me.Node1.BackgroundStyle = NodeBackgroundStyle18
        Me.Node1.Group = Me.Group99
        Me.Node1.Navigator = Me.eBar
        Me.Node1.NodeStyleSource = CType(0, PureComponents.Navigator.NodeStyleSource)
        Me.Node1.Parent = Nothing
        Me.Node1.Text = "Teste D Memos"
        '
        'Grid1
        '
        Me.Grid1.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.Grid1.AllowEditing = False
        Me.Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.Grid1.BackColor = System.Drawing.Color.Honeydew
        Me.Grid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ContextMenuStrip = Me.ContextL80X
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.FocusRect = CType(4, C1.Win.C1FlexGrid.FocusRectEnum)
        Me.Grid1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Grid1.KeyActionEnter = CType(0, C1.Win.C1FlexGrid.KeyActionEnum)
        Me.Grid1.Location = New System.Drawing.Point(188, 0)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 30
        Me.Grid1.Rows.DefaultSize = 20
        Me.Grid1.Rows.MaxSize = 25
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid1.SelectionMode = CType(3, C1.Win.C1FlexGrid.SelectionModeEnum)
        Me.Grid1.Size = New System.Drawing.Size(1138, 632)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 1
        Me.Grid1.VisualStyle = CType(5, C1.Win.C1FlexGrid.VisualStyle)
        '
        'ContextL80X
        '
        Me.ContextL80X.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextL80X.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxAdd, Me.mxView, Me.mxPrint, Me.ToolStripSeparator1, Me.mxChangeCli, Me.mxDelete, Me.ToolStripSeparator2, Me.mxNotes, Me.mxPendOrders, Me.mxTotEnc, Me.ToolStripSeparator4, Me.mxFind, Me.mxSeq, Me.ToolStripSeparator3, Me.mxArquivo, Me.mxContaCorr, Me.ToolStripSeparator7, Me.mxPedidos, Me.mxVerificaPed})
        Me.ContextL80X.Name = "ContextMenuStrip1"
        Me.ContextL80X.Size = New System.Drawing.Size(228, 566)
        '
        'mxAdd
        '
        Me.mxAdd.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxAddStd, Me.mxAddOrc})
        Me.mxAdd.Image = CType(resources.GetObject("mxAdd.Image"), System.Drawing.Image)
        Me.mxAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxAdd.Name = "mxAdd"
        Me.mxAdd.Size = New System.Drawing.Size(227, 38)
        Me.mxAdd.Text = "Adiciona Encomenda"
        '
        'mxAddStd
        '
        Me.mxAddStd.Name = "mxAddStd"
        Me.mxAddStd.Size = New System.Drawing.Size(301, 22)
        Me.mxAddStd.Text = "Encomenda para um Cliente já existente"
        '
        'mxAddOrc
        '
        Me.mxAddOrc.Name = "mxAddOrc"
        Me.mxAddOrc.Size = New System.Drawing.Size(301, 22)
        Me.mxAddOrc.Text = "Cria Encomenda a partir de um Orçamento"
        '
        'mxView
        '
        Me.mxView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxViewHdr, Me.mxViewDet})
        Me.mxView.Image = CType(resources.GetObject("mxView.Image"), System.Drawing.Image)
        Me.mxView.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxView.Name = "mxView"
        Me.mxView.Size = New System.Drawing.Size(227, 38)
        Me.mxView.Text = "Visualiza"
        '
        'mxViewHdr
        '
        Me.mxViewHdr.Name = "mxViewHdr"
        Me.mxViewHdr.Size = New System.Drawing.Size(130, 22)
        Me.mxViewHdr.Text = "Cabeçalho"
        '
        'mxViewDet
        '
        Me.mxViewDet.Name = "mxViewDet"
        Me.mxViewDet.Size = New System.Drawing.Size(130, 22)
        Me.mxViewDet.Text = "Detalhes"
        '
        'mxPrint
        '
        Me.mxPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxPrintEnc, Me.mxPrintPos, Me.ToolStripSeparator5, Me.mxPrintLabels, Me.mxPrintLista})
        Me.mxPrint.Image = CType(resources.GetObject("mxPrint.Image"), System.Drawing.Image)
        Me.mxPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxPrint.Name = "mxPrint"
        Me.mxPrint.Size = New System.Drawing.Size(227, 38)
        Me.mxPrint.Text = "Imprime"
        '
        'mxPrintEnc
        '
        Me.mxPrintEnc.Enabled = False
        Me.mxPrintEnc.Name = "mxPrintEnc"
        Me.mxPrintEnc.Size = New System.Drawing.Size(226, 22)
        Me.mxPrintEnc.Text = "Nota de Encomenda"
        '
        'mxPrintPos
        '
        Me.mxPrintPos.Name = "mxPrintPos"
        Me.mxPrintPos.Size = New System.Drawing.Size(226, 22)
        Me.mxPrintPos.Text = "Posição da Encomenda"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(223, 6)
        '
        'mxPrintLabels
        '
        Me.mxPrintLabels.Name = "mxPrintLabels"
        Me.mxPrintLabels.Size = New System.Drawing.Size(226, 22)
        Me.mxPrintLabels.Text = "Etiquetas de Código de Barra"
        '
        'mxPrintLista
        '
        Me.mxPrintLista.Name = "mxPrintLista"
        Me.mxPrintLista.Size = New System.Drawing.Size(226, 22)
        Me.mxPrintLista.Text = "Lista de Códigos de Barra"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(224, 6)
        '
        'mxChangeCli
        '
        Me.mxChangeCli.Image = CType(resources.GetObject("mxChangeCli.Image"), System.Drawing.Image)
        Me.mxChangeCli.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxChangeCli.Name = "mxChangeCli"
        Me.mxChangeCli.Size = New System.Drawing.Size(227, 38)
        Me.mxChangeCli.Text = "Altera o Cliente"
        '
        'mxDelete
        '
        Me.mxDelete.Image = CType(resources.GetObject("mxDelete.Image"), System.Drawing.Image)
        Me.mxDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxDelete.Name = "mxDelete"
        Me.mxDelete.Size = New System.Drawing.Size(227, 38)
        Me.mxDelete.Text = "Elimina"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(224, 6)
        '
        'mxNotes
        '
        Me.mxNotes.Image = CType(resources.GetObject("mxNotes.Image"), System.Drawing.Image)
        Me.mxNotes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxNotes.Name = "mxNotes"
        Me.mxNotes.Size = New System.Drawing.Size(227, 38)
        Me.mxNotes.Text = "Notas Diversas"
        '
        'mxPendOrders
        '
        Me.mxPendOrders.Image = CType(resources.GetObject("mxPendOrders.Image"), System.Drawing.Image)
        Me.mxPendOrders.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxPendOrders.Name = "mxPendOrders"
        Me.mxPendOrders.Size = New System.Drawing.Size(227, 38)
        Me.mxPendOrders.Text = "Encomendas Pendentes"
        '
        'mxTotEnc
        '
        Me.mxTotEnc.Image = CType(resources.GetObject("mxTotEnc.Image"), System.Drawing.Image)
        Me.mxTotEnc.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxTotEnc.Name = "mxTotEnc"
        Me.mxTotEnc.Size = New System.Drawing.Size(227, 38)
        Me.mxTotEnc.Text = "Total de Encomendas"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(224, 6)
        '
        'mxFind
        '
        Me.mxFind.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxFindNum, Me.mxFindCli, Me.mxFindData})
        Me.mxFind.Image = CType(resources.GetObject("mxFind.Image"), System.Drawing.Image)
        Me.mxFind.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxFind.Name = "mxFind"
        Me.mxFind.Size = New System.Drawing.Size(227, 38)
        Me.mxFind.Text = "Pesquisa"
        '
        'mxFindNum
        '
        Me.mxFindNum.Name = "mxFindNum"
        Me.mxFindNum.Size = New System.Drawing.Size(137, 22)
        Me.mxFindNum.Text = "Encomenda"
        '
        'mxFindCli
        '
        Me.mxFindCli.Name = "mxFindCli"
        Me.mxFindCli.Size = New System.Drawing.Size(137, 22)
        Me.mxFindCli.Text = "Cliente"
        '
        'mxFindData
        '
        Me.mxFindData.Name = "mxFindData"
        Me.mxFindData.Size = New System.Drawing.Size(137, 22)
        Me.mxFindData.Text = "Data"
        '
        'mxSeq
        '
        Me.mxSeq.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxSeqNum, Me.mxSeqCli, Me.mxSeqData})
        Me.mxSeq.Image = CType(resources.GetObject("mxSeq.Image"), System.Drawing.Image)
        Me.mxSeq.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxSeq.Name = "mxSeq"
        Me.mxSeq.Size = New System.Drawing.Size(227, 38)
        Me.mxSeq.Text = "Sequência de Visualização"
        '
        'mxSeqNum
        '
        Me.mxSeqNum.Name = "mxSeqNum"
        Me.mxSeqNum.Size = New System.Drawing.Size(137, 22)
        Me.mxSeqNum.Text = "Encomenda"
        '
        'mxSeqCli
        '
        Me.mxSeqCli.Name = "mxSeqCli"
        Me.mxSeqCli.Size = New System.Drawing.Size(137, 22)
        Me.mxSeqCli.Text = "Cliente"
        '
        'mxSeqData
        '
        Me.mxSeqData.Name = "mxSeqData"
        Me.mxSeqData.Size = New System.Drawing.Size(137, 22)
        Me.mxSeqData.Text = "Data"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(224, 6)
        '
        'mxArquivo
        '
        Me.mxArquivo.Image = CType(resources.GetObject("mxArquivo.Image"), System.Drawing.Image)
        Me.mxArquivo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxArquivo.Name = "mxArquivo"
        Me.mxArquivo.Size = New System.Drawing.Size(227, 38)
        Me.mxArquivo.Text = "Arquivo Electrónico"
        '
        'mxContaCorr
        '
        Me.mxContaCorr.Image = CType(resources.GetObject("mxContaCorr.Image"), System.Drawing.Image)
        Me.mxContaCorr.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxContaCorr.Name = "mxContaCorr"
        Me.mxContaCorr.Size = New System.Drawing.Size(227, 38)
        Me.mxContaCorr.Text = "Conta Corrente"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(224, 6)
        '
        'mxPedidos
        '
        Me.mxPedidos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxPedBob, Me.mxPec, Me.ToolStripSeparator6, Me.mxProds})
        Me.mxPedidos.Image = CType(resources.GetObject("mxPedidos.Image"), System.Drawing.Image)
        Me.mxPedidos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxPedidos.Name = "mxPedidos"
        Me.mxPedidos.Size = New System.Drawing.Size(227, 38)
        Me.mxPedidos.Text = "Gestão de Pedidos"
        '
        'mxPedBob
        '
        Me.mxPedBob.Name = "mxPedBob"
        Me.mxPedBob.Size = New System.Drawing.Size(206, 22)
        Me.mxPedBob.Text = "Bobines"
        '
        'mxPec
        '
        Me.mxPec.Name = "mxPec"
        Me.mxPec.Size = New System.Drawing.Size(206, 22)
        Me.mxPec.Text = "Peças"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(203, 6)
        '
        'mxProds
        '
        Me.mxProds.Name = "mxProds"
        Me.mxProds.Size = New System.Drawing.Size(206, 22)
        Me.mxProds.Text = "Produtos Indiferenciados"
        '
        'mxVerificaPed
        '
        Me.mxVerificaPed.Image = CType(resources.GetObject("mxVerificaPed.Image"), System.Drawing.Image)
        Me.mxVerificaPed.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxVerificaPed.Name = "mxVerificaPed"
        Me.mxVerificaPed.Size = New System.Drawing.Size(227, 38)
        Me.mxVerificaPed.Text = "Verifica Pedidos"
        '
        'ContextL80
        '
        Me.ContextL80.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miAdd, Me.miView, Me.miPrint, Me.MenuItem79, Me.miDelete, Me.MenuItem80, Me.miAltCli, Me.miNotes, Me.miPendentes, Me.miTot, Me.MenuItem81, Me.miFind, Me.miSeq, Me.MenuItem3, Me.miArquivo, Me.miContaCorr})
        '
        'miAdd
        '
        Me.miAdd.Index = 0
        Me.miAdd.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miAddStd, Me.MenuItem15, Me.miAdddeOrc})
        Me.miAdd.Text = "&Adiciona uma Nova Encomenda"
        '
        'miAddStd
        '
        Me.miAddStd.Index = 0
        Me.miAddStd.Text = "Encomenda para um Cliente já existênte"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 1
        Me.MenuItem15.Text = "-"
        '
        'miAdddeOrc
        '
        Me.miAdddeOrc.Index = 2
        Me.miAdddeOrc.Text = "Cria Encomenda a partir de um Orçamento"
        '
        'miView
        '
        Me.miView.Index = 1
        Me.miView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miHeader, Me.miDetails})
        Me.miView.Text = "&Visualiza Encomenda"
        '
        'miHeader
        '
        Me.miHeader.Index = 0
        Me.miHeader.Text = "&Cabeçalho"
        '
        'miDetails
        '
        Me.miDetails.Index = 1
        Me.miDetails.Text = "&Detalhes"
        '
        'miPrint
        '
        Me.miPrint.Index = 2
        Me.miPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miPrintEnc, Me.miPrintPos, Me.MenuItem1, Me.miPrintLabels, Me.miPrintLista})
        Me.miPrint.Text = "&Imprime"
        '
        'miPrintEnc
        '
        Me.miPrintEnc.Index = 0
        Me.miPrintEnc.Text = "Nota de Encomenda"
        '
        'miPrintPos
        '
        Me.miPrintPos.Index = 1
        Me.miPrintPos.Text = "Posição de Encomenda"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 2
        Me.MenuItem1.Text = "-"
        '
        'miPrintLabels
        '
        Me.miPrintLabels.Index = 3
        Me.miPrintLabels.Text = "Etiquetas de Códigos de Barra"
        '
        'miPrintLista
        '
        Me.miPrintLista.Index = 4
        Me.miPrintLista.Text = "Lista de Códigos de Barra"
        '
        'MenuItem79
        '
        Me.MenuItem79.Index = 3
        Me.MenuItem79.Text = "-"
        '
        'miDelete
        '
        Me.miDelete.Index = 4
        Me.miDelete.Text = "&Elimina"
        '
        'MenuItem80
        '
        Me.MenuItem80.Index = 5
        Me.MenuItem80.Text = "-"
        '
        'miAltCli
        '
        Me.miAltCli.Index = 6
        Me.miAltCli.Text = "Altera o &Cliente"
        '
        'miNotes
        '
        Me.miNotes.Index = 7
        Me.miNotes.Text = "&Notas Diversas"
        '
        'miPendentes
        '
        Me.miPendentes.Index = 8
        Me.miPendentes.Text = "Encomendas Pendentes"
        '
        'miTot
        '
        Me.miTot.Index = 9
        Me.miTot.Text = "&Total de Encomendas"
        '
        'MenuItem81
        '
        Me.MenuItem81.Index = 10
        Me.MenuItem81.Text = "-"
        '
        'miFind
        '
        Me.miFind.Index = 11
        Me.miFind.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindEnc, Me.miFindCli, Me.miFindDate})
        Me.miFind.Text = "&Pesquisa"
        '
        'miFindEnc
        '
        Me.miFindEnc.Index = 0
        Me.miFindEnc.Text = "Encomenda"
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
        'miSeq
        '
        Me.miSeq.Index = 12
        Me.miSeq.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miSeqNum, Me.miSeqCli, Me.miSeqDate})
        Me.miSeq.Text = "&Sequência de Visualização"
        '
        'miSeqNum
        '
        Me.miSeqNum.Index = 0
        Me.miSeqNum.Text = "Encomenda"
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
        'MenuItem3
        '
        Me.MenuItem3.Index = 13
        Me.MenuItem3.Text = "-"
        '
        'miArquivo
        '
        Me.miArquivo.Index = 14
        Me.miArquivo.Text = "Arquivo Electrónico"
        '
        'miContaCorr
        '
        Me.miContaCorr.Index = 15
        Me.miContaCorr.Text = "Situação (Conta Corrente)"
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 724)
        Me.StatusBar1.Name = "StatusBar1"
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = CType(5, Infragistics.Win.UltraWinStatusBar.PanelStyle)
        UltraStatusPanel2.Style = CType(12, Infragistics.Win.UltraWinStatusBar.PanelStyle)
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = CType(0, Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle)
        UltraStatusPanel3.Style = CType(6, Infragistics.Win.UltraWinStatusBar.PanelStyle)
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = CType(0, Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle)
        UltraStatusPanel4.KeyStateInfo.Key = CType(20, Infragistics.Win.UltraWinStatusBar.KeyState)
        UltraStatusPanel4.Style = CType(6, Infragistics.Win.UltraWinStatusBar.PanelStyle)
        UltraStatusPanel4.Width = 40
        UltraStatusPanel5.Key = "SysName"
        UltraStatusPanel5.Text = "Lasernet"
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
        Me.StatusBar1.Size = New System.Drawing.Size(1344, 24)
        Me.StatusBar1.TabIndex = 1
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VScroll1.Location = New System.Drawing.Point(1326, 0)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.ScrollTipsEnabled = False
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(18, 632)
        Me.VScroll1.TabIndex = 24
        '
        '_PCFL80_Lista_Toolbars_Dock_Area_Left
        '
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 28)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.Name = "_PCFL80_Lista_Toolbars_Dock_Area_Left"
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 696)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenu0L
        '
        'MainMenu0L
        '
        Me.MainMenu0L.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.True
        Me.MainMenu0L.DesignerFlags = 1
        Me.MainMenu0L.DockWithinContainer = Me
        Me.MainMenu0L.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenu0L.LockToolbars = True
        Me.MainMenu0L.MenuAnimationStyle = CType(1, Infragistics.Win.UltraWinToolbars.MenuAnimationStyle)
        Me.MainMenu0L.ShowFontNamesInFont = False
        Me.MainMenu0L.ShowFullMenusDelay = 500
        Me.MainMenu0L.Style = CType(6, Infragistics.Win.UltraWinToolbars.ToolbarStyle)
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.FloatingLocation = New System.Drawing.Point(351, 411)
        UltraToolbar1.FloatingSize = New System.Drawing.Size(222, 40)
        UltraToolbar1.IsMainMenuBar = True
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool9, PopupMenuTool10, PopupMenuTool11, PopupMenuTool12})
        UltraToolbar1.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.False
        UltraToolbar1.Settings.BorderStyleDocked = CType(6, Infragistics.Win.UIElementBorderStyle)
        UltraToolbar1.Text = "Main Menu Clientes"
        Me.MainMenu0L.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.MainMenu0L.ToolbarSettings.BorderStyleDocked = CType(6, Infragistics.Win.UIElementBorderStyle)
        PopupMenuTool1.SharedPropsInternal.AllowMultipleInstances = False
        PopupMenuTool1.SharedPropsInternal.Caption = "Opções"
        PopupMenuTool1.SharedPropsInternal.Category = "MainMenu"
        ButtonTool28.InstanceProps.IsFirstInGroup = True
        PopupMenuTool1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool2, ButtonTool1, PopupMenuTool3, ButtonTool21, ButtonTool28, ButtonTool36, ButtonTool43})
        Appearance21.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        PopupMenuTool13.SharedPropsInternal.AppearancesLarge.Appearance = Appearance21
        PopupMenuTool13.SharedPropsInternal.Caption = "Impressão de Mapas"
        PopupMenuTool13.SharedPropsInternal.Category = "MainMenu"
        ButtonTool17.InstanceProps.IsFirstInGroup = True
        PopupMenuTool13.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool8, PopupMenuTool7, PopupMenuTool6, PopupMenuTool5, ButtonTool17})
        PopupMenuTool14.SharedPropsInternal.Caption = "Encomendas Pendentes"
        PopupMenuTool14.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool14.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool44, ButtonTool45})
        ButtonTool46.SharedPropsInternal.Caption = "Lista de Itens de Encomendas"
        ButtonTool46.SharedPropsInternal.Category = "MainMenu"
        ButtonTool47.SharedPropsInternal.Caption = "Lista de Encomendas"
        ButtonTool47.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool15.SharedPropsInternal.Caption = "Todas as Encomendas"
        PopupMenuTool15.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool15.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool48, ButtonTool49})
        ButtonTool50.SharedPropsInternal.Caption = "Lista de Itens de Encomendas"
        ButtonTool50.SharedPropsInternal.Category = "MainMenu"
        ButtonTool51.SharedPropsInternal.Caption = "Lista de Encomendas"
        ButtonTool51.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool16.SharedPropsInternal.Caption = "Encomendas Atrazadas"
        PopupMenuTool16.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool16.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool52, ButtonTool53})
        ButtonTool54.SharedPropsInternal.Caption = "Lista de Itens de Encomendas"
        ButtonTool54.SharedPropsInternal.Category = "MainMenu"
        ButtonTool55.SharedPropsInternal.Caption = "Lista de Encomendas"
        ButtonTool55.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool17.SharedPropsInternal.Caption = "Encomendas Completas"
        PopupMenuTool17.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool17.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool56, ButtonTool57})
        ButtonTool58.SharedPropsInternal.Caption = "Lista de Itens de Encomendas"
        ButtonTool58.SharedPropsInternal.Category = "MainMenu"
        ButtonTool59.SharedPropsInternal.Caption = "Lista de Encomendas"
        ButtonTool59.SharedPropsInternal.Category = "MainMenu"
        ButtonTool6.SharedPropsInternal.Caption = "Encomendas Aguardando Processamento"
        ButtonTool6.SharedPropsInternal.Category = "MainMenu"
        ButtonTool18.SharedPropsInternal.Caption = "Enviadas ao Armazém"
        ButtonTool18.SharedPropsInternal.Category = "MainMenu"
        ButtonTool20.SharedPropsInternal.Caption = "Encomendas por Vendedor / Família"
        ButtonTool20.SharedPropsInternal.Category = "MainMenu"
        Appearance22.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        ButtonTool1a.SharedPropsInternal.AppearancesLarge.Appearance = Appearance22
        ButtonTool1a.SharedPropsInternal.Caption = "Adiciona Cliente"
        ButtonTool1a.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool36.SharedPropsInternal.Caption = "Ficheiros Base"
        PopupMenuTool36.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool36.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool22, ButtonTool23, ButtonTool24, PopupMenuTool42})
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        ButtonTool25.SharedPropsInternal.AppearancesLarge.Appearance = Appearance23
        ButtonTool25.SharedPropsInternal.Caption = "Ficheiro de Clientes"
        ButtonTool25.SharedPropsInternal.Category = "MainMenu"
        ButtonTool25.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        ButtonTool11.SharedPropsInternal.AppearancesLarge.Appearance = Appearance24
        ButtonTool11.SharedPropsInternal.Caption = "Ficheiro de Fornecedores"
        ButtonTool11.SharedPropsInternal.Category = "MainMenu"
        ButtonTool11.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F6
        Appearance25.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        ButtonTool12.SharedPropsInternal.AppearancesLarge.Appearance = Appearance25
        ButtonTool12.SharedPropsInternal.Caption = "Ficheiro de Produtos"
        ButtonTool12.SharedPropsInternal.Category = "MainMenu"
        ButtonTool12.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        PopupMenuTool13a.SharedPropsInternal.Caption = "Visualiza Tabelas"
        PopupMenuTool13a.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool13a.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool13, ButtonTool14, ButtonTool15, PopupMenuTool16a, ButtonTool17a, ButtonTool18a, ButtonTool19, StateButtonTool1, ButtonTool20a, ButtonTool21a, ButtonTool22a, ButtonTool23a, ButtonTool24a, ButtonTool26, ButtonTool27, ButtonTool29})
        ButtonTool30.SharedPropsInternal.Caption = "Bancos"
        ButtonTool30.SharedPropsInternal.Category = "MainMenu"
        ButtonTool31.SharedPropsInternal.Caption = "Vendedores"
        ButtonTool31.SharedPropsInternal.Category = "MainMenu"
        ButtonTool32.SharedPropsInternal.Caption = "Armazéns"
        ButtonTool32.SharedPropsInternal.Category = "MainMenu"
        ButtonTool33.SharedPropsInternal.Caption = "Famílias"
        ButtonTool33.SharedPropsInternal.Category = "MainMenu"
        ButtonTool34.SharedPropsInternal.Caption = "Memos/Notas Diversas"
        ButtonTool34.SharedPropsInternal.Category = "MainMenu"
        ButtonTool34.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        PopupMenuTool18.SharedPropsInternal.Caption = "Utilitários"
        PopupMenuTool18.SharedPropsInternal.Category = "MainMenu"
        ButtonTool39.InstanceProps.IsFirstInGroup = True
        ButtonTool42.InstanceProps.IsFirstInGroup = True
        PopupMenuTool18.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool35, ButtonTool37, ButtonTool38, ButtonTool39, ButtonTool40, ButtonTool41, ButtonTool42})
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        ButtonTool32a.SharedPropsInternal.AppearancesLarge.Appearance = Appearance26
        ButtonTool32a.SharedPropsInternal.Caption = "Envio de Email"
        ButtonTool32a.SharedPropsInternal.Category = "MainMenu"
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        ButtonTool35a.SharedPropsInternal.AppearancesLarge.Appearance = Appearance27
        ButtonTool35a.SharedPropsInternal.Caption = "Máquina de Calcular"
        ButtonTool35a.SharedPropsInternal.Category = "MainMenu"
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool36a.SharedPropsInternal.AppearancesLarge.Appearance = Appearance28
        ButtonTool36a.SharedPropsInternal.Caption = "Calendário"
        ButtonTool36a.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool19.SharedPropsInternal.Caption = "Liguagem"
        PopupMenuTool19.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool19.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool43a, ButtonTool44a, ButtonTool45a, ButtonTool46a})
        ButtonTool30a.SharedPropsInternal.Caption = "Português"
        ButtonTool30a.SharedPropsInternal.Category = "MainMenu"
        ButtonTool29a.SharedPropsInternal.Caption = "Inglês"
        ButtonTool29a.SharedPropsInternal.Category = "MainMenu"
        ButtonTool28a.SharedPropsInternal.Caption = "Espanhol"
        ButtonTool28a.SharedPropsInternal.Category = "MainMenu"
        ButtonTool27a.SharedPropsInternal.Caption = "Francês"
        ButtonTool27a.SharedPropsInternal.Category = "MainMenu"
        Appearance29.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        ButtonTool26a.SharedPropsInternal.AppearancesLarge.Appearance = Appearance29
        ButtonTool26a.SharedPropsInternal.Caption = "Localização da Base de Dados"
        ButtonTool26a.SharedPropsInternal.Category = "MainMenu"
        ButtonTool47a.SharedPropsInternal.Caption = "Teste Cliente / Servidor"
        ButtonTool47a.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool20.SharedPropsInternal.Caption = "Help"
        PopupMenuTool20.SharedPropsInternal.Category = "MainMenu"
        ButtonTool49a.InstanceProps.IsFirstInGroup = True
        ButtonTool51a.InstanceProps.IsFirstInGroup = True
        PopupMenuTool20.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool48a, ButtonTool49a, ButtonTool50a, ButtonTool51a})
        Appearance30.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        ButtonTool31a.SharedPropsInternal.AppearancesLarge.Appearance = Appearance30
        ButtonTool31a.SharedPropsInternal.Caption = "Manual do Lasernet"
        ButtonTool31a.SharedPropsInternal.Category = "MainMenu"
        ButtonTool31a.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        ButtonTool34a.SharedPropsInternal.AppearancesLarge.Appearance = Appearance31
        ButtonTool34a.SharedPropsInternal.Caption = "Web Page"
        ButtonTool34a.SharedPropsInternal.Category = "MainMenu"
        Appearance32.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        ButtonTool33a.SharedPropsInternal.AppearancesLarge.Appearance = Appearance32
        ButtonTool33a.SharedPropsInternal.Caption = "Leia-me (Read Me)"
        ButtonTool33a.SharedPropsInternal.Category = "MainMenu"
        Appearance33.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        ButtonTool32b.SharedPropsInternal.AppearancesLarge.Appearance = Appearance33
        ButtonTool32b.SharedPropsInternal.Caption = "Versão"
        ButtonTool32b.SharedPropsInternal.Category = "MainMenu"
        ButtonTool25a.SharedPropsInternal.Caption = "Gestão de Bonus"
        ButtonTool3.SharedPropsInternal.Caption = "Vendas Mensais por Cliente"
        ButtonTool3.SharedPropsInternal.Category = "MainMenu"
        ButtonTool4.SharedPropsInternal.Caption = "Mapa de Vendas por Vendedor/Familia"
        Appearance34.Image = CType(resources.GetObject("Appearance34.Image"), Object)
        ButtonTool2.SharedPropsInternal.AppearancesLarge.Appearance = Appearance34
        ButtonTool2.SharedPropsInternal.Caption = "O Meu Perfíl"
        ButtonTool32d.SharedPropsInternal.Caption = "Regiões"
        ButtonTool33c.SharedPropsInternal.Caption = "Tipos de Cliente"
        ButtonTool34c.SharedPropsInternal.Caption = "Métodos de Pagamento"
        StateButtonTool1a.SharedPropsInternal.Caption = "Moedas"
        Appearance35.Image = CType(resources.GetObject("Appearance35.Image"), Object)
        ButtonTool38a.SharedPropsInternal.AppearancesLarge.Appearance = Appearance35
        ButtonTool38a.SharedPropsInternal.Caption = "Adiciona Fornecedor"
        Appearance36.Image = CType(resources.GetObject("Appearance36.Image"), Object)
        ButtonTool39a.SharedPropsInternal.AppearancesLarge.Appearance = Appearance36
        ButtonTool39a.SharedPropsInternal.Caption = "Adiciona Produto"
        Appearance37.Image = 16
        ButtonTool40a.SharedPropsInternal.AppearancesSmall.Appearance = Appearance37
        ButtonTool40a.SharedPropsInternal.Caption = "Melhores Clientes"
        ButtonTool41a.SharedPropsInternal.Caption = "Vendas por Família"
        ButtonTool42a.SharedPropsInternal.Caption = "Projecção de Vendas"
        ButtonTool43b.SharedPropsInternal.Caption = "Bobines"
        ButtonTool44b.SharedPropsInternal.Caption = "Peças"
        ButtonTool45b.SharedPropsInternal.Caption = "Outros Produtos"
        Appearance38.Image = CType(resources.GetObject("Appearance38.Image"), Object)
        PopupMenuTool21.SharedPropsInternal.AppearancesLarge.Appearance = Appearance38
        PopupMenuTool21.SharedPropsInternal.Caption = "Gestão de Pedidos"
        ButtonTool37a.InstanceProps.IsFirstInGroup = True
        PopupMenuTool21.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool36b, ButtonTool37a, ButtonTool38b})
        ButtonTool39b.SharedPropsInternal.Caption = "Referências Alternativas"
        ButtonTool40b.SharedPropsInternal.Caption = "Departamentos"
        ButtonTool41b.SharedPropsInternal.Caption = "Grelha de Descontos"
        ButtonTool42b.SharedPropsInternal.Caption = "Tipos de Obra"
        PopupMenuTool43.SharedPropsInternal.Caption = "Descontos"
        PopupMenuTool43.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool43.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool43c, ButtonTool44c})
        ButtonTool45c.SharedPropsInternal.Caption = "Descontos a Clientes"
        ButtonTool46c.SharedPropsInternal.Caption = "Descontos de Fornecedores"
        ButtonTool47c.SharedPropsInternal.Caption = "Envio de Mensagem"
        ButtonTool48c.SharedPropsInternal.Caption = "Motivos"
        ButtonTool49c.SharedPropsInternal.Caption = "Referências Genéricas"
        ButtonTool50c.SharedPropsInternal.Caption = "Capacidades"
        Appearance39.Image = CType(resources.GetObject("Appearance39.Image"), Object)
        ButtonTool51b.SharedPropsInternal.AppearancesLarge.Appearance = Appearance39
        ButtonTool51b.SharedPropsInternal.Caption = "Mini Report Generator"
        Appearance40.Image = CType(resources.GetObject("Appearance40.Image"), Object)
        ButtonTool42c.SharedPropsInternal.AppearancesLarge.Appearance = Appearance40
        ButtonTool42c.SharedPropsInternal.Caption = "Velocidade da Internet"
        Appearance41.Image = CType(resources.GetObject("Appearance41.Image"), Object)
        ButtonTool43d.SharedPropsInternal.AppearancesLarge.Appearance = Appearance41
        ButtonTool43d.SharedPropsInternal.Caption = "Dicionário de Dados"
        ButtonTool19a.SharedPropsInternal.Caption = "Envia SMS"
        Appearance42.Image = CType(resources.GetObject("Appearance42.Image"), Object)
        ButtonTool56b.SharedPropsInternal.AppearancesLarge.Appearance = Appearance42
        ButtonTool56b.SharedPropsInternal.Caption = "Verifica Pedidos"
        ButtonTool60.SharedPropsInternal.Caption = "Códigos de Barra"
        Me.MainMenu0L.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1, PopupMenuTool13, PopupMenuTool14, ButtonTool46, ButtonTool47, PopupMenuTool15, ButtonTool50, ButtonTool51, PopupMenuTool16, ButtonTool54, ButtonTool55, PopupMenuTool17, ButtonTool58, ButtonTool59, ButtonTool6, ButtonTool18, ButtonTool20, ButtonTool1a, PopupMenuTool36, ButtonTool25, ButtonTool11, ButtonTool12, PopupMenuTool13a, ButtonTool30, ButtonTool31, ButtonTool32, ButtonTool33, ButtonTool34, PopupMenuTool18, ButtonTool32a, ButtonTool35a, ButtonTool36a, PopupMenuTool19, ButtonTool30a, ButtonTool29a, ButtonTool28a, ButtonTool27a, ButtonTool26a, ButtonTool47a, PopupMenuTool20, ButtonTool31a, ButtonTool34a, ButtonTool33a, ButtonTool32b, ButtonTool25a, ButtonTool3, ButtonTool4, ButtonTool2, ButtonTool32d, ButtonTool33c, ButtonTool34c, StateButtonTool1a, ButtonTool38a, ButtonTool39a, ButtonTool40a, ButtonTool41a, ButtonTool42a, ButtonTool43b, ButtonTool44b, ButtonTool45b, PopupMenuTool21, ButtonTool39b, ButtonTool40b, ButtonTool41b, ButtonTool42b, PopupMenuTool43, ButtonTool45c, ButtonTool46c, ButtonTool47c, ButtonTool48c, ButtonTool49c, ButtonTool50c, ButtonTool51b, ButtonTool42c, ButtonTool43d, ButtonTool19a, ButtonTool56b, ButtonTool60})
        Me.MainMenu0L.UseLargeImagesOnMenu = True
        Me.MainMenu0L.UseLargeImagesOnToolbar = True
        '
        '_PCFL80_Lista_Toolbars_Dock_Area_Right
        '
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1344, 28)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.Name = "_PCFL80_Lista_Toolbars_Dock_Area_Right"
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 696)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenu0L
        '
        '_PCFL80_Lista_Toolbars_Dock_Area_Top
        '
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.Name = "_PCFL80_Lista_Toolbars_Dock_Area_Top"
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1344, 28)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu0L
        '
        '_PCFL80_Lista_Toolbars_Dock_Area_Bottom
        '
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 724)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.Name = "_PCFL80_Lista_Toolbars_Dock_Area_Bottom"
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1344, 0)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenu0L
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UltraToolbarsDockArea3)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Left)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Right)
        Me.Panel1.Controls.Add(Me.UltraToolbarsDockArea2)
        Me.Panel1.Controls.Add(Me.UltraToolbarsDockArea1)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Bottom)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Top)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1344, 64)
        Me.Panel1.TabIndex = 0
        '
        'UltraToolbarsDockArea3
        '
        Me.UltraToolbarsDockArea3.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.UltraToolbarsDockArea3.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UltraToolbarsDockArea3.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me.UltraToolbarsDockArea3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraToolbarsDockArea3.Location = New System.Drawing.Point(1344, 63)
        Me.UltraToolbarsDockArea3.Name = "UltraToolbarsDockArea3"
        Me.UltraToolbarsDockArea3.Size = New System.Drawing.Size(0, 1)
        Me.UltraToolbarsDockArea3.ToolbarsManager = Me.Toolbar1
        '
        'Toolbar1
        '
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.True
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.Panel1
        Me.Toolbar1.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar1.LockToolbars = True
        Me.Toolbar1.MenuAnimationStyle = CType(1, Infragistics.Win.UltraWinToolbars.MenuAnimationStyle)
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.True
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = CType(2, Infragistics.Win.UltraWinToolbars.ToolbarStyle)
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 0
        UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool57b, ButtonTool58b, ButtonTool59b, ButtonTool60b, ButtonTool61, ButtonTool62, ButtonTool63, ButtonTool64, ButtonTool65, ButtonTool66, ButtonTool67, ButtonTool68, ButtonTool69, ButtonTool70, ButtonTool71, ButtonTool72, ButtonTool73, ButtonTool74, ButtonTool75})
        UltraToolbar2.Settings.BorderStyleDocked = CType(6, Infragistics.Win.UIElementBorderStyle)
        UltraToolbar2.Settings.CaptionPlacement = CType(4, Infragistics.Win.TextPlacement)
        UltraToolbar2.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar2})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.False
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = CType(6, Infragistics.Win.UIElementBorderStyle)
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = CType(4, Infragistics.Win.UltraWinToolbars.GrabHandleStyle)
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = CType(5, Infragistics.Win.UltraWinToolbars.ToolDisplayStyle)
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        ButtonTool24b.SharedPropsInternal.AllowMultipleInstances = False
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        ButtonTool24b.SharedPropsInternal.AppearancesLarge.Appearance = Appearance1
        ButtonTool24b.SharedPropsInternal.Caption = "Ajuda"
        ButtonTool24b.SharedPropsInternal.ToolTipText = "Documentação online"
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        ButtonTool25b.SharedPropsInternal.AppearancesLarge.Appearance = Appearance2
        ButtonTool25b.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool25b.SharedPropsInternal.ToolTipText = "Página Anterior"
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool26b.SharedPropsInternal.AppearancesLarge.Appearance = Appearance3
        ButtonTool26b.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool26b.SharedPropsInternal.ToolTipText = "Página Seguinte"
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool27b.SharedPropsInternal.AppearancesLarge.Appearance = Appearance4
        ButtonTool27b.SharedPropsInternal.Caption = "Cli"
        ButtonTool27b.SharedPropsInternal.ToolTipText = "Ficheiro de Clientes"
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool28b.SharedPropsInternal.AppearancesLarge.Appearance = Appearance6
        ButtonTool28b.SharedPropsInternal.Caption = "Forn"
        ButtonTool28b.SharedPropsInternal.ToolTipText = "Ficheiro de Fornecedores"
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool29b.SharedPropsInternal.AppearancesLarge.Appearance = Appearance5
        ButtonTool29b.SharedPropsInternal.Caption = "Prod"
        ButtonTool29b.SharedPropsInternal.ToolTipText = "Ficheiro de Produtos"
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool30b.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        ButtonTool30b.SharedPropsInternal.Caption = "Calc"
        ButtonTool30b.SharedPropsInternal.ToolTipText = "Calculadora"
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool31b.SharedPropsInternal.AppearancesLarge.Appearance = Appearance8
        ButtonTool31b.SharedPropsInternal.Caption = "Calº"
        ButtonTool31b.SharedPropsInternal.ToolTipText = "Calendário"
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool32c.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        ButtonTool32c.SharedPropsInternal.Caption = "Menu"
        ButtonTool32c.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool33b.SharedPropsInternal.AppearancesLarge.Appearance = Appearance10
        ButtonTool33b.SharedPropsInternal.Caption = "Mail"
        ButtonTool33b.SharedPropsInternal.ToolTipText = "Envio de Email através do Outlook"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool34b.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool34b.SharedPropsInternal.Caption = "Scanner"
        ButtonTool34b.SharedPropsInternal.ToolTipText = "Arquivo Electronico de Documentos"
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool35b.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        ButtonTool35b.SharedPropsInternal.Caption = "Saída"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool36c.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool36c.SharedPropsInternal.Caption = "Orç Rápido"
        ButtonTool36c.SharedPropsInternal.ToolTipText = "Ecrã de Orçamento Rápido"
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        ButtonTool37b.SharedPropsInternal.AppearancesLarge.Appearance = Appearance14
        ButtonTool37b.SharedPropsInternal.Caption = "Pedidos Arm"
        ButtonTool37b.SharedPropsInternal.ToolTipText = "Lista de Pedidos ao Armazém"
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        ButtonTool38c.SharedPropsInternal.AppearancesLarge.Appearance = Appearance15
        ButtonTool38c.SharedPropsInternal.Caption = "CRM"
        ButtonTool38c.SharedPropsInternal.ToolTipText = "Gestão de Actividades de Clientes"
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        ButtonTool39c.SharedPropsInternal.AppearancesLarge.Appearance = Appearance16
        ButtonTool39c.SharedPropsInternal.Caption = "Totais"
        ButtonTool39c.SharedPropsInternal.ToolTipText = "Gráfico de Totais de Encomendas"
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        ButtonTool40c.SharedPropsInternal.AppearancesLarge.Appearance = Appearance17
        ButtonTool40c.SharedPropsInternal.Caption = "Agenda"
        ButtonTool40c.SharedPropsInternal.ToolTipText = "Agenda Pessoal"
        Appearance18.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        ButtonTool41c.SharedPropsInternal.AppearancesLarge.Appearance = Appearance18
        ButtonTool41c.SharedPropsInternal.Caption = "Bobines"
        ButtonTool41c.SharedPropsInternal.ToolTipText = "Mostra ficheiro de Bobines"
        Appearance19.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        ButtonTool42d.SharedPropsInternal.AppearancesLarge.Appearance = Appearance19
        ButtonTool42d.SharedPropsInternal.Caption = "Teclado"
        ButtonTool42d.SharedPropsInternal.ToolTipText = "Teclado Virtual no ecrã"
        Appearance20.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        ButtonTool43e.SharedPropsInternal.AppearancesLarge.Appearance = Appearance20
        ButtonTool43e.SharedPropsInternal.Caption = "Assinatura"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool24b, ButtonTool25b, ButtonTool26b, ButtonTool27b, ButtonTool28b, ButtonTool29b, ButtonTool30b, ButtonTool31b, ButtonTool32c, ButtonTool33b, ButtonTool34b, ButtonTool35b, ButtonTool36c, ButtonTool37b, ButtonTool38c, ButtonTool39c, ButtonTool40c, ButtonTool41c, ButtonTool42d, ButtonTool43e})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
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
        Me._Panel1_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1344, 63)
        Me._Panel1_Toolbars_Dock_Area_Right.Name = "_Panel1_Toolbars_Dock_Area_Right"
        Me._Panel1_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 1)
        Me._Panel1_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        'UltraToolbarsDockArea2
        '
        Me.UltraToolbarsDockArea2.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.UltraToolbarsDockArea2.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UltraToolbarsDockArea2.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me.UltraToolbarsDockArea2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraToolbarsDockArea2.Location = New System.Drawing.Point(0, 63)
        Me.UltraToolbarsDockArea2.Name = "UltraToolbarsDockArea2"
        Me.UltraToolbarsDockArea2.Size = New System.Drawing.Size(0, 1)
        Me.UltraToolbarsDockArea2.ToolbarsManager = Me.Toolbar1
        '
        'UltraToolbarsDockArea1
        '
        Me.UltraToolbarsDockArea1.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.UltraToolbarsDockArea1.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UltraToolbarsDockArea1.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me.UltraToolbarsDockArea1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraToolbarsDockArea1.Location = New System.Drawing.Point(0, 64)
        Me.UltraToolbarsDockArea1.Name = "UltraToolbarsDockArea1"
        Me.UltraToolbarsDockArea1.Size = New System.Drawing.Size(1344, 0)
        Me.UltraToolbarsDockArea1.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_Bottom
        '
        Me._Panel1_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Panel1_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 64)
        Me._Panel1_Toolbars_Dock_Area_Bottom.Name = "_Panel1_Toolbars_Dock_Area_Bottom"
        Me._Panel1_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1344, 0)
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
        Me._Panel1_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1344, 63)
        Me._Panel1_Toolbars_Dock_Area_Top.ToolbarsManager = Me.Toolbar1
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 2000
        Me.ToolTip1.InitialDelay = 8000
        Me.ToolTip1.ReshowDelay = 100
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
        'miFindEnc2
        '
        Me.miFindEnc2.Index = 0
        Me.miFindEnc2.Text = "Encomenda"
        '
        'miFindCli2
        '
        Me.miFindCli2.Index = 1
        Me.miFindCli2.Text = "Cliente"
        '
        'miFindDate2
        '
        Me.miFindDate2.Index = 2
        Me.miFindDate2.Text = "Data"
        '
        '_Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom
        '
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 0)
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom.Name = "_Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom"
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(0, 0)
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.Grid1)
        Me.C1Sizer1.Controls.Add(Me.eBar)
        Me.C1Sizer1.Controls.Add(Me.VScroll1)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "98.7341772151899:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.4047619047619:False:False;"
        Me.C1Sizer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 92)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1344, 632)
        Me.C1Sizer1.TabIndex = 161
        Me.C1Sizer1.TabStop = False
        '
        'PCFL80_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1344, 748)
        Me.Controls.Add(Me.C1Sizer1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._PCFL80_Lista_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFL80_Lista_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me._PCFL80_Lista_Toolbars_Dock_Area_Top)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFL80_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Encomendas de Clientes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextL80X.ResumeLayout(False)
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu0L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
