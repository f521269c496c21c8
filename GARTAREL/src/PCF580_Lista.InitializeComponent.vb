Imports System.Data.SqlClient
Imports System.Resources
Imports PureComponents.NicePanel
Imports System.Drawing.Printing
Imports System.Text
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinToolbars
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1Sizer
Imports PureComponents.Navigator
Imports C1.C1Excel
Imports Microsoft.Win32

Imports ns1 = System.Globalization
Partial Public Class PCF580_Lista
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim m_NavigatorStyle1 As PureComponents.Navigator.NavigatorStyle = New PureComponents.Navigator.NavigatorStyle()
        Dim m_GroupStyle1 As PureComponents.Navigator.GroupStyle = New PureComponents.Navigator.GroupStyle()
        Dim m_TreeStyle1 As PureComponents.Navigator.TreeStyle = New PureComponents.Navigator.TreeStyle()
        Dim m_NodeStyle1 As PureComponents.Navigator.NodeStyle = New PureComponents.Navigator.NodeStyle()
        Dim m_NodeBackgroundStyle1 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim m_NodeBackgroundStyle2 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim m_NodeBackgroundStyle3 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim m_NodeBackgroundStyle4 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim m_NodeBackgroundStyle5 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF580_Lista))
        Dim Infragistics_Win_UltraWinToolbars_UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Recibo")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("C/Corr")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Recibo")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("C/Corr")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim Infragistics_Win_UltraWinToolbars_UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu0L")
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miContasReceber")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miContaCorrente")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miExtrato")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSaldos")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCobranças")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtRecibos")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapTotCob")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrevisao")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miFolha")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtItems")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEnvArm")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim Infragistics_Win_UltraWinToolbars_StateButtonTool1 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGrelha")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMotivos")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseMemos")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool13 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool14 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool98 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool100 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool101 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool102 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool103 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool104 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool105 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool106 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim Infragistics_Win_UltraWinToolbars_StateButtonTool2 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool107 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool108 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool109 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miContasReceber")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool110 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCobranças")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool111 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miExtratoClientes")
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool15 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Contas Correntes")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool112 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrintCCClientes")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool113 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Letras")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool114 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Integradas")
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool16 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Balancetes")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool115 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrintBalClientes")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool116 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BalLetras")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool117 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrintCCClientes")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool118 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Letras")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool119 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Integradas")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool120 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrintBalClientes")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool121 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BalLetras")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool122 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Faturas Atrazadas")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool123 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Juros em Faturas Atrazadas")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool124 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Risco de Crédito")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool125 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pagamentos Atrazados")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool126 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Previsão de Cash Flow")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool127 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtRecibos")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool128 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool129 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool130 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGrelha")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool131 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim Infragistics_Win_UltraWinToolbars_PopupMenuTool17 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool132 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool133 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool134 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool135 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool136 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapTotCob")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool137 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrevisao")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool138 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miFolha")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool139 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilMessage")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool140 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMotivos")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool141 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool142 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miContaCorrente")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool143 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miExtrato")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool144 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSaldos")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool145 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool146 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool147 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim Infragistics_Win_UltraWinToolbars_ButtonTool148 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.eBar = New PureComponents.Navigator.Navigator()
        Me.Group1 = New PureComponents.Navigator.Group()
        Me.Group2 = New PureComponents.Navigator.Group()
        Me.Group3 = New PureComponents.Navigator.Group()
        Me.Group4 = New PureComponents.Navigator.Group()
        Me.Node15 = New PureComponents.Navigator.Node()
        Me.Node16 = New PureComponents.Navigator.Node()
        Me.Node17 = New PureComponents.Navigator.Node()
        Me.Node18 = New PureComponents.Navigator.Node()
        Me.Node19 = New PureComponents.Navigator.Node()
        Me.Group5 = New PureComponents.Navigator.Group()
        Me.Group6 = New PureComponents.Navigator.Group()
        Me.Group7 = New PureComponents.Navigator.Group()
        Me.Group8 = New PureComponents.Navigator.Group()
        Me.Group9 = New PureComponents.Navigator.Group()
        Me.Context580 = New System.Windows.Forms.ContextMenu()
        Me.miView = New System.Windows.Forms.MenuItem()
        Me.miModify = New System.Windows.Forms.MenuItem()
        Me.miDel = New System.Windows.Forms.MenuItem()
        Me.miPrint = New System.Windows.Forms.MenuItem()
        Me.miPrintRec = New System.Windows.Forms.MenuItem()
        Me.MenuItem79 = New System.Windows.Forms.MenuItem()
        Me.miFind = New System.Windows.Forms.MenuItem()
        Me.miFindRec = New System.Windows.Forms.MenuItem()
        Me.miFindCli = New System.Windows.Forms.MenuItem()
        Me.miFindDate = New System.Windows.Forms.MenuItem()
        Me.miSeq = New System.Windows.Forms.MenuItem()
        Me.miSeqRec = New System.Windows.Forms.MenuItem()
        Me.miSeqCli = New System.Windows.Forms.MenuItem()
        Me.miSeqDate = New System.Windows.Forms.MenuItem()
        Me.MenuItem26 = New System.Windows.Forms.MenuItem()
        Me.miCCorr = New System.Windows.Forms.MenuItem()
        Me.miCLet = New System.Windows.Forms.MenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.SubMenu2 = New System.Windows.Forms.ContextMenu()
        Me.miFindEnc2 = New System.Windows.Forms.MenuItem()
        Me.miFindCli2 = New System.Windows.Forms.MenuItem()
        Me.miFindDate2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_1_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_1_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_1_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_1_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me.SubMenu1 = New System.Windows.Forms.ContextMenu()
        Me._PCFL80_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.MainMenu05 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFL80_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFL80_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFL80_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.rbFormat2 = New System.Windows.Forms.RadioButton()
        Me.rbFormat1 = New System.Windows.Forms.RadioButton()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9})
        Me.eBar.Location = New System.Drawing.Point(0, 0)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 527)
        m_NavigatorStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(21, Byte), Integer))
        m_GroupStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(162, Byte), Integer))
        m_GroupStyle1.BackFadeColor = System.Drawing.Color.White
        m_GroupStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        m_GroupStyle1.HoverBackFadeColor = System.Drawing.Color.White
        m_GroupStyle1.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        m_GroupStyle1.IconBackFadeColor = System.Drawing.Color.White
        m_GroupStyle1.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        m_GroupStyle1.IconHoverBackFadeColor = System.Drawing.Color.White
        m_GroupStyle1.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        m_GroupStyle1.IconSelectedBackFadeColor = System.Drawing.Color.White
        m_GroupStyle1.Parent = Nothing
        m_GroupStyle1.SelectedBackColor = System.Drawing.Color.White
        m_GroupStyle1.SelectedBackFadeColor = System.Drawing.Color.White
        m_TreeStyle1.AutoCollapse = True
        m_TreeStyle1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        m_TreeStyle1.HighlightSelectedPath = True
        m_TreeStyle1.LineColor = System.Drawing.Color.DarkGray
        m_TreeStyle1.LineStyle = PureComponents.Navigator.LineStyle.Solid
        m_NodeStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        m_NodeStyle1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(125, Byte), Integer))
        m_NodeStyle1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(38, Byte), Integer))
        m_TreeStyle1.NodeStyle = m_NodeStyle1
        m_TreeStyle1.Parent = Nothing
        m_TreeStyle1.ShowPlusMinus = False
        m_GroupStyle1.TreeStyle = m_TreeStyle1
        m_NavigatorStyle1.DefaultGroupStyle = m_GroupStyle1
        m_NavigatorStyle1.GroupSize = PureComponents.Navigator.GroupSize.Medium
        m_NavigatorStyle1.Parent = Me.eBar
        Me.eBar.Style = m_NavigatorStyle1
        Me.eBar.TabIndex = 161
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
        Me.Group4.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Node15, Me.Node16, Me.Node17, Me.Node18, Me.Node19})
        Me.Group4.Text = "Recebido"
        '
        'Node15
        '
        Me.Node15._Navigator = Me.eBar
        Me.Node15._Order = 0
        Me.Node15.BackgroundStyle = m_NodeBackgroundStyle1
        Me.Node15.Group = Me.Group4
        Me.Node15.Navigator = Me.eBar
        Me.Node15.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node15.Parent = Nothing
        Me.Node15.Text = "Todos"
        '
        'Node16
        '
        Me.Node16._Navigator = Me.eBar
        Me.Node16._Order = 1
        Me.Node16.BackgroundStyle = m_NodeBackgroundStyle2
        Me.Node16.Group = Me.Group4
        Me.Node16.Navigator = Me.eBar
        Me.Node16.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node16.Parent = Nothing
        Me.Node16.Text = "Cheques"
        '
        'Node17
        '
        Me.Node17._Navigator = Me.eBar
        Me.Node17._Order = 2
        Me.Node17.BackgroundStyle = m_NodeBackgroundStyle3
        Me.Node17.Group = Me.Group4
        Me.Node17.Navigator = Me.eBar
        Me.Node17.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node17.Parent = Nothing
        Me.Node17.Text = "Pré-datados"
        '
        'Node18
        '
        Me.Node18._Navigator = Me.eBar
        Me.Node18._Order = 3
        Me.Node18.BackgroundStyle = m_NodeBackgroundStyle4
        Me.Node18.Group = Me.Group4
        Me.Node18.Navigator = Me.eBar
        Me.Node18.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node18.Parent = Nothing
        Me.Node18.Text = "Letras"
        '
        'Node19
        '
        Me.Node19._Navigator = Me.eBar
        Me.Node19._Order = 4
        Me.Node19.BackgroundStyle = m_NodeBackgroundStyle5
        Me.Node19.Group = Me.Group4
        Me.Node19.Navigator = Me.eBar
        Me.Node19.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node19.Parent = Nothing
        Me.Node19.Text = "N/Crédito"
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
        'Context580
        '
        Me.Context580.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miView, Me.miModify, Me.miDel, Me.miPrint, Me.MenuItem79, Me.miFind, Me.miSeq, Me.MenuItem26, Me.miCCorr, Me.miCLet})
        '
        'miView
        '
        Me.miView.Index = 0
        Me.miView.Text = "&Visualiza Recibo"
        '
        'miModify
        '
        Me.miModify.Enabled = False
        Me.miModify.Index = 1
        Me.miModify.Text = "Modifica Recibo"
        '
        'miDel
        '
        Me.miDel.Enabled = False
        Me.miDel.Index = 2
        Me.miDel.Text = "Elimina"
        '
        'miPrint
        '
        Me.miPrint.Index = 3
        Me.miPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miPrintRec})
        Me.miPrint.Text = "&Imprime"
        '
        'miPrintRec
        '
        Me.miPrintRec.Index = 0
        Me.miPrintRec.Text = "Recibo"
        '
        'MenuItem79
        '
        Me.MenuItem79.Index = 4
        Me.MenuItem79.Text = "-"
        '
        'miFind
        '
        Me.miFind.Index = 5
        Me.miFind.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindRec, Me.miFindCli, Me.miFindDate})
        Me.miFind.Text = "&Pesquisa"
        '
        'miFindRec
        '
        Me.miFindRec.Index = 0
        Me.miFindRec.Text = "Recibo"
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
        Me.miSeq.Index = 6
        Me.miSeq.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miSeqRec, Me.miSeqCli, Me.miSeqDate})
        Me.miSeq.Text = "&Sequência de Visualização"
        '
        'miSeqRec
        '
        Me.miSeqRec.Index = 0
        Me.miSeqRec.Text = "Recibo"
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
        'MenuItem26
        '
        Me.MenuItem26.Index = 7
        Me.MenuItem26.Text = "-"
        '
        'miCCorr
        '
        Me.miCCorr.Index = 8
        Me.miCCorr.Text = "Conta Corrente"
        '
        'miCLet
        '
        Me.miCLet.Index = 9
        Me.miCLet.Text = "Conta Letras"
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
        Me.Grid1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Grid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Raised
        Me.Grid1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Grid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid1.Location = New System.Drawing.Point(188, 0)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 30
        Me.Grid1.Rows.DefaultSize = 18
        Me.Grid1.Rows.MaxSize = 25
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(1082, 527)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 148
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'SubMenu2
        '
        Me.SubMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindEnc2, Me.miFindCli2, Me.miFindDate2})
        '
        'miFindEnc2
        '
        Me.miFindEnc2.Index = 0
        Me.miFindEnc2.Text = "Número"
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
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "&Cabeçalho"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Left)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Right)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_1_Left)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_1_Right)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Bottom)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_1_Bottom)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_1_Top)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1288, 64)
        Me.Panel1.TabIndex = 150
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
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.Panel1
        Me.Toolbar1.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar1.LockToolbars = True
        Me.Toolbar1.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Fade
        Me.Toolbar1.Ribbon.Caption = "L2000"
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2003
        Infragistics_Win_UltraWinToolbars_UltraToolbar1.DockedColumn = 0
        Infragistics_Win_UltraWinToolbars_UltraToolbar1.DockedRow = 0
        Infragistics_Win_UltraWinToolbars_UltraToolbar1.FloatingLocation = New System.Drawing.Point(498, 421)
        Infragistics_Win_UltraWinToolbars_UltraToolbar1.FloatingSize = New System.Drawing.Size(1365, 112)
        Infragistics_Win_UltraWinToolbars_UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Infragistics_Win_UltraWinToolbars_ButtonTool1, Infragistics_Win_UltraWinToolbars_ButtonTool2, Infragistics_Win_UltraWinToolbars_ButtonTool3, Infragistics_Win_UltraWinToolbars_ButtonTool4, Infragistics_Win_UltraWinToolbars_ButtonTool5, Infragistics_Win_UltraWinToolbars_ButtonTool6, Infragistics_Win_UltraWinToolbars_ButtonTool7, Infragistics_Win_UltraWinToolbars_ButtonTool8, Infragistics_Win_UltraWinToolbars_ButtonTool9, Infragistics_Win_UltraWinToolbars_ButtonTool10, Infragistics_Win_UltraWinToolbars_ButtonTool11, Infragistics_Win_UltraWinToolbars_ButtonTool12, Infragistics_Win_UltraWinToolbars_ButtonTool13, Infragistics_Win_UltraWinToolbars_ButtonTool14, Infragistics_Win_UltraWinToolbars_ButtonTool15, Infragistics_Win_UltraWinToolbars_ButtonTool16, Infragistics_Win_UltraWinToolbars_ButtonTool17})
        Infragistics_Win_UltraWinToolbars_UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        Infragistics_Win_UltraWinToolbars_UltraToolbar1.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.None
        Infragistics_Win_UltraWinToolbars_UltraToolbar1.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {Infragistics_Win_UltraWinToolbars_UltraToolbar1})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.None
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        Infragistics_Win_UltraWinToolbars_ButtonTool18.SharedPropsInternal.AllowMultipleInstances = False
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool18.SharedPropsInternal.AppearancesLarge.Appearance = Appearance1
        Infragistics_Win_UltraWinToolbars_ButtonTool18.SharedPropsInternal.Caption = "Ajuda"
        Infragistics_Win_UltraWinToolbars_ButtonTool18.SharedPropsInternal.ToolTipText = "Documentação online"
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool19.SharedPropsInternal.AppearancesLarge.Appearance = Appearance2
        Infragistics_Win_UltraWinToolbars_ButtonTool19.SharedPropsInternal.Caption = "Pg Up"
        Infragistics_Win_UltraWinToolbars_ButtonTool19.SharedPropsInternal.ToolTipText = "Página Anterior"
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool20.SharedPropsInternal.AppearancesLarge.Appearance = Appearance3
        Infragistics_Win_UltraWinToolbars_ButtonTool20.SharedPropsInternal.Caption = "Pg Dn"
        Infragistics_Win_UltraWinToolbars_ButtonTool20.SharedPropsInternal.ToolTipText = "Página Seguinte"
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool21.SharedPropsInternal.AppearancesLarge.Appearance = Appearance4
        Infragistics_Win_UltraWinToolbars_ButtonTool21.SharedPropsInternal.Caption = "Cli"
        Infragistics_Win_UltraWinToolbars_ButtonTool21.SharedPropsInternal.ToolTipText = "Ficheiro de Clientes"
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool22.SharedPropsInternal.AppearancesLarge.Appearance = Appearance5
        Infragistics_Win_UltraWinToolbars_ButtonTool22.SharedPropsInternal.Caption = "Saída"
        Infragistics_Win_UltraWinToolbars_ButtonTool22.SharedPropsInternal.ToolTipText = "Saída do programa"
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool23.SharedPropsInternal.AppearancesLarge.Appearance = Appearance6
        Infragistics_Win_UltraWinToolbars_ButtonTool23.SharedPropsInternal.Caption = "Forn"
        Infragistics_Win_UltraWinToolbars_ButtonTool23.SharedPropsInternal.ToolTipText = "Ficheiro de Fornecedores"
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool24.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        Infragistics_Win_UltraWinToolbars_ButtonTool24.SharedPropsInternal.Caption = "Prod"
        Infragistics_Win_UltraWinToolbars_ButtonTool24.SharedPropsInternal.ToolTipText = "Ficheiro de Produtos"
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool25.SharedPropsInternal.AppearancesLarge.Appearance = Appearance8
        Infragistics_Win_UltraWinToolbars_ButtonTool25.SharedPropsInternal.Caption = "Calc"
        Infragistics_Win_UltraWinToolbars_ButtonTool25.SharedPropsInternal.ToolTipText = "Calculadora"
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool26.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        Infragistics_Win_UltraWinToolbars_ButtonTool26.SharedPropsInternal.Caption = "Calº"
        Infragistics_Win_UltraWinToolbars_ButtonTool26.SharedPropsInternal.ToolTipText = "Calendário"
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool27.SharedPropsInternal.AppearancesLarge.Appearance = Appearance10
        Infragistics_Win_UltraWinToolbars_ButtonTool27.SharedPropsInternal.Caption = "Menu"
        Infragistics_Win_UltraWinToolbars_ButtonTool27.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool28.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        Infragistics_Win_UltraWinToolbars_ButtonTool28.SharedPropsInternal.Caption = "Mail"
        Infragistics_Win_UltraWinToolbars_ButtonTool28.SharedPropsInternal.ToolTipText = "Envio de Email através do Outlook"
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool29.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        Infragistics_Win_UltraWinToolbars_ButtonTool29.SharedPropsInternal.Caption = "Scanner"
        Infragistics_Win_UltraWinToolbars_ButtonTool29.SharedPropsInternal.ToolTipText = "Arquivo Electronico de Documentos"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool30.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        Infragistics_Win_UltraWinToolbars_ButtonTool30.SharedPropsInternal.Caption = "Orç Rápido"
        Infragistics_Win_UltraWinToolbars_ButtonTool30.SharedPropsInternal.ToolTipText = "Ecrã de Orçamento Rápido"
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool31.SharedPropsInternal.AppearancesLarge.Appearance = Appearance14
        Infragistics_Win_UltraWinToolbars_ButtonTool31.SharedPropsInternal.Caption = "CRM"
        Infragistics_Win_UltraWinToolbars_ButtonTool31.SharedPropsInternal.ToolTipText = "Gestão de Actividades de Clientes"
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool32.SharedPropsInternal.AppearancesLarge.Appearance = Appearance15
        Infragistics_Win_UltraWinToolbars_ButtonTool32.SharedPropsInternal.Caption = "Recibo"
        Infragistics_Win_UltraWinToolbars_ButtonTool32.SharedPropsInternal.ToolTipText = "Imprime um Recibo"
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool33.SharedPropsInternal.AppearancesLarge.Appearance = Appearance16
        Infragistics_Win_UltraWinToolbars_ButtonTool33.SharedPropsInternal.Caption = "C/Corr"
        Infragistics_Win_UltraWinToolbars_ButtonTool33.SharedPropsInternal.ToolTipText = "Conta Corrente de um Cliente"
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool34.SharedPropsInternal.AppearancesLarge.Appearance = Appearance17
        Infragistics_Win_UltraWinToolbars_ButtonTool34.SharedPropsInternal.Caption = "Agenda"
        Infragistics_Win_UltraWinToolbars_ButtonTool34.SharedPropsInternal.ToolTipText = "Agenda Pessoal"
        Appearance18.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool35.SharedPropsInternal.AppearancesLarge.Appearance = Appearance18
        Infragistics_Win_UltraWinToolbars_ButtonTool35.SharedPropsInternal.Caption = "Teclado"
        Infragistics_Win_UltraWinToolbars_ButtonTool35.SharedPropsInternal.ToolTipText = "Teclado Virtual no ecrã"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Infragistics_Win_UltraWinToolbars_ButtonTool18, Infragistics_Win_UltraWinToolbars_ButtonTool19, Infragistics_Win_UltraWinToolbars_ButtonTool20, Infragistics_Win_UltraWinToolbars_ButtonTool21, Infragistics_Win_UltraWinToolbars_ButtonTool22, Infragistics_Win_UltraWinToolbars_ButtonTool23, Infragistics_Win_UltraWinToolbars_ButtonTool24, Infragistics_Win_UltraWinToolbars_ButtonTool25, Infragistics_Win_UltraWinToolbars_ButtonTool26, Infragistics_Win_UltraWinToolbars_ButtonTool27, Infragistics_Win_UltraWinToolbars_ButtonTool28, Infragistics_Win_UltraWinToolbars_ButtonTool29, Infragistics_Win_UltraWinToolbars_ButtonTool30, Infragistics_Win_UltraWinToolbars_ButtonTool31, Infragistics_Win_UltraWinToolbars_ButtonTool32, Infragistics_Win_UltraWinToolbars_ButtonTool33, Infragistics_Win_UltraWinToolbars_ButtonTool34, Infragistics_Win_UltraWinToolbars_ButtonTool35})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
        '
        '_Panel1_Toolbars_Dock_Area_Right
        '
        Me._Panel1_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Panel1_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1288, 63)
        Me._Panel1_Toolbars_Dock_Area_Right.Name = "_Panel1_Toolbars_Dock_Area_Right"
        Me._Panel1_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 1)
        Me._Panel1_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_1_Left
        '
        Me._Panel1_Toolbars_Dock_Area_1_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_1_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_1_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._Panel1_Toolbars_Dock_Area_1_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_1_Left.Location = New System.Drawing.Point(0, 63)
        Me._Panel1_Toolbars_Dock_Area_1_Left.Name = "_Panel1_Toolbars_Dock_Area_1_Left"
        Me._Panel1_Toolbars_Dock_Area_1_Left.Size = New System.Drawing.Size(0, 1)
        Me._Panel1_Toolbars_Dock_Area_1_Left.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_1_Right
        '
        Me._Panel1_Toolbars_Dock_Area_1_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_1_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_1_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Panel1_Toolbars_Dock_Area_1_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_1_Right.Location = New System.Drawing.Point(1288, 63)
        Me._Panel1_Toolbars_Dock_Area_1_Right.Name = "_Panel1_Toolbars_Dock_Area_1_Right"
        Me._Panel1_Toolbars_Dock_Area_1_Right.Size = New System.Drawing.Size(0, 1)
        Me._Panel1_Toolbars_Dock_Area_1_Right.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_Bottom
        '
        Me._Panel1_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Panel1_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 64)
        Me._Panel1_Toolbars_Dock_Area_Bottom.Name = "_Panel1_Toolbars_Dock_Area_Bottom"
        Me._Panel1_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1288, 0)
        Me._Panel1_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_1_Bottom
        '
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.Location = New System.Drawing.Point(0, 64)
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.Name = "_Panel1_Toolbars_Dock_Area_1_Bottom"
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.Size = New System.Drawing.Size(1288, 0)
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_1_Top
        '
        Me._Panel1_Toolbars_Dock_Area_1_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_1_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_1_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._Panel1_Toolbars_Dock_Area_1_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_1_Top.Location = New System.Drawing.Point(0, 0)
        Me._Panel1_Toolbars_Dock_Area_1_Top.Name = "_Panel1_Toolbars_Dock_Area_1_Top"
        Me._Panel1_Toolbars_Dock_Area_1_Top.Size = New System.Drawing.Size(1288, 63)
        Me._Panel1_Toolbars_Dock_Area_1_Top.ToolbarsManager = Me.Toolbar1
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 1
        Me.MenuItem7.Text = "&Detalhes"
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 619)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance19.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        UltraStatusPanel1.Appearance = Appearance19
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.[Date]
        Appearance20.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        UltraStatusPanel2.Appearance = Appearance20
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Time
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Symbols
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Symbols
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
        Me.StatusBar1.Size = New System.Drawing.Size(1288, 24)
        Me.StatusBar1.TabIndex = 153
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        'SubMenu1
        '
        Me.SubMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem7})
        '
        '_PCFL80_Toolbars_Dock_Area_Top
        '
        Me._PCFL80_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFL80_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFL80_Toolbars_Dock_Area_Top.Name = "_PCFL80_Toolbars_Dock_Area_Top"
        Me._PCFL80_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1288, 28)
        Me._PCFL80_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu05
        '
        'MainMenu05
        '
        Me.MainMenu05.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.MainMenu05.DesignerFlags = 1
        Me.MainMenu05.DockWithinContainer = Me
        Me.MainMenu05.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenu05.LockToolbars = True
        Me.MainMenu05.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Fade
        Me.MainMenu05.ShowFontNamesInFont = False
        Me.MainMenu05.ShowFullMenusDelay = 500
        Me.MainMenu05.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2010
        Infragistics_Win_UltraWinToolbars_UltraToolbar2.DockedColumn = 0
        Infragistics_Win_UltraWinToolbars_UltraToolbar2.DockedRow = 0
        Infragistics_Win_UltraWinToolbars_UltraToolbar2.IsMainMenuBar = True
        Infragistics_Win_UltraWinToolbars_UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Infragistics_Win_UltraWinToolbars_PopupMenuTool1, Infragistics_Win_UltraWinToolbars_PopupMenuTool2, Infragistics_Win_UltraWinToolbars_PopupMenuTool3, Infragistics_Win_UltraWinToolbars_PopupMenuTool4})
        Infragistics_Win_UltraWinToolbars_UltraToolbar2.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Infragistics_Win_UltraWinToolbars_UltraToolbar2.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        Infragistics_Win_UltraWinToolbars_UltraToolbar2.Text = "Main Menu Clientes"
        Me.MainMenu05.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {Infragistics_Win_UltraWinToolbars_UltraToolbar2})
        Me.MainMenu05.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        Infragistics_Win_UltraWinToolbars_PopupMenuTool5.SharedPropsInternal.AllowMultipleInstances = False
        Infragistics_Win_UltraWinToolbars_PopupMenuTool5.SharedPropsInternal.Caption = "Opções"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool5.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_ButtonTool37.InstanceProps.IsFirstInGroup = True
        Infragistics_Win_UltraWinToolbars_PopupMenuTool5.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Infragistics_Win_UltraWinToolbars_PopupMenuTool6, Infragistics_Win_UltraWinToolbars_ButtonTool36, Infragistics_Win_UltraWinToolbars_ButtonTool37, Infragistics_Win_UltraWinToolbars_ButtonTool38, Infragistics_Win_UltraWinToolbars_ButtonTool39})
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        Infragistics_Win_UltraWinToolbars_PopupMenuTool7.SharedPropsInternal.AppearancesSmall.Appearance = Appearance23
        Infragistics_Win_UltraWinToolbars_PopupMenuTool7.SharedPropsInternal.Caption = "Impressão de Mapas"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool7.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_ButtonTool41.InstanceProps.IsFirstInGroup = True
        Infragistics_Win_UltraWinToolbars_ButtonTool46.InstanceProps.IsFirstInGroup = True
        Infragistics_Win_UltraWinToolbars_PopupMenuTool7.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Infragistics_Win_UltraWinToolbars_ButtonTool40, Infragistics_Win_UltraWinToolbars_ButtonTool41, Infragistics_Win_UltraWinToolbars_ButtonTool42, Infragistics_Win_UltraWinToolbars_ButtonTool43, Infragistics_Win_UltraWinToolbars_ButtonTool44, Infragistics_Win_UltraWinToolbars_ButtonTool45, Infragistics_Win_UltraWinToolbars_ButtonTool46, Infragistics_Win_UltraWinToolbars_ButtonTool47, Infragistics_Win_UltraWinToolbars_ButtonTool48})
        Infragistics_Win_UltraWinToolbars_ButtonTool49.SharedPropsInternal.Caption = "Contas a Receber por Vendedor"
        Infragistics_Win_UltraWinToolbars_ButtonTool49.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_ButtonTool50.SharedPropsInternal.Caption = "Enviadas ao Armazém"
        Infragistics_Win_UltraWinToolbars_ButtonTool50.SharedPropsInternal.Category = "MainMenu"
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool51.SharedPropsInternal.AppearancesSmall.Appearance = Appearance24
        Infragistics_Win_UltraWinToolbars_ButtonTool51.SharedPropsInternal.Caption = "Adiciona Cliente"
        Infragistics_Win_UltraWinToolbars_ButtonTool51.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool8.SharedPropsInternal.Caption = "Ficheiros Base"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool8.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool9.InstanceProps.IsFirstInGroup = True
        Infragistics_Win_UltraWinToolbars_PopupMenuTool8.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Infragistics_Win_UltraWinToolbars_ButtonTool52, Infragistics_Win_UltraWinToolbars_ButtonTool53, Infragistics_Win_UltraWinToolbars_ButtonTool54, Infragistics_Win_UltraWinToolbars_PopupMenuTool9})
        Appearance25.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool55.SharedPropsInternal.AppearancesSmall.Appearance = Appearance25
        Infragistics_Win_UltraWinToolbars_ButtonTool55.SharedPropsInternal.Caption = "Ficheiro de Clientes"
        Infragistics_Win_UltraWinToolbars_ButtonTool55.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_ButtonTool55.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool56.SharedPropsInternal.AppearancesSmall.Appearance = Appearance26
        Infragistics_Win_UltraWinToolbars_ButtonTool56.SharedPropsInternal.Caption = "Ficheiro de Fornecedores"
        Infragistics_Win_UltraWinToolbars_ButtonTool56.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_ButtonTool56.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F6
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool57.SharedPropsInternal.AppearancesSmall.Appearance = Appearance27
        Infragistics_Win_UltraWinToolbars_ButtonTool57.SharedPropsInternal.Caption = "Ficheiro de Produtos"
        Infragistics_Win_UltraWinToolbars_ButtonTool57.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_ButtonTool57.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        Infragistics_Win_UltraWinToolbars_PopupMenuTool10.SharedPropsInternal.Caption = "Visualiza Tabelas"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool10.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool10.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Infragistics_Win_UltraWinToolbars_ButtonTool58, Infragistics_Win_UltraWinToolbars_ButtonTool59, Infragistics_Win_UltraWinToolbars_ButtonTool60, Infragistics_Win_UltraWinToolbars_PopupMenuTool11, Infragistics_Win_UltraWinToolbars_ButtonTool61, Infragistics_Win_UltraWinToolbars_ButtonTool62, Infragistics_Win_UltraWinToolbars_ButtonTool63, Infragistics_Win_UltraWinToolbars_StateButtonTool1, Infragistics_Win_UltraWinToolbars_ButtonTool64, Infragistics_Win_UltraWinToolbars_ButtonTool65, Infragistics_Win_UltraWinToolbars_ButtonTool66, Infragistics_Win_UltraWinToolbars_ButtonTool67, Infragistics_Win_UltraWinToolbars_ButtonTool68, Infragistics_Win_UltraWinToolbars_ButtonTool69, Infragistics_Win_UltraWinToolbars_ButtonTool70})
        Infragistics_Win_UltraWinToolbars_ButtonTool71.SharedPropsInternal.Caption = "Bancos"
        Infragistics_Win_UltraWinToolbars_ButtonTool71.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_ButtonTool72.SharedPropsInternal.Caption = "Vendedores"
        Infragistics_Win_UltraWinToolbars_ButtonTool72.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_ButtonTool73.SharedPropsInternal.Caption = "Armazéns"
        Infragistics_Win_UltraWinToolbars_ButtonTool73.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_ButtonTool74.SharedPropsInternal.Caption = "Famílias"
        Infragistics_Win_UltraWinToolbars_ButtonTool74.SharedPropsInternal.Category = "MainMenu"
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool75.SharedPropsInternal.AppearancesSmall.Appearance = Appearance28
        Infragistics_Win_UltraWinToolbars_ButtonTool75.SharedPropsInternal.Caption = "Memos/Notas Diversas"
        Infragistics_Win_UltraWinToolbars_ButtonTool75.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_ButtonTool75.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        Infragistics_Win_UltraWinToolbars_PopupMenuTool12.SharedPropsInternal.Caption = "Utilitários"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool12.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_ButtonTool79.InstanceProps.IsFirstInGroup = True
        Infragistics_Win_UltraWinToolbars_ButtonTool82.InstanceProps.IsFirstInGroup = True
        Infragistics_Win_UltraWinToolbars_PopupMenuTool12.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Infragistics_Win_UltraWinToolbars_ButtonTool76, Infragistics_Win_UltraWinToolbars_ButtonTool77, Infragistics_Win_UltraWinToolbars_ButtonTool78, Infragistics_Win_UltraWinToolbars_ButtonTool79, Infragistics_Win_UltraWinToolbars_ButtonTool80, Infragistics_Win_UltraWinToolbars_ButtonTool81, Infragistics_Win_UltraWinToolbars_ButtonTool82})
        Appearance29.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool83.SharedPropsInternal.AppearancesSmall.Appearance = Appearance29
        Infragistics_Win_UltraWinToolbars_ButtonTool83.SharedPropsInternal.Caption = "Envio de Email"
        Infragistics_Win_UltraWinToolbars_ButtonTool83.SharedPropsInternal.Category = "MainMenu"
        Appearance30.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool84.SharedPropsInternal.AppearancesSmall.Appearance = Appearance30
        Infragistics_Win_UltraWinToolbars_ButtonTool84.SharedPropsInternal.Caption = "Máquina de Calcular"
        Infragistics_Win_UltraWinToolbars_ButtonTool84.SharedPropsInternal.Category = "MainMenu"
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool85.SharedPropsInternal.AppearancesSmall.Appearance = Appearance31
        Infragistics_Win_UltraWinToolbars_ButtonTool85.SharedPropsInternal.Caption = "Calendário"
        Infragistics_Win_UltraWinToolbars_ButtonTool85.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool13.SharedPropsInternal.Caption = "Liguagem"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool13.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool13.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Infragistics_Win_UltraWinToolbars_ButtonTool86, Infragistics_Win_UltraWinToolbars_ButtonTool87, Infragistics_Win_UltraWinToolbars_ButtonTool88, Infragistics_Win_UltraWinToolbars_ButtonTool89})
        Appearance32.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool90.SharedPropsInternal.AppearancesSmall.Appearance = Appearance32
        Infragistics_Win_UltraWinToolbars_ButtonTool90.SharedPropsInternal.Caption = "Português"
        Infragistics_Win_UltraWinToolbars_ButtonTool90.SharedPropsInternal.Category = "MainMenu"
        Appearance33.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool91.SharedPropsInternal.AppearancesSmall.Appearance = Appearance33
        Infragistics_Win_UltraWinToolbars_ButtonTool91.SharedPropsInternal.Caption = "Inglês"
        Infragistics_Win_UltraWinToolbars_ButtonTool91.SharedPropsInternal.Category = "MainMenu"
        Appearance34.Image = CType(resources.GetObject("Appearance34.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool92.SharedPropsInternal.AppearancesSmall.Appearance = Appearance34
        Infragistics_Win_UltraWinToolbars_ButtonTool92.SharedPropsInternal.Caption = "Espanhol"
        Infragistics_Win_UltraWinToolbars_ButtonTool92.SharedPropsInternal.Category = "MainMenu"
        Appearance35.Image = CType(resources.GetObject("Appearance35.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool93.SharedPropsInternal.AppearancesSmall.Appearance = Appearance35
        Infragistics_Win_UltraWinToolbars_ButtonTool93.SharedPropsInternal.Caption = "Francês"
        Infragistics_Win_UltraWinToolbars_ButtonTool93.SharedPropsInternal.Category = "MainMenu"
        Appearance36.Image = CType(resources.GetObject("Appearance36.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool94.SharedPropsInternal.AppearancesSmall.Appearance = Appearance36
        Infragistics_Win_UltraWinToolbars_ButtonTool94.SharedPropsInternal.Caption = "Localização da Base de Dados"
        Infragistics_Win_UltraWinToolbars_ButtonTool94.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool14.SharedPropsInternal.Caption = "Help"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool14.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_ButtonTool96.InstanceProps.IsFirstInGroup = True
        Infragistics_Win_UltraWinToolbars_ButtonTool98.InstanceProps.IsFirstInGroup = True
        Infragistics_Win_UltraWinToolbars_PopupMenuTool14.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Infragistics_Win_UltraWinToolbars_ButtonTool95, Infragistics_Win_UltraWinToolbars_ButtonTool96, Infragistics_Win_UltraWinToolbars_ButtonTool97, Infragistics_Win_UltraWinToolbars_ButtonTool98})
        Appearance37.Image = CType(resources.GetObject("Appearance37.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool99.SharedPropsInternal.AppearancesSmall.Appearance = Appearance37
        Infragistics_Win_UltraWinToolbars_ButtonTool99.SharedPropsInternal.Caption = "Manual do Dranovik"
        Infragistics_Win_UltraWinToolbars_ButtonTool99.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_ButtonTool99.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        Appearance38.Image = CType(resources.GetObject("Appearance38.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool100.SharedPropsInternal.AppearancesSmall.Appearance = Appearance38
        Infragistics_Win_UltraWinToolbars_ButtonTool100.SharedPropsInternal.Caption = "Web Page"
        Infragistics_Win_UltraWinToolbars_ButtonTool100.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_ButtonTool101.SharedPropsInternal.Caption = "Leia-me (Read Me)"
        Infragistics_Win_UltraWinToolbars_ButtonTool101.SharedPropsInternal.Category = "MainMenu"
        Appearance39.Image = CType(resources.GetObject("Appearance39.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool102.SharedPropsInternal.AppearancesSmall.Appearance = Appearance39
        Infragistics_Win_UltraWinToolbars_ButtonTool102.SharedPropsInternal.Caption = "Versão"
        Infragistics_Win_UltraWinToolbars_ButtonTool102.SharedPropsInternal.Category = "MainMenu"
        Appearance40.Image = CType(resources.GetObject("Appearance40.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool103.SharedPropsInternal.AppearancesSmall.Appearance = Appearance40
        Infragistics_Win_UltraWinToolbars_ButtonTool103.SharedPropsInternal.Caption = "O Meu Perfíl"
        Infragistics_Win_UltraWinToolbars_ButtonTool104.SharedPropsInternal.Caption = "Regiões"
        Infragistics_Win_UltraWinToolbars_ButtonTool105.SharedPropsInternal.Caption = "Tipos de Cliente"
        Infragistics_Win_UltraWinToolbars_ButtonTool106.SharedPropsInternal.Caption = "Métodos de Pagamento"
        Infragistics_Win_UltraWinToolbars_StateButtonTool2.SharedPropsInternal.Caption = "Moedas"
        Appearance41.Image = 5
        Infragistics_Win_UltraWinToolbars_ButtonTool107.SharedPropsInternal.AppearancesSmall.Appearance = Appearance41
        Infragistics_Win_UltraWinToolbars_ButtonTool107.SharedPropsInternal.Caption = "Adiciona Fornecedor"
        Appearance42.Image = 14
        Infragistics_Win_UltraWinToolbars_ButtonTool108.SharedPropsInternal.AppearancesSmall.Appearance = Appearance42
        Infragistics_Win_UltraWinToolbars_ButtonTool108.SharedPropsInternal.Caption = "Adiciona Produto"
        Infragistics_Win_UltraWinToolbars_ButtonTool109.SharedPropsInternal.Caption = "Antiguidade de Saldos a Receber"
        Infragistics_Win_UltraWinToolbars_ButtonTool110.SharedPropsInternal.Caption = "Lista de Cobranças"
        Infragistics_Win_UltraWinToolbars_ButtonTool111.SharedPropsInternal.Caption = "Extrato de Conta de Clientes"
        Infragistics_Win_UltraWinToolbars_ButtonTool111.SharedPropsInternal.Enabled = False
        Infragistics_Win_UltraWinToolbars_PopupMenuTool15.SharedPropsInternal.Caption = "Contas Correntes"
        Infragistics_Win_UltraWinToolbars_ButtonTool114.InstanceProps.IsFirstInGroup = True
        Infragistics_Win_UltraWinToolbars_PopupMenuTool15.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Infragistics_Win_UltraWinToolbars_ButtonTool112, Infragistics_Win_UltraWinToolbars_ButtonTool113, Infragistics_Win_UltraWinToolbars_ButtonTool114})
        Infragistics_Win_UltraWinToolbars_PopupMenuTool16.SharedPropsInternal.Caption = "Balancetes"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool16.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Infragistics_Win_UltraWinToolbars_ButtonTool115, Infragistics_Win_UltraWinToolbars_ButtonTool116})
        Infragistics_Win_UltraWinToolbars_ButtonTool117.SharedPropsInternal.Caption = "Clientes"
        Infragistics_Win_UltraWinToolbars_ButtonTool118.SharedPropsInternal.Caption = "Letras"
        Infragistics_Win_UltraWinToolbars_ButtonTool118.SharedPropsInternal.Enabled = False
        Infragistics_Win_UltraWinToolbars_ButtonTool119.SharedPropsInternal.Caption = "Integradas"
        Infragistics_Win_UltraWinToolbars_ButtonTool119.SharedPropsInternal.Enabled = False
        Infragistics_Win_UltraWinToolbars_ButtonTool120.SharedPropsInternal.Caption = "Clientes"
        Infragistics_Win_UltraWinToolbars_ButtonTool120.SharedPropsInternal.Enabled = False
        Infragistics_Win_UltraWinToolbars_ButtonTool121.SharedPropsInternal.Caption = "Letras"
        Infragistics_Win_UltraWinToolbars_ButtonTool121.SharedPropsInternal.Enabled = False
        Infragistics_Win_UltraWinToolbars_ButtonTool122.SharedPropsInternal.Caption = "Faturas Atrazadas"
        Infragistics_Win_UltraWinToolbars_ButtonTool123.SharedPropsInternal.Caption = "Juros em Faturas Atrazadas"
        Infragistics_Win_UltraWinToolbars_ButtonTool124.SharedPropsInternal.Caption = "Risco de Crédito"
        Infragistics_Win_UltraWinToolbars_ButtonTool125.SharedPropsInternal.Caption = "Pagamentos Atrazados"
        Infragistics_Win_UltraWinToolbars_ButtonTool126.SharedPropsInternal.Caption = "Previsão de Cash Flow"
        Infragistics_Win_UltraWinToolbars_ButtonTool127.SharedPropsInternal.Caption = "Lista de Recibos"
        Infragistics_Win_UltraWinToolbars_ButtonTool128.SharedPropsInternal.Caption = "Referências Alternativas"
        Infragistics_Win_UltraWinToolbars_ButtonTool129.SharedPropsInternal.Caption = "Departamentos"
        Infragistics_Win_UltraWinToolbars_ButtonTool130.SharedPropsInternal.Caption = "Grelha de Descontos"
        Infragistics_Win_UltraWinToolbars_ButtonTool131.SharedPropsInternal.Caption = "Tipos de Obra"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool17.SharedPropsInternal.Caption = "Descontos"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool17.SharedPropsInternal.Category = "MainMenu"
        Infragistics_Win_UltraWinToolbars_PopupMenuTool17.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Infragistics_Win_UltraWinToolbars_ButtonTool132, Infragistics_Win_UltraWinToolbars_ButtonTool133})
        Infragistics_Win_UltraWinToolbars_ButtonTool134.SharedPropsInternal.Caption = "Descontos a Clientes"
        Infragistics_Win_UltraWinToolbars_ButtonTool135.SharedPropsInternal.Caption = "Descontos de Fornecedores"
        Infragistics_Win_UltraWinToolbars_ButtonTool136.SharedPropsInternal.Caption = "Mapa Especial de Comissões"
        Infragistics_Win_UltraWinToolbars_ButtonTool137.SharedPropsInternal.Caption = "Previsão de Cobranças"
        Infragistics_Win_UltraWinToolbars_ButtonTool138.SharedPropsInternal.Caption = "Lista de Pré-datados"
        Appearance43.Image = CType(resources.GetObject("Appearance43.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool139.SharedPropsInternal.AppearancesSmall.Appearance = Appearance43
        Infragistics_Win_UltraWinToolbars_ButtonTool139.SharedPropsInternal.Caption = "Envio de Mensagem"
        Infragistics_Win_UltraWinToolbars_ButtonTool140.SharedPropsInternal.Caption = "Motivos"
        Infragistics_Win_UltraWinToolbars_ButtonTool141.SharedPropsInternal.Caption = "Referências Genéricas"
        Infragistics_Win_UltraWinToolbars_ButtonTool142.SharedPropsInternal.Caption = "Conta Corrente"
        Infragistics_Win_UltraWinToolbars_ButtonTool143.SharedPropsInternal.Caption = "Extrato de Conta"
        Infragistics_Win_UltraWinToolbars_ButtonTool144.SharedPropsInternal.Caption = "Lista de Saldos"
        Appearance44.Image = CType(resources.GetObject("Appearance44.Image"), Object)
        Infragistics_Win_UltraWinToolbars_ButtonTool145.SharedPropsInternal.AppearancesSmall.Appearance = Appearance44
        Infragistics_Win_UltraWinToolbars_ButtonTool145.SharedPropsInternal.Caption = "Velocidade da Internet"
        Infragistics_Win_UltraWinToolbars_ButtonTool146.SharedPropsInternal.Caption = "Mini Report Generator"
        Infragistics_Win_UltraWinToolbars_ButtonTool147.SharedPropsInternal.Caption = "Dicionário de Dados"
        Infragistics_Win_UltraWinToolbars_ButtonTool148.SharedPropsInternal.Caption = "Envia SMS"
        Me.MainMenu05.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Infragistics_Win_UltraWinToolbars_PopupMenuTool5, Infragistics_Win_UltraWinToolbars_PopupMenuTool7, Infragistics_Win_UltraWinToolbars_ButtonTool49, Infragistics_Win_UltraWinToolbars_ButtonTool50, Infragistics_Win_UltraWinToolbars_ButtonTool51, Infragistics_Win_UltraWinToolbars_PopupMenuTool8, Infragistics_Win_UltraWinToolbars_ButtonTool55, Infragistics_Win_UltraWinToolbars_ButtonTool56, Infragistics_Win_UltraWinToolbars_ButtonTool57, Infragistics_Win_UltraWinToolbars_PopupMenuTool10, Infragistics_Win_UltraWinToolbars_ButtonTool71, Infragistics_Win_UltraWinToolbars_ButtonTool72, Infragistics_Win_UltraWinToolbars_ButtonTool73, Infragistics_Win_UltraWinToolbars_ButtonTool74, Infragistics_Win_UltraWinToolbars_ButtonTool75, Infragistics_Win_UltraWinToolbars_PopupMenuTool12, Infragistics_Win_UltraWinToolbars_ButtonTool83, Infragistics_Win_UltraWinToolbars_ButtonTool84, Infragistics_Win_UltraWinToolbars_ButtonTool85, Infragistics_Win_UltraWinToolbars_PopupMenuTool13, Infragistics_Win_UltraWinToolbars_ButtonTool90, Infragistics_Win_UltraWinToolbars_ButtonTool91, Infragistics_Win_UltraWinToolbars_ButtonTool92, Infragistics_Win_UltraWinToolbars_ButtonTool93, Infragistics_Win_UltraWinToolbars_ButtonTool94, Infragistics_Win_UltraWinToolbars_PopupMenuTool14, Infragistics_Win_UltraWinToolbars_ButtonTool99, Infragistics_Win_UltraWinToolbars_ButtonTool100, Infragistics_Win_UltraWinToolbars_ButtonTool101, Infragistics_Win_UltraWinToolbars_ButtonTool102, Infragistics_Win_UltraWinToolbars_ButtonTool103, Infragistics_Win_UltraWinToolbars_ButtonTool104, Infragistics_Win_UltraWinToolbars_ButtonTool105, Infragistics_Win_UltraWinToolbars_ButtonTool106, Infragistics_Win_UltraWinToolbars_StateButtonTool2, Infragistics_Win_UltraWinToolbars_ButtonTool107, Infragistics_Win_UltraWinToolbars_ButtonTool108, Infragistics_Win_UltraWinToolbars_ButtonTool109, Infragistics_Win_UltraWinToolbars_ButtonTool110, Infragistics_Win_UltraWinToolbars_ButtonTool111, Infragistics_Win_UltraWinToolbars_PopupMenuTool15, Infragistics_Win_UltraWinToolbars_PopupMenuTool16, Infragistics_Win_UltraWinToolbars_ButtonTool117, Infragistics_Win_UltraWinToolbars_ButtonTool118, Infragistics_Win_UltraWinToolbars_ButtonTool119, Infragistics_Win_UltraWinToolbars_ButtonTool120, Infragistics_Win_UltraWinToolbars_ButtonTool121, Infragistics_Win_UltraWinToolbars_ButtonTool122, Infragistics_Win_UltraWinToolbars_ButtonTool123, Infragistics_Win_UltraWinToolbars_ButtonTool124, Infragistics_Win_UltraWinToolbars_ButtonTool125, Infragistics_Win_UltraWinToolbars_ButtonTool126, Infragistics_Win_UltraWinToolbars_ButtonTool127, Infragistics_Win_UltraWinToolbars_ButtonTool128, Infragistics_Win_UltraWinToolbars_ButtonTool129, Infragistics_Win_UltraWinToolbars_ButtonTool130, Infragistics_Win_UltraWinToolbars_ButtonTool131, Infragistics_Win_UltraWinToolbars_PopupMenuTool17, Infragistics_Win_UltraWinToolbars_ButtonTool134, Infragistics_Win_UltraWinToolbars_ButtonTool135, Infragistics_Win_UltraWinToolbars_ButtonTool136, Infragistics_Win_UltraWinToolbars_ButtonTool137, Infragistics_Win_UltraWinToolbars_ButtonTool138, Infragistics_Win_UltraWinToolbars_ButtonTool139, Infragistics_Win_UltraWinToolbars_ButtonTool140, Infragistics_Win_UltraWinToolbars_ButtonTool141, Infragistics_Win_UltraWinToolbars_ButtonTool142, Infragistics_Win_UltraWinToolbars_ButtonTool143, Infragistics_Win_UltraWinToolbars_ButtonTool144, Infragistics_Win_UltraWinToolbars_ButtonTool145, Infragistics_Win_UltraWinToolbars_ButtonTool146, Infragistics_Win_UltraWinToolbars_ButtonTool147, Infragistics_Win_UltraWinToolbars_ButtonTool148})
        '
        '_PCFL80_Toolbars_Dock_Area_Bottom
        '
        Me._PCFL80_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFL80_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 619)
        Me._PCFL80_Toolbars_Dock_Area_Bottom.Name = "_PCFL80_Toolbars_Dock_Area_Bottom"
        Me._PCFL80_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1288, 0)
        Me._PCFL80_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenu05
        '
        '_PCFL80_Toolbars_Dock_Area_Left
        '
        Me._PCFL80_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFL80_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 28)
        Me._PCFL80_Toolbars_Dock_Area_Left.Name = "_PCFL80_Toolbars_Dock_Area_Left"
        Me._PCFL80_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 591)
        Me._PCFL80_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenu05
        '
        '_PCFL80_Toolbars_Dock_Area_Right
        '
        Me._PCFL80_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFL80_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1288, 28)
        Me._PCFL80_Toolbars_Dock_Area_Right.Name = "_PCFL80_Toolbars_Dock_Area_Right"
        Me._PCFL80_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 591)
        Me._PCFL80_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenu05
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VScroll1.Location = New System.Drawing.Point(1270, 0)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.ScrollTipsEnabled = False
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(18, 527)
        Me.VScroll1.TabIndex = 149
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.NicePanel1)
        Me.C1Sizer1.Controls.Add(Me.Grid1)
        Me.C1Sizer1.Controls.Add(Me.eBar)
        Me.C1Sizer1.Controls.Add(Me.VScroll1)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "98.4819734345351:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.3788819875776:False:False;"
        Me.C1Sizer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 92)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1288, 527)
        Me.C1Sizer1.TabIndex = 177
        Me.C1Sizer1.TabStop = False
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.rbFormat2)
        Me.NicePanel1.Controls.Add(Me.rbFormat1)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.NetWorkPrinter01
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Imprime Recibo"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(579, 383)
        Me.NicePanel1.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Control
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(364, 153)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Bevel
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Top
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 164
        '
        'btnCancel
        '
        Appearance21.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        Me.btnCancel.Appearance = Appearance21
        Me.btnCancel.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(164, 99)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(44, 44)
        Me.btnCancel.TabIndex = 272
        Me.btnCancel.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnPrint
        '
        Appearance22.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        Me.btnPrint.Appearance = Appearance22
        Me.btnPrint.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(108, 99)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(44, 44)
        Me.btnPrint.TabIndex = 271
        Me.btnPrint.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'rbFormat2
        '
        Me.rbFormat2.Location = New System.Drawing.Point(23, 67)
        Me.rbFormat2.Name = "rbFormat2"
        Me.rbFormat2.Size = New System.Drawing.Size(201, 24)
        Me.rbFormat2.TabIndex = 270
        Me.rbFormat2.Text = "Formato 2 (1 por página)"
        '
        'rbFormat1
        '
        Me.rbFormat1.Location = New System.Drawing.Point(24, 48)
        Me.rbFormat1.Name = "rbFormat1"
        Me.rbFormat1.Size = New System.Drawing.Size(186, 24)
        Me.rbFormat1.TabIndex = 269
        Me.rbFormat1.Text = "Formato 1 (2 por página)"
        '
        'PCF580_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1288, 643)
        Me.Controls.Add(Me.C1Sizer1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Top)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCF580_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista de Recebimentos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        Me.NicePanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
