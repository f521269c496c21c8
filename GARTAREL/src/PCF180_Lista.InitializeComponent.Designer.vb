Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinStatusBar


Partial Public Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NavigatorStyle7 As PureComponents.Navigator.NavigatorStyle = New PureComponents.Navigator.NavigatorStyle()
        Dim GroupStyle2 As PureComponents.Navigator.GroupStyle = New PureComponents.Navigator.GroupStyle()
        Dim TreeStyle2 As PureComponents.Navigator.TreeStyle = New PureComponents.Navigator.TreeStyle()
        Dim NodeStyle9 As PureComponents.Navigator.NodeStyle = New PureComponents.Navigator.NodeStyle()
        Dim NodeBackgroundStyle5 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle6 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle7 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle8 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle9 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle10 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle11 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle12 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu01")
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miOpções")
        Dim PopupMenuTool28 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim PopupMenuTool29 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim PopupMenuTool63 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miOpções")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Gráficos")
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miNC")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim ButtonTool118 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim ButtonTool119 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim PopupMenuTool87 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool121 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtDocs")
        Dim ButtonTool122 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtVendasCli")
        Dim ButtonTool124 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtInvoices")
        Dim ButtonTool125 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtItems")
        Dim ButtonTool126 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtVendasDiarias")
        Dim ButtonTool127 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtVendasMensais")
        Dim ButtonTool128 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtVendasFamilia")
        Dim ButtonTool129 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtAnaliseFam")
        Dim ButtonTool130 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtMapaDesc")
        Dim ButtonTool131 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtStatGrupo")
        Dim ButtonTool132 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtVendedor")
        Dim ButtonTool133 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtEcovalores")
        Dim ButtonTool134 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtCortes")
        Dim ButtonTool135 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtPesos")
        Dim ButtonTool137 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miVendasForn")
        Dim ButtonTool138 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miComUnidade")
        Dim ButtonTool139 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtRevisaoFaturacao")
        Dim ButtonTool123 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtItems")
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool140 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEnvArm")
        Dim ButtonTool145 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool23 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim ButtonTool148 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool149 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool150 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool24 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool151 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool153 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool154 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool25 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool155 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool156 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool157 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim PopupMenuTool125 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool158 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim ButtonTool159 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool160 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim StateButtonTool1 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool161 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool162 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool163 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool164 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim ButtonTool165 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMotivos")
        Dim ButtonTool166 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool167 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBarras")
        Dim ButtonTool115 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool116 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool117 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool114 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool168 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseMemos")
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool26 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim ButtonTool172 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool173 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool174 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim ButtonTool175 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool176 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim ButtonTool177 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool178 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool179 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool180 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool181 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool180 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim ButtonTool185 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool181_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool183 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool184 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool182 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool183_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool187 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool188 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool186 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool27 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim ButtonTool191 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool192 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool160_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool160_2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim ButtonTool158_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim StateButtonTool1_1 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool118_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool119_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool00 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Melhores Clientes")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miGraMelhores")
        Dim PopupMenuTool0 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Gráficos")
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miGraVendas")
        Dim ButtonTool00_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miGraMelhores")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miGraFam")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miGraFam")
        Dim ButtonTool3_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtVendasMensais")
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtVendasFamilia")
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtDocs")
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miGraVendas")
        Dim ButtonTool499 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtPagar")
        Dim ButtonTool500 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtReceber")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGrelha")
        Dim ButtonTool10_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtAnaliseFam")
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtMapaDesc")
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtVendasDiarias")
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool22_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtVendedor")
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtEcovalores")
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilMessage")
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool28_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMotivos")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtCortes")
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtPesos")
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miNC")
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtInvoices")
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBarras")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miRegisto")
        Dim ButtonTool1_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtVendasCli")
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool2_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miVendasForn")
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool3_2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miComUnidade")
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool4_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtStatGrupo")
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool5_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtRevisaoFaturacao")
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolbar1_1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool13_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim ButtonTool2_2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim ButtonTool3_3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim ButtonTool4_2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim ButtonTool5_2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool6_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim ButtonTool7_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool8_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool9_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool10_2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim ButtonTool11_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim ButtonTool00_2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool12_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim ButtonTool13_2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Vendas")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Bobines")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool16_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Actividades")
        Dim ButtonTool17_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Assinatura")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool20_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool21_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool22_2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool23_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool24_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool25_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool26_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool27_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool28_2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool29_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool30_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool31_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool32_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool32_2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Actividades")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Vendas")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool35_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool36_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Bobines")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool37_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool38_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Assinatura")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim ContainerImage6 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF180_Lista))
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.eBar = New PureComponents.Navigator.Navigator()
        Me.Group1 = New PureComponents.Navigator.Group()
        Me.Node1 = New PureComponents.Navigator.Node()
        Me.Node2 = New PureComponents.Navigator.Node()
        Me.Node3 = New PureComponents.Navigator.Node()
        Me.Node4 = New PureComponents.Navigator.Node()
        Me.Node5 = New PureComponents.Navigator.Node()
        Me.Node6 = New PureComponents.Navigator.Node()
        Me.Node7 = New PureComponents.Navigator.Node()
        Me.Node8 = New PureComponents.Navigator.Node()
        Me.Group2 = New PureComponents.Navigator.Group()
        Me.Group3 = New PureComponents.Navigator.Group()
        Me.Group4 = New PureComponents.Navigator.Group()
        Me.Group5 = New PureComponents.Navigator.Group()
        Me.Group6 = New PureComponents.Navigator.Group()
        Me.Group7 = New PureComponents.Navigator.Group()
        Me.Group8 = New PureComponents.Navigator.Group()
        Me.Group9 = New PureComponents.Navigator.Group()
        Me.Group10 = New PureComponents.Navigator.Group()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._PCFL80_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.MainMenu01 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.miFindCli2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.SubMenu2 = New System.Windows.Forms.ContextMenu()
        Me.miFindEnc2 = New System.Windows.Forms.MenuItem()
        Me.miFindDate2 = New System.Windows.Forms.MenuItem()
        Me.SubMenu1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel()
        Me.rbFormat4 = New System.Windows.Forms.RadioButton()
        Me.cbSemValores = New System.Windows.Forms.CheckBox()
        Me.cbPrintGR = New System.Windows.Forms.CheckBox()
        Me.rbFormat3 = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sCopias = New AxPOWEREDITLib.AxPowerEdit()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.rbFormat2 = New System.Windows.Forms.RadioButton()
        Me.rbFormat1 = New System.Windows.Forms.RadioButton()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Context180X = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VisualizaDocumentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxHeader = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrintFct = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxPrintSerie = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.EtiquetasDeCódigosDeBarraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrintBarrasG = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrintBarrasP = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrintConteudo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxPrintEtiquetasConteudo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxModify = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxGraVen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxTotVen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.PesquisaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxFindNum = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxFindCli = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxFindDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.SequênciaDeVisualizaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxSeqNum = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxSeqCli = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxSeqDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxRecalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxContaCorr = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxGenerica = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxNotes = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxHash = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubMenu3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FaturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuiaDeRemessaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.NotaDeCréditoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotaDeDébitoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FaturaProformaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuiaDeTransporteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.VendaADinheiroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.MainMenu01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel5.SuspendLayout()
        CType(Me.sCopias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Context180X.SuspendLayout()
        Me.SubMenu3.SuspendLayout()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9, Me.Group10})
        Me.eBar.Location = New System.Drawing.Point(0, 0)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 608)
        NavigatorStyle7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(21, Byte), Integer))
        GroupStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(162, Byte), Integer))
        GroupStyle2.BackFadeColor = System.Drawing.Color.White
        GroupStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        GroupStyle2.HoverBackFadeColor = System.Drawing.Color.White
        GroupStyle2.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        GroupStyle2.IconBackFadeColor = System.Drawing.Color.White
        GroupStyle2.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        GroupStyle2.IconHoverBackFadeColor = System.Drawing.Color.White
        GroupStyle2.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        GroupStyle2.IconSelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle2.Parent = Nothing
        GroupStyle2.SelectedBackColor = System.Drawing.Color.White
        GroupStyle2.SelectedBackFadeColor = System.Drawing.Color.White
        TreeStyle2.AutoCollapse = True
        TreeStyle2.HighlightSelectedPath = True
        TreeStyle2.LineColor = System.Drawing.Color.DarkGray
        TreeStyle2.LineStyle = PureComponents.Navigator.LineStyle.Dotted
        NodeStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle9.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(125, Byte), Integer))
        NodeStyle9.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(38, Byte), Integer))
        TreeStyle2.NodeStyle = NodeStyle9
        TreeStyle2.Parent = Nothing
        TreeStyle2.ShowPlusMinus = False
        GroupStyle2.TreeStyle = TreeStyle2
        NavigatorStyle7.DefaultGroupStyle = GroupStyle2
        NavigatorStyle7.GroupSize = PureComponents.Navigator.GroupSize.Large
        NavigatorStyle7.Parent = Me.eBar
        Me.eBar.Style = NavigatorStyle7
        Me.eBar.TabIndex = 0
        '
        'Group1
        '
        Me.Group1.Navigator = Me.eBar
        Me.Group1.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Node1, Me.Node2, Me.Node3, Me.Node4, Me.Node5, Me.Node6, Me.Node7, Me.Node8})
        Me.Group1.Text = "Faturação"
        '
        'Node1
        '
        Me.Node1._Navigator = Me.eBar
        Me.Node1._Order = 0
        Me.Node1.BackgroundStyle = NodeBackgroundStyle5
        Me.Node1.Group = Me.Group1
        Me.Node1.Navigator = Me.eBar
        Me.Node1.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node1.Parent = Nothing
        Me.Node1.Text = "Todos"
        '
        'Node2
        '
        Me.Node2._Navigator = Me.eBar
        Me.Node2._Order = 1
        Me.Node2.BackgroundStyle = NodeBackgroundStyle6
        Me.Node2.Group = Me.Group1
        Me.Node2.Navigator = Me.eBar
        Me.Node2.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node2.Parent = Nothing
        Me.Node2.Text = "Faturas"
        '
        'Node3
        '
        Me.Node3._Navigator = Me.eBar
        Me.Node3._Order = 2
        Me.Node3.BackgroundStyle = NodeBackgroundStyle7
        Me.Node3.Group = Me.Group1
        Me.Node3.Navigator = Me.eBar
        Me.Node3.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node3.Parent = Nothing
        Me.Node3.Text = "Guias de Remessa"
        '
        'Node4
        '
        Me.Node4._Navigator = Me.eBar
        Me.Node4._Order = 3
        Me.Node4.BackgroundStyle = NodeBackgroundStyle8
        Me.Node4.Group = Me.Group1
        Me.Node4.Navigator = Me.eBar
        Me.Node4.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node4.Parent = Nothing
        Me.Node4.Text = "Faturas/Recibo"
        '
        'Node5
        '
        Me.Node5._Navigator = Me.eBar
        Me.Node5._Order = 4
        Me.Node5.BackgroundStyle = NodeBackgroundStyle9
        Me.Node5.Group = Me.Group1
        Me.Node5.Navigator = Me.eBar
        Me.Node5.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node5.Parent = Nothing
        Me.Node5.Text = "N/Crédito"
        '
        'Node6
        '
        Me.Node6._Navigator = Me.eBar
        Me.Node6._Order = 5
        Me.Node6.BackgroundStyle = NodeBackgroundStyle10
        Me.Node6.Group = Me.Group1
        Me.Node6.Navigator = Me.eBar
        Me.Node6.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node6.Parent = Nothing
        Me.Node6.Text = "N/Débito"
        '
        'Node7
        '
        Me.Node7._Navigator = Me.eBar
        Me.Node7._Order = 6
        Me.Node7.BackgroundStyle = NodeBackgroundStyle11
        Me.Node7.Group = Me.Group1
        Me.Node7.Navigator = Me.eBar
        Me.Node7.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node7.Parent = Nothing
        Me.Node7.Text = "Proformas"
        '
        'Node8
        '
        Me.Node8._Navigator = Me.eBar
        Me.Node8._Order = 7
        Me.Node8.BackgroundStyle = NodeBackgroundStyle12
        Me.Node8.Group = Me.Group1
        Me.Node8.Navigator = Me.eBar
        Me.Node8.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node8.Parent = Nothing
        Me.Node8.Text = "Guias de Transporte"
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
        Me.Group6.Text = "Compras"
        '
        'Group7
        '
        Me.Group7.ContextMenuSource = PureComponents.Navigator.ContextMenuSource.Parent
        Me.Group7.Navigator = Me.eBar
        Me.Group7.Text = "Encomendas Forn"
        '
        'Group8
        '
        Me.Group8.ContextMenuSource = PureComponents.Navigator.ContextMenuSource.Parent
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
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 2000
        Me.ToolTip1.InitialDelay = 8000
        Me.ToolTip1.ReshowDelay = 100
        '
        '_PCFL80_Toolbars_Dock_Area_Top
        '
        Me._PCFL80_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFL80_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFL80_Toolbars_Dock_Area_Top.Name = "_PCFL80_Toolbars_Dock_Area_Top"
        Me._PCFL80_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1344, 28)
        Me._PCFL80_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu01
        '
        'MainMenu01
        '
        Me.MainMenu01.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.MainMenu01.DesignerFlags = 1
        Me.MainMenu01.DockWithinContainer = Me
        Me.MainMenu01.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenu01.LockToolbars = True
        Me.MainMenu01.ShowFontNamesInFont = False
        Me.MainMenu01.ShowFullMenusDelay = 500
        Me.MainMenu01.Style = CType(6, Infragistics.Win.UltraWinToolbars.ToolbarStyle)
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.IsMainMenuBar = True
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool12, PopupMenuTool28, PopupMenuTool29, PopupMenuTool63})
        UltraToolbar1.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        UltraToolbar1.Settings.BorderStyleDocked = CType(6, Infragistics.Win.UIElementBorderStyle)
        UltraToolbar1.Text = "Main Menu Clientes"
        Me.MainMenu01.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.MainMenu01.ToolbarSettings.BorderStyleDocked = CType(6, Infragistics.Win.UIElementBorderStyle)
        PopupMenuTool1.SharedPropsInternal.AllowMultipleInstances = False
        PopupMenuTool1.SharedPropsInternal.Caption = "Opções"
        PopupMenuTool1.SharedPropsInternal.Category = "MainMenu"
        ButtonTool28.InstanceProps.IsFirstInGroup = True
        ButtonTool10.InstanceProps.IsFirstInGroup = True
        PopupMenuTool1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool2, ButtonTool3, PopupMenuTool4, ButtonTool28, ButtonTool10, ButtonTool118, ButtonTool119})
        Appearance60.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        PopupMenuTool87.SharedPropsInternal.AppearancesLarge.Appearance = Appearance60
        PopupMenuTool87.SharedPropsInternal.Caption = "Impressão de Mapas"
        PopupMenuTool87.SharedPropsInternal.Category = "MainMenu"
        ButtonTool126.InstanceProps.IsFirstInGroup = True
        ButtonTool130.InstanceProps.IsFirstInGroup = True
        ButtonTool132.InstanceProps.IsFirstInGroup = True
        ButtonTool135.InstanceProps.IsFirstInGroup = True
        ButtonTool137.InstanceProps.IsFirstInGroup = True
        PopupMenuTool87.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool121, ButtonTool122, ButtonTool124, ButtonTool125, ButtonTool126, ButtonTool127, ButtonTool128, ButtonTool129, ButtonTool130, ButtonTool131, ButtonTool132, ButtonTool133, ButtonTool134, ButtonTool135, ButtonTool137, ButtonTool138, ButtonTool139})
        Appearance61.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        ButtonTool123.SharedPropsInternal.AppearancesLarge.Appearance = Appearance61
        ButtonTool123.SharedPropsInternal.Caption = "Vendas por Produto"
        ButtonTool123.SharedPropsInternal.Category = "MainMenu"
        ButtonTool140.SharedPropsInternal.Caption = "Enviadas ao Armazém"
        ButtonTool140.SharedPropsInternal.Category = "MainMenu"
        Appearance43.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        ButtonTool145.SharedPropsInternal.AppearancesLarge.Appearance = Appearance43
        ButtonTool145.SharedPropsInternal.Caption = "Adiciona Cliente"
        ButtonTool145.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool23.SharedPropsInternal.Caption = "Ficheiros Base"
        PopupMenuTool23.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool24.InstanceProps.IsFirstInGroup = True
        PopupMenuTool23.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool148, ButtonTool149, ButtonTool150, PopupMenuTool24})
        Appearance44.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool151.SharedPropsInternal.AppearancesLarge.Appearance = Appearance44
        ButtonTool151.SharedPropsInternal.Caption = "Ficheiro de Clientes"
        ButtonTool151.SharedPropsInternal.Category = "MainMenu"
        ButtonTool151.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        Appearance45.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        ButtonTool153.SharedPropsInternal.AppearancesLarge.Appearance = Appearance45
        ButtonTool153.SharedPropsInternal.Caption = "Ficheiro de Fornecedores"
        ButtonTool153.SharedPropsInternal.Category = "MainMenu"
        ButtonTool153.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F6
        Appearance46.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        ButtonTool154.SharedPropsInternal.AppearancesLarge.Appearance = Appearance46
        ButtonTool154.SharedPropsInternal.Caption = "Ficheiro de Produtos"
        ButtonTool154.SharedPropsInternal.Category = "MainMenu"
        ButtonTool154.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        PopupMenuTool25.SharedPropsInternal.Caption = "Visualiza Tabelas"
        PopupMenuTool25.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool25.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool155, ButtonTool156, ButtonTool157, PopupMenuTool125, ButtonTool158, ButtonTool159, ButtonTool160, StateButtonTool1, ButtonTool161, ButtonTool162, ButtonTool163, ButtonTool164, ButtonTool165, ButtonTool166, ButtonTool167})
        ButtonTool115.SharedPropsInternal.Caption = "Bancos"
        ButtonTool115.SharedPropsInternal.Category = "MainMenu"
        ButtonTool116.SharedPropsInternal.Caption = "Vendedores"
        ButtonTool116.SharedPropsInternal.Category = "MainMenu"
        ButtonTool117.SharedPropsInternal.Caption = "Armazéns"
        ButtonTool117.SharedPropsInternal.Category = "MainMenu"
        ButtonTool114.SharedPropsInternal.Caption = "Famílias"
        ButtonTool114.SharedPropsInternal.Category = "MainMenu"
        Appearance47.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        ButtonTool168.SharedPropsInternal.AppearancesSmall.Appearance = Appearance47
        ButtonTool168.SharedPropsInternal.Caption = "Memos/Notas Diversas"
        ButtonTool168.SharedPropsInternal.Category = "MainMenu"
        ButtonTool168.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        PopupMenuTool26.SharedPropsInternal.Caption = "Utilitários"
        PopupMenuTool26.SharedPropsInternal.Category = "MainMenu"
        ButtonTool175.InstanceProps.IsFirstInGroup = True
        ButtonTool178.InstanceProps.IsFirstInGroup = True
        PopupMenuTool26.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool172, ButtonTool173, ButtonTool174, ButtonTool175, ButtonTool176, ButtonTool177, ButtonTool178})
        Appearance49.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        ButtonTool179.SharedPropsInternal.AppearancesLarge.Appearance = Appearance49
        ButtonTool179.SharedPropsInternal.Caption = "Envio de Email"
        ButtonTool179.SharedPropsInternal.Category = "MainMenu"
        Appearance50.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        ButtonTool180.SharedPropsInternal.AppearancesSmall.Appearance = Appearance50
        ButtonTool180.SharedPropsInternal.Caption = "Máquina de Calcular"
        ButtonTool180.SharedPropsInternal.Category = "MainMenu"
        Appearance51.Image = CType(resources.GetObject("Appearance34.Image"), Object)
        ButtonTool181.SharedPropsInternal.AppearancesSmall.Appearance = Appearance51
        ButtonTool181.SharedPropsInternal.Caption = "Calendário"
        ButtonTool181.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool180.SharedPropsInternal.Caption = "Liguagem"
        PopupMenuTool180.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool180.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool185, ButtonTool181_1, ButtonTool183, ButtonTool184})
        Appearance52.Image = CType(resources.GetObject("Appearance35.Image"), Object)
        ButtonTool182.SharedPropsInternal.AppearancesSmall.Appearance = Appearance52
        ButtonTool182.SharedPropsInternal.Caption = "Português"
        ButtonTool182.SharedPropsInternal.Category = "MainMenu"
        Appearance53.Image = CType(resources.GetObject("Appearance36.Image"), Object)
        ButtonTool183_1.SharedPropsInternal.AppearancesSmall.Appearance = Appearance53
        ButtonTool183_1.SharedPropsInternal.Caption = "Inglês"
        ButtonTool183_1.SharedPropsInternal.Category = "MainMenu"
        Appearance54.Image = CType(resources.GetObject("Appearance37.Image"), Object)
        ButtonTool187.SharedPropsInternal.AppearancesSmall.Appearance = Appearance54
        ButtonTool187.SharedPropsInternal.Caption = "Espanhol"
        ButtonTool187.SharedPropsInternal.Category = "MainMenu"
        Appearance55.Image = CType(resources.GetObject("Appearance38.Image"), Object)
        ButtonTool188.SharedPropsInternal.AppearancesSmall.Appearance = Appearance55
        ButtonTool188.SharedPropsInternal.Caption = "Francês"
        ButtonTool188.SharedPropsInternal.Category = "MainMenu"
        Appearance56.Image = CType(resources.GetObject("Appearance39.Image"), Object)
        ButtonTool186.SharedPropsInternal.AppearancesLarge.Appearance = Appearance56
        ButtonTool186.SharedPropsInternal.Caption = "Localização da Base de Dados"
        ButtonTool186.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool27.SharedPropsInternal.Caption = "Help"
        PopupMenuTool27.SharedPropsInternal.Category = "MainMenu"
        ButtonTool49.InstanceProps.IsFirstInGroup = True
        PopupMenuTool27.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool191, ButtonTool49, ButtonTool43, ButtonTool44})
        Appearance57.Image = CType(resources.GetObject("Appearance40.Image"), Object)
        ButtonTool192.SharedPropsInternal.AppearancesLarge.Appearance = Appearance57
        ButtonTool192.SharedPropsInternal.Caption = "Manual do Dranovik"
        ButtonTool192.SharedPropsInternal.Category = "MainMenu"
        ButtonTool192.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        Appearance58.Image = CType(resources.GetObject("Appearance41.Image"), Object)
        ButtonTool50.SharedPropsInternal.AppearancesLarge.Appearance = Appearance58
        ButtonTool50.SharedPropsInternal.Caption = "Web Page"
        ButtonTool50.SharedPropsInternal.Category = "MainMenu"
        Appearance59.Image = CType(resources.GetObject("Appearance42.Image"), Object)
        ButtonTool45.SharedPropsInternal.AppearancesLarge.Appearance = Appearance59
        ButtonTool45.SharedPropsInternal.Caption = "Leia-me (Read Me)"
        ButtonTool45.SharedPropsInternal.Category = "MainMenu"
        Appearance94.Image = CType(resources.GetObject("Appearance43.Image"), Object)
        ButtonTool46.SharedPropsInternal.AppearancesLarge.Appearance = Appearance94
        ButtonTool46.SharedPropsInternal.Caption = "Versão"
        ButtonTool46.SharedPropsInternal.Category = "MainMenu"
        Appearance62.Image = CType(resources.GetObject("Appearance44.Image"), Object)
        ButtonTool22.SharedPropsInternal.AppearancesLarge.Appearance = Appearance62
        ButtonTool22.SharedPropsInternal.Caption = "O Meu Perfíl"
        ButtonTool160_1.SharedPropsInternal.Caption = "Regiões"
        ButtonTool160_2.SharedPropsInternal.Caption = "Tipos de Cliente"
        ButtonTool158_1.SharedPropsInternal.Caption = "Métodos de Pagamento"
        StateButtonTool1_1.SharedPropsInternal.Caption = "Moedas"
        Appearance95.Image = CType(resources.GetObject("Appearance45.Image"), Object)
        ButtonTool118_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance95
        ButtonTool118_1.SharedPropsInternal.Caption = "Adiciona Fornecedor"
        Appearance96.Image = CType(resources.GetObject("Appearance46.Image"), Object)
        ButtonTool119_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance96
        ButtonTool119_1.SharedPropsInternal.Caption = "Adiciona Produto"
        ButtonTool00.SharedPropsInternal.Caption = "Melhores Clientes"
        ButtonTool17.SharedPropsInternal.Caption = "Melhores Clientes"
        Appearance97.Image = CType(resources.GetObject("Appearance47.Image"), Object)
        PopupMenuTool0.SharedPropsInternal.AppearancesSmall.Appearance = Appearance97
        PopupMenuTool0.SharedPropsInternal.Caption = "Gráficos"
        ButtonTool1.InstanceProps.IsFirstInGroup = True
        PopupMenuTool0.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool30, ButtonTool00_1, ButtonTool1})
        ButtonTool2.SharedPropsInternal.Caption = "Vendas por Família"
        Appearance98.Image = CType(resources.GetObject("Appearance48.Image"), Object)
        ButtonTool3_1.SharedPropsInternal.AppearancesSmall.Appearance = Appearance98
        ButtonTool3_1.SharedPropsInternal.Caption = "Vendas Mensais por Cliente"
        Appearance99.Image = CType(resources.GetObject("Appearance49.Image"), Object)
        ButtonTool4.SharedPropsInternal.AppearancesLarge.Appearance = Appearance99
        ButtonTool4.SharedPropsInternal.Caption = "Vendas por Família de Produto"
        Appearance100.Image = CType(resources.GetObject("Appearance50.Image"), Object)
        ButtonTool5.SharedPropsInternal.AppearancesLarge.Appearance = Appearance100
        Appearance120.Image = CType(resources.GetObject("Appearance51.Image"), Object)
        ButtonTool5.SharedPropsInternal.AppearancesSmall.Appearance = Appearance120
        ButtonTool5.SharedPropsInternal.Caption = "Documentos de Clientes"
        ButtonTool5.SharedPropsInternal.DisplayStyle = CType(4, Infragistics.Win.UltraWinToolbars.ToolDisplayStyle)
        ButtonTool6.SharedPropsInternal.Caption = "Evolução das Vendas"
        ButtonTool499.SharedPropsInternal.Caption = "Lista de C/Pagar"
        ButtonTool500.SharedPropsInternal.Caption = "Lista de C/Receber"
        ButtonTool7.SharedPropsInternal.Caption = "Referências Alternativas"
        ButtonTool7.SharedPropsInternal.Category = "MainMenu"
        ButtonTool8.SharedPropsInternal.Caption = "Departamentos"
        ButtonTool8.SharedPropsInternal.Category = "MainMenu"
        ButtonTool9.SharedPropsInternal.Caption = "Grelha de Descontos"
        ButtonTool9.SharedPropsInternal.Category = "MainMenu"
        Appearance101.Image = CType(resources.GetObject("Appearance52.Image"), Object)
        ButtonTool10_1.SharedPropsInternal.AppearancesSmall.Appearance = Appearance101
        ButtonTool10_1.SharedPropsInternal.Caption = "Análise de Vendas por Família"
        Appearance102.Image = CType(resources.GetObject("Appearance53.Image"), Object)
        ButtonTool11.SharedPropsInternal.AppearancesSmall.Appearance = Appearance102
        ButtonTool11.SharedPropsInternal.Caption = "Mapa de Descontos"
        Appearance103.Image = CType(resources.GetObject("Appearance54.Image"), Object)
        ButtonTool12.SharedPropsInternal.AppearancesSmall.Appearance = Appearance103
        ButtonTool12.SharedPropsInternal.Caption = "Vendas Diárias"
        ButtonTool13.SharedPropsInternal.Caption = "Tipos de Obra"
        PopupMenuTool11.SharedPropsInternal.Caption = "Descontos"
        PopupMenuTool11.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool11.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool21, ButtonTool22_1})
        ButtonTool23.SharedPropsInternal.Caption = "Descontos a Clientes"
        ButtonTool24.SharedPropsInternal.Caption = "Descontos de Fornecedores"
        Appearance104.Image = CType(resources.GetObject("Appearance55.Image"), Object)
        ButtonTool25.SharedPropsInternal.AppearancesLarge.Appearance = Appearance104
        ButtonTool25.SharedPropsInternal.Caption = "Vendas por Vendedor"
        Appearance105.Image = CType(resources.GetObject("Appearance56.Image"), Object)
        ButtonTool26.SharedPropsInternal.AppearancesLarge.Appearance = Appearance105
        ButtonTool26.SharedPropsInternal.Caption = "Lista de Ecovalores"
        Appearance106.Image = CType(resources.GetObject("Appearance57.Image"), Object)
        ButtonTool27.SharedPropsInternal.AppearancesSmall.Appearance = Appearance106
        ButtonTool27.SharedPropsInternal.Caption = "Envio de Mensagem"
        ButtonTool28_1.SharedPropsInternal.Caption = "Motivos"
        Appearance107.Image = CType(resources.GetObject("Appearance58.Image"), Object)
        ButtonTool29.SharedPropsInternal.AppearancesLarge.Appearance = Appearance107
        ButtonTool29.SharedPropsInternal.Caption = "Controlo de Cortes"
        Appearance108.Image = CType(resources.GetObject("Appearance59.Image"), Object)
        ButtonTool31.SharedPropsInternal.AppearancesSmall.Appearance = Appearance108
        ButtonTool31.SharedPropsInternal.Caption = "Lista de Pesos"
        ButtonTool32.SharedPropsInternal.Caption = "Referências Genéricas"
        Appearance109.Image = CType(resources.GetObject("Appearance60.Image"), Object)
        ButtonTool35.SharedPropsInternal.AppearancesLarge.Appearance = Appearance109
        ButtonTool35.SharedPropsInternal.Caption = "Processamento de Notas de Crédito"
        Appearance110.Image = CType(resources.GetObject("Appearance61.Image"), Object)
        ButtonTool36.SharedPropsInternal.AppearancesLarge.Appearance = Appearance110
        ButtonTool36.SharedPropsInternal.Caption = "Mini Report Generator"
        Appearance111.Image = CType(resources.GetObject("Appearance62.Image"), Object)
        ButtonTool37.SharedPropsInternal.AppearancesLarge.Appearance = Appearance111
        ButtonTool37.SharedPropsInternal.Caption = "Dicionário de Dados"
        Appearance112.Image = CType(resources.GetObject("Appearance63.Image"), Object)
        ButtonTool38.SharedPropsInternal.AppearancesSmall.Appearance = Appearance112
        ButtonTool38.SharedPropsInternal.Caption = "Lista de Faturas"
        Appearance113.Image = CType(resources.GetObject("Appearance64.Image"), Object)
        ButtonTool39.SharedPropsInternal.AppearancesLarge.Appearance = Appearance113
        ButtonTool39.SharedPropsInternal.Caption = "Velocidade da Internet"
        Appearance114.Image = CType(resources.GetObject("Appearance65.Image"), Object)
        ButtonTool40.SharedPropsInternal.AppearancesSmall.Appearance = Appearance114
        ButtonTool40.SharedPropsInternal.Caption = "Envia SMS"
        ButtonTool41.SharedPropsInternal.Caption = "Códigos de Barra"
        ButtonTool42.SharedPropsInternal.Caption = "Registo"
        Appearance115.Image = CType(resources.GetObject("Appearance66.Image"), Object)
        ButtonTool1_1.SharedPropsInternal.AppearancesSmall.Appearance = Appearance115
        ButtonTool1_1.SharedPropsInternal.Caption = "Vendas por Cliente"
        ButtonTool1_1.SharedPropsInternal.DisplayStyle = CType(4, Infragistics.Win.UltraWinToolbars.ToolDisplayStyle)
        Appearance116.Image = CType(resources.GetObject("Appearance67.Image"), Object)
        ButtonTool2_1.SharedPropsInternal.AppearancesSmall.Appearance = Appearance116
        ButtonTool2_1.SharedPropsInternal.Caption = "Vendas p/Cód Fornecedor"
        Appearance117.Image = CType(resources.GetObject("Appearance68.Image"), Object)
        ButtonTool3_2.SharedPropsInternal.AppearancesSmall.Appearance = Appearance117
        ButtonTool3_2.SharedPropsInternal.Caption = "Comissões por Unidades Vendidas"
        Appearance118.Image = CType(resources.GetObject("Appearance69.Image"), Object)
        ButtonTool4_1.SharedPropsInternal.AppearancesSmall.Appearance = Appearance118
        ButtonTool4_1.SharedPropsInternal.Caption = "Estatísticas por Grupo"
        Appearance119.Image = CType(resources.GetObject("Appearance70.Image"), Object)
        ButtonTool5_1.SharedPropsInternal.AppearancesSmall.Appearance = Appearance119
        ButtonTool5_1.SharedPropsInternal.Caption = "Revisão da Faturação"
        Me.MainMenu01.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1, PopupMenuTool87, ButtonTool123, ButtonTool140, ButtonTool145, PopupMenuTool23, ButtonTool151, ButtonTool153, ButtonTool154, PopupMenuTool25, ButtonTool115, ButtonTool116, ButtonTool117, ButtonTool114, ButtonTool168, PopupMenuTool26, ButtonTool179, ButtonTool180, ButtonTool181, PopupMenuTool180, ButtonTool182, ButtonTool183_1, ButtonTool187, ButtonTool188, ButtonTool186, PopupMenuTool27, ButtonTool192, ButtonTool50, ButtonTool45, ButtonTool46, ButtonTool22, ButtonTool160_1, ButtonTool160_2, ButtonTool158_1, StateButtonTool1_1, ButtonTool118_1, ButtonTool119_1, ButtonTool00, ButtonTool17, PopupMenuTool0, ButtonTool2, ButtonTool3_1, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool499, ButtonTool500, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10_1, ButtonTool11, ButtonTool12, ButtonTool13, PopupMenuTool11, ButtonTool23, ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27, ButtonTool28_1, ButtonTool29, ButtonTool31, ButtonTool32, ButtonTool35, ButtonTool36, ButtonTool37, ButtonTool38, ButtonTool39, ButtonTool40, ButtonTool41, ButtonTool42, ButtonTool1_1, ButtonTool2_1, ButtonTool3_2, ButtonTool4_1, ButtonTool5_1})
        Me.MainMenu01.UseLargeImagesOnMenu = True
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
        Me.Panel1.Size = New System.Drawing.Size(1344, 64)
        Me.Panel1.TabIndex = 2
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
        Me.Toolbar1.MenuAnimationStyle = CType(1, Infragistics.Win.UltraWinToolbars.MenuAnimationStyle)
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = CType(2, Infragistics.Win.UltraWinToolbars.ToolbarStyle)
        UltraToolbar1_1.DockedColumn = 0
        UltraToolbar1_1.DockedRow = 0
        UltraToolbar1_1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool13_1, ButtonTool2_2, ButtonTool3_3, ButtonTool4_2, ButtonTool5_2, ButtonTool6_1, ButtonTool7_1, ButtonTool8_1, ButtonTool9_1, ButtonTool10_2, ButtonTool11_1, ButtonTool00_2, ButtonTool12_1, ButtonTool13_2, ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool16_1, ButtonTool17_1, ButtonTool18})
        UltraToolbar1_1.Settings.BorderStyleDocked = CType(6, Infragistics.Win.UIElementBorderStyle)
        UltraToolbar1_1.Settings.CaptionPlacement = CType(4, Infragistics.Win.TextPlacement)
        UltraToolbar1_1.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1_1})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = CType(6, Infragistics.Win.UIElementBorderStyle)
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = CType(4, Infragistics.Win.UltraWinToolbars.GrabHandleStyle)
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = CType(5, Infragistics.Win.UltraWinToolbars.ToolDisplayStyle)
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        ButtonTool19.SharedPropsInternal.AllowMultipleInstances = False
        Appearance2.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool19.SharedPropsInternal.AppearancesLarge.Appearance = Appearance2
        ButtonTool19.SharedPropsInternal.Caption = "Ajuda"
        ButtonTool19.SharedPropsInternal.ToolTipText = "Documentação online"
        Appearance3.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool20_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance3
        ButtonTool20_1.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool20_1.SharedPropsInternal.ToolTipText = "Página Anterior"
        Appearance4.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool21_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance4
        ButtonTool21_1.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool21_1.SharedPropsInternal.ToolTipText = "Página Seguinte"
        Appearance5.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool22_2.SharedPropsInternal.AppearancesLarge.Appearance = Appearance5
        ButtonTool22_2.SharedPropsInternal.Caption = "Cli"
        ButtonTool22_2.SharedPropsInternal.ToolTipText = "Ficheiro de Clientes"
        Appearance6.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool23_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance6
        ButtonTool23_1.SharedPropsInternal.Caption = "Saída"
        ButtonTool23_1.SharedPropsInternal.ToolTipText = "Saída do programa"
        Appearance7.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool24_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        ButtonTool24_1.SharedPropsInternal.Caption = "Forn"
        ButtonTool24_1.SharedPropsInternal.ToolTipText = "Ficheiro de Fornecedores"
        Appearance8.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool25_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance8
        ButtonTool25_1.SharedPropsInternal.Caption = "Prod"
        ButtonTool25_1.SharedPropsInternal.ToolTipText = "Ficheiro de Produtos"
        Appearance9.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool26_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        ButtonTool26_1.SharedPropsInternal.Caption = "Calc"
        ButtonTool26_1.SharedPropsInternal.ToolTipText = "Calculadora"
        Appearance10.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool27_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance10
        ButtonTool27_1.SharedPropsInternal.Caption = "Calº"
        ButtonTool27_1.SharedPropsInternal.ToolTipText = "Calendário"
        Appearance11.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool28_2.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool28_2.SharedPropsInternal.Caption = "Menu"
        ButtonTool28_2.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance12.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool29_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        ButtonTool29_1.SharedPropsInternal.Caption = "Mail"
        ButtonTool29_1.SharedPropsInternal.ToolTipText = "Envio de Email através do Outlook"
        Appearance13.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        ButtonTool30_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool30_1.SharedPropsInternal.Caption = "Scanner"
        ButtonTool30_1.SharedPropsInternal.ToolTipText = "Arquivo Electronico de Documentos"
        Appearance14.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        ButtonTool31_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance14
        ButtonTool31_1.SharedPropsInternal.Caption = "Orç Rápido"
        ButtonTool31_1.SharedPropsInternal.ToolTipText = "Ecrã de Orçamento Rápido"
        Appearance15.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        ButtonTool32_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance15
        ButtonTool32_1.SharedPropsInternal.Caption = "CRM"
        ButtonTool32_1.SharedPropsInternal.ToolTipText = "Gestão de Actividades de Clientes"
        ButtonTool32_2.SharedPropsInternal.Caption = "Actividades"
        Appearance16.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        ButtonTool33.SharedPropsInternal.AppearancesLarge.Appearance = Appearance16
        ButtonTool33.SharedPropsInternal.Caption = "Totais"
        ButtonTool33.SharedPropsInternal.ToolTipText = "Gráfico de Totais"
        Appearance17.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        ButtonTool34.SharedPropsInternal.AppearancesLarge.Appearance = Appearance17
        ButtonTool34.SharedPropsInternal.Caption = "Vendas"
        ButtonTool34.SharedPropsInternal.ToolTipText = "Gráfico de Vendas"
        Appearance18.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        ButtonTool35_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance18
        ButtonTool35_1.SharedPropsInternal.Caption = "Agenda"
        ButtonTool35_1.SharedPropsInternal.ToolTipText = "Agenda Pessoal"
        Appearance19.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        ButtonTool36_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance19
        ButtonTool36_1.SharedPropsInternal.Caption = "Bobines"
        ButtonTool36_1.SharedPropsInternal.ToolTipText = "Mostra Ficheiro de Bobines"
        Appearance20.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        ButtonTool37_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance20
        ButtonTool37_1.SharedPropsInternal.Caption = "Teclado"
        ButtonTool37_1.SharedPropsInternal.ToolTipText = "Teclado Virtual no ecrã"
        Appearance21.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        ButtonTool38_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance21
        ButtonTool38_1.SharedPropsInternal.Caption = "Assinatura"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool19, ButtonTool20_1, ButtonTool21_1, ButtonTool22_2, ButtonTool23_1, ButtonTool24_1, ButtonTool25_1, ButtonTool26_1, ButtonTool27_1, ButtonTool28_2, ButtonTool29_1, ButtonTool30_1, ButtonTool31_1, ButtonTool32_1, ButtonTool32_2, ButtonTool33, ButtonTool34, ButtonTool35_1, ButtonTool36_1, ButtonTool37_1, ButtonTool38_1})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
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
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VScroll1.Location = New System.Drawing.Point(1326, 116)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.ScrollTipsEnabled = False
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(18, 608)
        Me.VScroll1.TabIndex = 1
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
        Me.miFindEnc2.Text = "Número"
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
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 724)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance22.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        UltraStatusPanel1.Appearance = Appearance22
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = CType(5, Infragistics.Win.UltraWinStatusBar.PanelStyle)
        Appearance23.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        UltraStatusPanel2.Appearance = Appearance23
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
        Me.StatusBar1.Size = New System.Drawing.Size(1344, 24)
        Me.StatusBar1.TabIndex = 2
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        'NicePanel5
        '
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        ContainerImage6.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage6.Image = Nothing
        ContainerImage6.Size = PureComponents.NicePanel.ContainerImageSize.Max
        ContainerImage6.Transparency = 50
        Me.NicePanel5.ContainerImage = ContainerImage6
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.rbFormat4)
        Me.NicePanel5.Controls.Add(Me.cbSemValores)
        Me.NicePanel5.Controls.Add(Me.cbPrintGR)
        Me.NicePanel5.Controls.Add(Me.rbFormat3)
        Me.NicePanel5.Controls.Add(Me.Label7)
        Me.NicePanel5.Controls.Add(Me.sCopias)
        Me.NicePanel5.Controls.Add(Me.btnCancel)
        Me.NicePanel5.Controls.Add(Me.btnPrint)
        Me.NicePanel5.Controls.Add(Me.rbFormat2)
        Me.NicePanel5.Controls.Add(Me.rbFormat1)
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage6.Image = Nothing
        Me.NicePanel5.FooterImage = HeaderImage6
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Printer
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel5.HeaderImage = HeaderImage2
        Me.NicePanel5.HeaderText = "Imprime Documento"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(482, 353)
        Me.NicePanel5.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.HeaderImage
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 0
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(373, 198)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.[Single]
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.None
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.CenterFade
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.VerticalCenterFade
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle2.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel5.Style = PanelStyle2
        Me.NicePanel5.TabIndex = 2
        '
        'rbFormat4
        '
        Me.rbFormat4.Location = New System.Drawing.Point(23, 108)
        Me.rbFormat4.Name = "rbFormat4"
        Me.rbFormat4.Size = New System.Drawing.Size(80, 24)
        Me.rbFormat4.TabIndex = 12
        Me.rbFormat4.Text = "Formato 4"
        '
        'cbSemValores
        '
        Me.cbSemValores.AutoSize = True
        Me.cbSemValores.Location = New System.Drawing.Point(171, 105)
        Me.cbSemValores.Name = "cbSemValores"
        Me.cbSemValores.Size = New System.Drawing.Size(85, 17)
        Me.cbSemValores.TabIndex = 7
        Me.cbSemValores.Text = "Sem Valores"
        Me.cbSemValores.UseVisualStyleBackColor = True
        '
        'cbPrintGR
        '
        Me.cbPrintGR.AutoSize = True
        Me.cbPrintGR.Enabled = False
        Me.cbPrintGR.Location = New System.Drawing.Point(171, 86)
        Me.cbPrintGR.Name = "cbPrintGR"
        Me.cbPrintGR.Size = New System.Drawing.Size(110, 17)
        Me.cbPrintGR.TabIndex = 6
        Me.cbPrintGR.Text = "Guia de Remessa"
        Me.cbPrintGR.UseVisualStyleBackColor = True
        Me.cbPrintGR.Visible = False
        '
        'rbFormat3
        '
        Me.rbFormat3.Location = New System.Drawing.Point(23, 87)
        Me.rbFormat3.Name = "rbFormat3"
        Me.rbFormat3.Size = New System.Drawing.Size(80, 24)
        Me.rbFormat3.TabIndex = 2
        Me.rbFormat3.Text = "Formato 3"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(157, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 22)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Número de Vias"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCopias
        '
        Me.sCopias.Location = New System.Drawing.Point(249, 50)
        Me.sCopias.Name = "sCopias"
        Me.sCopias.OcxState = CType(resources.GetObject("sCopias.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCopias.Size = New System.Drawing.Size(41, 22)
        Me.sCopias.TabIndex = 5
        '
        'btnCancel
        '
        Appearance24.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnCancel.Appearance = Appearance24
        Me.btnCancel.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(190, 138)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(44, 44)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnPrint
        '
        Appearance25.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnPrint.Appearance = Appearance25
        Me.btnPrint.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(130, 139)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(44, 44)
        Me.btnPrint.TabIndex = 10
        Me.btnPrint.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'rbFormat2
        '
        Me.rbFormat2.Location = New System.Drawing.Point(23, 67)
        Me.rbFormat2.Name = "rbFormat2"
        Me.rbFormat2.Size = New System.Drawing.Size(80, 24)
        Me.rbFormat2.TabIndex = 1
        Me.rbFormat2.Text = "Formato 2"
        '
        'rbFormat1
        '
        Me.rbFormat1.Location = New System.Drawing.Point(23, 48)
        Me.rbFormat1.Name = "rbFormat1"
        Me.rbFormat1.Size = New System.Drawing.Size(80, 24)
        Me.rbFormat1.TabIndex = 0
        Me.rbFormat1.Text = "Formato 1"
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.NicePanel5)
        Me.C1Sizer1.Controls.Add(Me.Grid1)
        Me.C1Sizer1.Controls.Add(Me.eBar)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "98.6842105263158:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.3966817496229:False:False;"
        Me.C1Sizer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 116)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1326, 608)
        Me.C1Sizer1.TabIndex = 1
        Me.C1Sizer1.TabStop = False
        '
        'Grid1
        '
        Me.Grid1.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.Grid1.AllowEditing = False
        Me.Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.Grid1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Grid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ContextMenuStrip = Me.Context180X
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.FocusRect = CType(4, C1.Win.C1FlexGrid.FocusRectEnum)
        Me.Grid1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Grid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid1.Location = New System.Drawing.Point(188, 0)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 35
        Me.Grid1.Rows.DefaultSize = 20
        Me.Grid1.Rows.MaxSize = 25
        Me.Grid1.Rows.MinSize = 16
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(1138, 608)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 1
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'Context180X
        '
        Me.Context180X.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Context180X.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisualizaDocumentoToolStripMenuItem, Me.ImprimeToolStripMenuItem, Me.ToolStripSeparator3, Me.mxModify, Me.ToolStripSeparator4, Me.mxGraVen, Me.mxTotVen, Me.ToolStripSeparator5, Me.PesquisaToolStripMenuItem, Me.SequênciaDeVisualizaçãoToolStripMenuItem, Me.mxRecalc, Me.ToolStripSeparator6, Me.mxContaCorr, Me.mxGenerica, Me.mxNotes, Me.mxHash})
        Me.Context180X.Name = "ContextMenuStrip1"
        Me.Context180X.Size = New System.Drawing.Size(241, 506)
        '
        'VisualizaDocumentoToolStripMenuItem
        '
        Me.VisualizaDocumentoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxHeader, Me.mxDetails})
        Me.VisualizaDocumentoToolStripMenuItem.Image = CType(resources.GetObject("VisualizaDocumentoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VisualizaDocumentoToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VisualizaDocumentoToolStripMenuItem.Name = "VisualizaDocumentoToolStripMenuItem"
        Me.VisualizaDocumentoToolStripMenuItem.Size = New System.Drawing.Size(240, 38)
        Me.VisualizaDocumentoToolStripMenuItem.Text = "Visualiza Documento"
        '
        'mxHeader
        '
        Me.mxHeader.Name = "mxHeader"
        Me.mxHeader.Size = New System.Drawing.Size(180, 22)
        Me.mxHeader.Text = "Cabeçalho"
        '
        'mxDetails
        '
        Me.mxDetails.Name = "mxDetails"
        Me.mxDetails.Size = New System.Drawing.Size(180, 22)
        Me.mxDetails.Text = "Detalhes"
        '
        'ImprimeToolStripMenuItem
        '
        Me.ImprimeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxPrintFct, Me.ToolStripSeparator10, Me.mxPrintSerie, Me.ToolStripSeparator11, Me.EtiquetasDeCódigosDeBarraToolStripMenuItem, Me.mxPrintConteudo, Me.ToolStripSeparator7, Me.mxPrintEtiquetasConteudo})
        Me.ImprimeToolStripMenuItem.Image = CType(resources.GetObject("ImprimeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImprimeToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImprimeToolStripMenuItem.Name = "ImprimeToolStripMenuItem"
        Me.ImprimeToolStripMenuItem.Size = New System.Drawing.Size(240, 38)
        Me.ImprimeToolStripMenuItem.Text = "Imprime"
        '
        'mxPrintFct
        '
        Me.mxPrintFct.Name = "mxPrintFct"
        Me.mxPrintFct.Size = New System.Drawing.Size(231, 22)
        Me.mxPrintFct.Text = "Documento"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(228, 6)
        '
        'mxPrintSerie
        '
        Me.mxPrintSerie.Enabled = False
        Me.mxPrintSerie.Name = "mxPrintSerie"
        Me.mxPrintSerie.Size = New System.Drawing.Size(231, 22)
        Me.mxPrintSerie.Text = "Série de Documentos"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(228, 6)
        '
        'EtiquetasDeCódigosDeBarraToolStripMenuItem
        '
        Me.EtiquetasDeCódigosDeBarraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxPrintBarrasG, Me.mxPrintBarrasP})
        Me.EtiquetasDeCódigosDeBarraToolStripMenuItem.Name = "EtiquetasDeCódigosDeBarraToolStripMenuItem"
        Me.EtiquetasDeCódigosDeBarraToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.EtiquetasDeCódigosDeBarraToolStripMenuItem.Text = "Etiquetas de Códigos de Barra"
        '
        'mxPrintBarrasG
        '
        Me.mxPrintBarrasG.Name = "mxPrintBarrasG"
        Me.mxPrintBarrasG.Size = New System.Drawing.Size(169, 22)
        Me.mxPrintBarrasG.Text = "Formato Grande"
        '
        'mxPrintBarrasP
        '
        Me.mxPrintBarrasP.Name = "mxPrintBarrasP"
        Me.mxPrintBarrasP.Size = New System.Drawing.Size(169, 22)
        Me.mxPrintBarrasP.Text = "Formato Pequeno"
        '
        'mxPrintConteudo
        '
        Me.mxPrintConteudo.Name = "mxPrintConteudo"
        Me.mxPrintConteudo.Size = New System.Drawing.Size(231, 22)
        Me.mxPrintConteudo.Text = "Lista de Itens"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(228, 6)
        '
        'mxPrintEtiquetasConteudo
        '
        Me.mxPrintEtiquetasConteudo.Name = "mxPrintEtiquetasConteudo"
        Me.mxPrintEtiquetasConteudo.Size = New System.Drawing.Size(231, 22)
        Me.mxPrintEtiquetasConteudo.Text = "Etiquetas de Conteúdo DoD"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(237, 6)
        '
        'mxModify
        '
        Me.mxModify.Image = CType(resources.GetObject("mxModify.Image"), System.Drawing.Image)
        Me.mxModify.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxModify.Name = "mxModify"
        Me.mxModify.Size = New System.Drawing.Size(240, 38)
        Me.mxModify.Text = "Modifica Dados Secundários"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(237, 6)
        '
        'mxGraVen
        '
        Me.mxGraVen.Image = CType(resources.GetObject("mxGraVen.Image"), System.Drawing.Image)
        Me.mxGraVen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxGraVen.Name = "mxGraVen"
        Me.mxGraVen.Size = New System.Drawing.Size(240, 38)
        Me.mxGraVen.Text = "Gráfico de Vendas"
        '
        'mxTotVen
        '
        Me.mxTotVen.Image = CType(resources.GetObject("mxTotVen.Image"), System.Drawing.Image)
        Me.mxTotVen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxTotVen.Name = "mxTotVen"
        Me.mxTotVen.Size = New System.Drawing.Size(240, 38)
        Me.mxTotVen.Text = "Total de Vendas"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(237, 6)
        '
        'PesquisaToolStripMenuItem
        '
        Me.PesquisaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxFindNum, Me.mxFindCli, Me.mxFindDate})
        Me.PesquisaToolStripMenuItem.Image = CType(resources.GetObject("PesquisaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PesquisaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PesquisaToolStripMenuItem.Name = "PesquisaToolStripMenuItem"
        Me.PesquisaToolStripMenuItem.Size = New System.Drawing.Size(240, 38)
        Me.PesquisaToolStripMenuItem.Text = "Pesquisa"
        '
        'mxFindNum
        '
        Me.mxFindNum.Name = "mxFindNum"
        Me.mxFindNum.Size = New System.Drawing.Size(118, 22)
        Me.mxFindNum.Text = "Número"
        '
        'mxFindCli
        '
        Me.mxFindCli.Name = "mxFindCli"
        Me.mxFindCli.Size = New System.Drawing.Size(118, 22)
        Me.mxFindCli.Text = "Cliente"
        '
        'mxFindDate
        '
        Me.mxFindDate.Name = "mxFindDate"
        Me.mxFindDate.Size = New System.Drawing.Size(118, 22)
        Me.mxFindDate.Text = "Data"
        '
        'SequênciaDeVisualizaçãoToolStripMenuItem
        '
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxSeqNum, Me.mxSeqCli, Me.mxSeqDate})
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Image = CType(resources.GetObject("SequênciaDeVisualizaçãoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Name = "SequênciaDeVisualizaçãoToolStripMenuItem"
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Size = New System.Drawing.Size(240, 38)
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Text = "Sequência de Visualização"
        '
        'mxSeqNum
        '
        Me.mxSeqNum.Name = "mxSeqNum"
        Me.mxSeqNum.Size = New System.Drawing.Size(118, 22)
        Me.mxSeqNum.Text = "Número"
        '
        'mxSeqCli
        '
        Me.mxSeqCli.Name = "mxSeqCli"
        Me.mxSeqCli.Size = New System.Drawing.Size(118, 22)
        Me.mxSeqCli.Text = "Cliente"
        '
        'mxSeqDate
        '
        Me.mxSeqDate.Name = "mxSeqDate"
        Me.mxSeqDate.Size = New System.Drawing.Size(118, 22)
        Me.mxSeqDate.Text = "Data"
        '
        'mxRecalc
        '
        Me.mxRecalc.Enabled = False
        Me.mxRecalc.Image = CType(resources.GetObject("mxRecalc.Image"), System.Drawing.Image)
        Me.mxRecalc.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxRecalc.Name = "mxRecalc"
        Me.mxRecalc.Size = New System.Drawing.Size(240, 38)
        Me.mxRecalc.Text = "Recalcula Documento"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(237, 6)
        '
        'mxContaCorr
        '
        Me.mxContaCorr.Image = CType(resources.GetObject("mxContaCorr.Image"), System.Drawing.Image)
        Me.mxContaCorr.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxContaCorr.Name = "mxContaCorr"
        Me.mxContaCorr.Size = New System.Drawing.Size(240, 38)
        Me.mxContaCorr.Text = "Conta Corrente"
        '
        'mxGenerica
        '
        Me.mxGenerica.Image = CType(resources.GetObject("mxGenerica.Image"), System.Drawing.Image)
        Me.mxGenerica.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxGenerica.Name = "mxGenerica"
        Me.mxGenerica.Size = New System.Drawing.Size(240, 38)
        Me.mxGenerica.Text = "Informação Genérica"
        '
        'mxNotes
        '
        Me.mxNotes.Image = CType(resources.GetObject("mxNotes.Image"), System.Drawing.Image)
        Me.mxNotes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxNotes.Name = "mxNotes"
        Me.mxNotes.Size = New System.Drawing.Size(240, 38)
        Me.mxNotes.Text = "Notas "
        '
        'mxHash
        '
        Me.mxHash.Image = CType(resources.GetObject("mxHash.Image"), System.Drawing.Image)
        Me.mxHash.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxHash.Name = "mxHash"
        Me.mxHash.Size = New System.Drawing.Size(240, 38)
        Me.mxHash.Text = "Hash Teste"
        '
        'SubMenu3
        '
        Me.SubMenu3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FaturaToolStripMenuItem, Me.GuiaDeRemessaToolStripMenuItem, Me.ToolStripSeparator1, Me.NotaDeCréditoToolStripMenuItem, Me.NotaDeDébitoToolStripMenuItem, Me.FaturaProformaToolStripMenuItem, Me.GuiaDeTransporteToolStripMenuItem, Me.ToolStripSeparator2, Me.VendaADinheiroToolStripMenuItem})
        Me.SubMenu3.Name = "SubMenu3"
        Me.SubMenu3.Size = New System.Drawing.Size(191, 170)
        '
        'FaturaToolStripMenuItem
        '
        Me.FaturaToolStripMenuItem.Name = "FaturaToolStripMenuItem"
        Me.FaturaToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.FaturaToolStripMenuItem.Text = "Fatura"
        '
        'GuiaDeRemessaToolStripMenuItem
        '
        Me.GuiaDeRemessaToolStripMenuItem.Name = "GuiaDeRemessaToolStripMenuItem"
        Me.GuiaDeRemessaToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.GuiaDeRemessaToolStripMenuItem.Text = "Guia de Remessa"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(187, 6)
        '
        'NotaDeCréditoToolStripMenuItem
        '
        Me.NotaDeCréditoToolStripMenuItem.Name = "NotaDeCréditoToolStripMenuItem"
        Me.NotaDeCréditoToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.NotaDeCréditoToolStripMenuItem.Text = "Nota de Crédito"
        '
        'NotaDeDébitoToolStripMenuItem
        '
        Me.NotaDeDébitoToolStripMenuItem.Name = "NotaDeDébitoToolStripMenuItem"
        Me.NotaDeDébitoToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.NotaDeDébitoToolStripMenuItem.Text = "Nota de Débito"
        '
        'FaturaProformaToolStripMenuItem
        '
        Me.FaturaProformaToolStripMenuItem.Name = "FaturaProformaToolStripMenuItem"
        Me.FaturaProformaToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.FaturaProformaToolStripMenuItem.Text = "Fatura Proforma"
        '
        'GuiaDeTransporteToolStripMenuItem
        '
        Me.GuiaDeTransporteToolStripMenuItem.Name = "GuiaDeTransporteToolStripMenuItem"
        Me.GuiaDeTransporteToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.GuiaDeTransporteToolStripMenuItem.Text = "Guia de Transporte"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(187, 6)
        '
        'VendaADinheiroToolStripMenuItem
        '
        Me.VendaADinheiroToolStripMenuItem.Name = "VendaADinheiroToolStripMenuItem"
        Me.VendaADinheiroToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.VendaADinheiroToolStripMenuItem.Text = "Fatura Recibo (Fatura)"
        '
        'PCF180_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1344, 748)
        Me.Controls.Add(Me.C1Sizer1)
        Me.Controls.Add(Me.VScroll1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Top)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCF180_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Faturação"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.MainMenu01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel5.ResumeLayout(False)
        Me.NicePanel5.PerformLayout()
        CType(Me.sCopias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Context180X.ResumeLayout(False)
        Me.SubMenu3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
