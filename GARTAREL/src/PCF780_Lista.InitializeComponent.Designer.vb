Partial Class PCF780_Lista
    Inherits System.Windows.Forms.Form

    'NOTA: O procedimento que se segue é requerido pelo Windows Form Designer
    'Pode ser modificado utilizando o Windows Form Designer.  
    'Não o modifique utilizando o editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim NavigatorStyle7 As PureComponents.Navigator.NavigatorStyle = New PureComponents.Navigator.NavigatorStyle
        Dim GroupStyle7 As PureComponents.Navigator.GroupStyle = New PureComponents.Navigator.GroupStyle
        Dim TreeStyle7 As PureComponents.Navigator.TreeStyle = New PureComponents.Navigator.TreeStyle
        Dim NodeStyle9 As PureComponents.Navigator.NodeStyle = New PureComponents.Navigator.NodeStyle
        Dim NodeBackgroundStyle29 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle30 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle31 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle32 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF780_Lista))
        Dim UltraToolbar13 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu02")
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miFactFor")
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim PopupMenuTool21 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miFactFor")
        Dim PopupMenuTool22 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim PopupMenuTool23 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa1")
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa2")
        Dim ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa3")
        Dim ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCForn")
        Dim ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCLetras")
        Dim ButtonTool98 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCDiv")
        Dim ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalForn")
        Dim ButtonTool100 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalLetras")
        Dim ButtonTool101 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalDiv")
        Dim ButtonTool102 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAtrazos")
        Dim ButtonTool107 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool31 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim ButtonTool108 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool109 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool110 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool32 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool111 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool112 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool113 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool33 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool114 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool115 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool116 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool117 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDesc")
        Dim ButtonTool118 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim ButtonTool119 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool120 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim StateButtonTool4 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool121 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool122 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool123 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool124 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDesc")
        Dim ButtonTool125 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool126 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool127 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseMemos")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool34 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim ButtonTool128 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool129 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool130 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim ButtonTool131 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool132 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim ButtonTool133 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool134 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool135 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool136 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool137 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool35 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim ButtonTool138 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool139 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool140 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool141 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool142 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool143 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool144 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool145 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool146 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool36 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim ButtonTool147 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool148 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool149 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool150 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool151 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool152 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool153 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool154 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool155 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool156 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool157 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim ButtonTool158 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim StateButtonTool5 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool159 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool160 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool161 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa1")
        Dim ButtonTool162 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa2")
        Dim ButtonTool163 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa3")
        Dim ButtonTool164 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCForn")
        Dim ButtonTool165 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCLetras")
        Dim ButtonTool166 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCDiv")
        Dim ButtonTool167 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalForn")
        Dim ButtonTool168 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalLetras")
        Dim ButtonTool169 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalDiv")
        Dim ButtonTool170 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAtrazos")
        Dim ButtonTool171 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool172 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool173 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool174 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Dim UltraToolbar14 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool175 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim ButtonTool176 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim ButtonTool177 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim ButtonTool178 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim ButtonTool179 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool180 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim ButtonTool181 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool182 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool183 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool184 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim ButtonTool185 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim ButtonTool186 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool187 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim ButtonTool188 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool189 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim ButtonTool190 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool191 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool192 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool193 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool194 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool195 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool196 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool197 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool198 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool199 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool200 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool201 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool202 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool203 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool204 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool205 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Me.eBar = New PureComponents.Navigator.Navigator
        Me.Group1 = New PureComponents.Navigator.Group
        Me.Group2 = New PureComponents.Navigator.Group
        Me.Group3 = New PureComponents.Navigator.Group
        Me.Group4 = New PureComponents.Navigator.Group
        Me.Group5 = New PureComponents.Navigator.Group
        Me.Group6 = New PureComponents.Navigator.Group
        Me.Group7 = New PureComponents.Navigator.Group
        Me.Group8 = New PureComponents.Navigator.Group
        Me.Node1 = New PureComponents.Navigator.Node
        Me.Node2 = New PureComponents.Navigator.Node
        Me.Node3 = New PureComponents.Navigator.Node
        Me.Node4 = New PureComponents.Navigator.Node
        Me.Group9 = New PureComponents.Navigator.Group
        Me.miDelete = New System.Windows.Forms.MenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me._PCF780_Lista_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.MainMenu07 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCF780_Lista_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCF780_Lista_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Teste2_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Teste2_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Teste2_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.miFindDate2 = New System.Windows.Forms.MenuItem
        Me.miFindCli2 = New System.Windows.Forms.MenuItem
        Me.Context780 = New System.Windows.Forms.ContextMenu
        Me.miView = New System.Windows.Forms.MenuItem
        Me.miMod = New System.Windows.Forms.MenuItem
        Me.MenuItem79 = New System.Windows.Forms.MenuItem
        Me.miPrint = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.miFind = New System.Windows.Forms.MenuItem
        Me.miFindDoc = New System.Windows.Forms.MenuItem
        Me.miFindFor = New System.Windows.Forms.MenuItem
        Me.miFindDate = New System.Windows.Forms.MenuItem
        Me.miSeq = New System.Windows.Forms.MenuItem
        Me.miSeqDoc = New System.Windows.Forms.MenuItem
        Me.miSeqFor = New System.Windows.Forms.MenuItem
        Me.miSeqDate = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.miCCor = New System.Windows.Forms.MenuItem
        Me.miFindEnc2 = New System.Windows.Forms.MenuItem
        Me.SubMenu2 = New System.Windows.Forms.ContextMenu
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9})
        Me.eBar.Location = New System.Drawing.Point(0, 92)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 632)
        NavigatorStyle7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupStyle7.BackFadeColor = System.Drawing.Color.White
        GroupStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        GroupStyle7.HoverBackFadeColor = System.Drawing.Color.White
        GroupStyle7.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupStyle7.IconBackFadeColor = System.Drawing.Color.White
        GroupStyle7.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupStyle7.IconHoverBackFadeColor = System.Drawing.Color.White
        GroupStyle7.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupStyle7.IconSelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle7.Parent = Nothing
        GroupStyle7.SelectedBackColor = System.Drawing.Color.White
        GroupStyle7.SelectedBackFadeColor = System.Drawing.Color.White
        TreeStyle7.AutoCollapse = True
        TreeStyle7.HighlightSelectedPath = True
        TreeStyle7.LineColor = System.Drawing.Color.DarkGray
        TreeStyle7.LineStyle = PureComponents.Navigator.LineStyle.Dashed
        NodeStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle9.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(255, Byte), Integer))
        NodeStyle9.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeStyle7.NodeStyle = NodeStyle9
        TreeStyle7.Parent = Nothing
        TreeStyle7.ShowPlusMinus = False
        GroupStyle7.TreeStyle = TreeStyle7
        NavigatorStyle7.DefaultGroupStyle = GroupStyle7
        NavigatorStyle7.GroupSize = PureComponents.Navigator.GroupSize.Large
        NavigatorStyle7.Parent = Me.eBar
        Me.eBar.Style = NavigatorStyle7
        Me.eBar.TabIndex = 193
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
        Me.Group8.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Node1, Me.Node2, Me.Node3, Me.Node4})
        Me.Group8.Text = "Pagamentos"
        '
        'Node1
        '
        Me.Node1._Navigator = Me.eBar
        Me.Node1._Order = 0
        Me.Node1.BackgroundStyle = NodeBackgroundStyle29
        Me.Node1.Group = Me.Group8
        Me.Node1.Navigator = Me.eBar
        Me.Node1.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Manual
        Me.Node1.Parent = Nothing
        Me.Node1.Text = "Todos"
        '
        'Node2
        '
        Me.Node2._Navigator = Me.eBar
        Me.Node2._Order = 1
        Me.Node2.BackgroundStyle = NodeBackgroundStyle30
        Me.Node2.Group = Me.Group8
        Me.Node2.Navigator = Me.eBar
        Me.Node2.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Manual
        Me.Node2.Parent = Nothing
        Me.Node2.Text = "Fornecedores"
        '
        'Node3
        '
        Me.Node3._Navigator = Me.eBar
        Me.Node3._Order = 2
        Me.Node3.BackgroundStyle = NodeBackgroundStyle31
        Me.Node3.Group = Me.Group8
        Me.Node3.Navigator = Me.eBar
        Me.Node3.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Manual
        Me.Node3.Parent = Nothing
        Me.Node3.Text = "Letras"
        '
        'Node4
        '
        Me.Node4._Navigator = Me.eBar
        Me.Node4._Order = 3
        Me.Node4.BackgroundStyle = NodeBackgroundStyle32
        Me.Node4.Group = Me.Group8
        Me.Node4.Navigator = Me.eBar
        Me.Node4.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Manual
        Me.Node4.Parent = Nothing
        Me.Node4.Text = "Diversos"
        '
        'Group9
        '
        Me.Group9.Navigator = Me.eBar
        Me.Group9.Text = "A Pagar"
        '
        'miDelete
        '
        Me.miDelete.Index = 2
        Me.miDelete.Text = "Elimina"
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
        Me.Grid1.BackColor = System.Drawing.Color.Lavender
        Me.Grid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Raised
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.Location = New System.Drawing.Point(188, 92)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 30
        Me.Grid1.Rows.DefaultSize = 18
        Me.Grid1.Rows.MaxSize = 25
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(1081, 632)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 182
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2003
        '
        '_PCF780_Lista_Toolbars_Dock_Area_Top
        '
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.Name = "_PCF780_Lista_Toolbars_Dock_Area_Top"
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1288, 28)
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu07
        '
        'MainMenu07
        '
        Me.MainMenu07.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.MainMenu07.DesignerFlags = 1
        Me.MainMenu07.DockWithinContainer = Me
        Me.MainMenu07.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenu07.LockToolbars = True
        Me.MainMenu07.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Slide
        Me.MainMenu07.ShowFontNamesInFont = False
        Me.MainMenu07.ShowFullMenusDelay = 500
        Me.MainMenu07.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2003
        UltraToolbar13.DockedColumn = 0
        UltraToolbar13.DockedRow = 0
        UltraToolbar13.IsMainMenuBar = True
        UltraToolbar13.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool9, PopupMenuTool10, PopupMenuTool11, PopupMenuTool12})
        UltraToolbar13.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        UltraToolbar13.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        UltraToolbar13.Text = "Main Menu Fornecedores"
        Me.MainMenu07.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar13})
        Me.MainMenu07.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        PopupMenuTool21.SharedPropsInternal.AllowMultipleInstances = False
        PopupMenuTool21.SharedPropsInternal.Caption = "Opções"
        PopupMenuTool21.SharedPropsInternal.Category = "Options"
        ButtonTool3.InstanceProps.IsFirstInGroup = True
        PopupMenuTool21.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool22, ButtonTool88, ButtonTool3, ButtonTool91, ButtonTool92})
        Appearance17.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        PopupMenuTool23.SharedPropsInternal.AppearancesSmall.Appearance = Appearance17
        PopupMenuTool23.SharedPropsInternal.Caption = "Impressão de Mapas"
        PopupMenuTool23.SharedPropsInternal.Category = "Options"
        ButtonTool95.InstanceProps.RecentlyUsed = False
        ButtonTool96.InstanceProps.IsFirstInGroup = True
        ButtonTool99.InstanceProps.IsFirstInGroup = True
        ButtonTool102.InstanceProps.IsFirstInGroup = True
        PopupMenuTool23.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool93, ButtonTool94, ButtonTool95, ButtonTool96, ButtonTool97, ButtonTool98, ButtonTool99, ButtonTool100, ButtonTool101, ButtonTool102})
        Appearance15.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        ButtonTool107.SharedPropsInternal.AppearancesSmall.Appearance = Appearance15
        ButtonTool107.SharedPropsInternal.Caption = "Adiciona Cliente"
        ButtonTool107.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool31.SharedPropsInternal.Caption = "Ficheiros Base"
        PopupMenuTool31.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool32.InstanceProps.IsFirstInGroup = True
        PopupMenuTool31.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool108, ButtonTool109, ButtonTool110, PopupMenuTool32})
        Appearance16.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        ButtonTool111.SharedPropsInternal.AppearancesSmall.Appearance = Appearance16
        ButtonTool111.SharedPropsInternal.Caption = "Ficheiro de Clientes"
        ButtonTool111.SharedPropsInternal.Category = "MainMenu"
        ButtonTool111.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        Appearance41.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        ButtonTool112.SharedPropsInternal.AppearancesSmall.Appearance = Appearance41
        ButtonTool112.SharedPropsInternal.Caption = "Ficheiro de Fornecedores"
        ButtonTool112.SharedPropsInternal.Category = "MainMenu"
        ButtonTool112.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F6
        Appearance42.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        ButtonTool113.SharedPropsInternal.AppearancesSmall.Appearance = Appearance42
        ButtonTool113.SharedPropsInternal.Caption = "Ficheiro de Produtos"
        ButtonTool113.SharedPropsInternal.Category = "MainMenu"
        ButtonTool113.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        PopupMenuTool33.SharedPropsInternal.Caption = "Visualiza Tabelas"
        PopupMenuTool33.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool33.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool114, ButtonTool115, ButtonTool116, ButtonTool117, ButtonTool118, ButtonTool119, ButtonTool120, StateButtonTool4, ButtonTool121})
        ButtonTool122.SharedPropsInternal.Caption = "Bancos"
        ButtonTool122.SharedPropsInternal.Category = "MainMenu"
        ButtonTool123.SharedPropsInternal.Caption = "Vendedores"
        ButtonTool123.SharedPropsInternal.Category = "MainMenu"
        ButtonTool124.SharedPropsInternal.Caption = "Descontos"
        ButtonTool124.SharedPropsInternal.Category = "MainMenu"
        ButtonTool125.SharedPropsInternal.Caption = "Armazéns"
        ButtonTool125.SharedPropsInternal.Category = "MainMenu"
        ButtonTool126.SharedPropsInternal.Caption = "Famílias"
        ButtonTool126.SharedPropsInternal.Category = "MainMenu"
        Appearance43.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        ButtonTool127.SharedPropsInternal.AppearancesSmall.Appearance = Appearance43
        ButtonTool127.SharedPropsInternal.Caption = "Memos/Notas Diversas"
        ButtonTool127.SharedPropsInternal.Category = "MainMenu"
        ButtonTool127.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        PopupMenuTool34.SharedPropsInternal.Caption = "Utilitários"
        PopupMenuTool34.SharedPropsInternal.Category = "MainMenu"
        ButtonTool131.InstanceProps.IsFirstInGroup = True
        ButtonTool134.InstanceProps.IsFirstInGroup = True
        PopupMenuTool34.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool128, ButtonTool129, ButtonTool130, ButtonTool131, ButtonTool132, ButtonTool133, ButtonTool134})
        Appearance18.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        ButtonTool135.SharedPropsInternal.AppearancesSmall.Appearance = Appearance18
        ButtonTool135.SharedPropsInternal.Caption = "Envio de Email"
        ButtonTool135.SharedPropsInternal.Category = "MainMenu"
        Appearance19.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        ButtonTool136.SharedPropsInternal.AppearancesSmall.Appearance = Appearance19
        ButtonTool136.SharedPropsInternal.Caption = "Máquina de Calcular"
        ButtonTool136.SharedPropsInternal.Category = "MainMenu"
        Appearance20.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        ButtonTool137.SharedPropsInternal.AppearancesSmall.Appearance = Appearance20
        ButtonTool137.SharedPropsInternal.Caption = "Calendário"
        ButtonTool137.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool35.SharedPropsInternal.Caption = "Liguagem"
        PopupMenuTool35.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool35.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool138, ButtonTool139, ButtonTool140, ButtonTool141})
        Appearance21.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        ButtonTool142.SharedPropsInternal.AppearancesSmall.Appearance = Appearance21
        ButtonTool142.SharedPropsInternal.Caption = "Português"
        ButtonTool142.SharedPropsInternal.Category = "MainMenu"
        Appearance22.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        ButtonTool143.SharedPropsInternal.AppearancesSmall.Appearance = Appearance22
        ButtonTool143.SharedPropsInternal.Caption = "Inglês"
        ButtonTool143.SharedPropsInternal.Category = "MainMenu"
        Appearance23.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        ButtonTool144.SharedPropsInternal.AppearancesSmall.Appearance = Appearance23
        ButtonTool144.SharedPropsInternal.Caption = "Espanhol"
        ButtonTool144.SharedPropsInternal.Category = "MainMenu"
        Appearance24.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool145.SharedPropsInternal.AppearancesSmall.Appearance = Appearance24
        ButtonTool145.SharedPropsInternal.Caption = "Francês"
        ButtonTool145.SharedPropsInternal.Category = "MainMenu"
        Appearance25.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        ButtonTool146.SharedPropsInternal.AppearancesSmall.Appearance = Appearance25
        ButtonTool146.SharedPropsInternal.Caption = "Localização da Base de Dados"
        ButtonTool146.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool36.SharedPropsInternal.Caption = "Help"
        PopupMenuTool36.SharedPropsInternal.Category = "MainMenu"
        ButtonTool148.InstanceProps.IsFirstInGroup = True
        ButtonTool150.InstanceProps.IsFirstInGroup = True
        PopupMenuTool36.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool147, ButtonTool148, ButtonTool149, ButtonTool150})
        Appearance26.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        ButtonTool151.SharedPropsInternal.AppearancesSmall.Appearance = Appearance26
        ButtonTool151.SharedPropsInternal.Caption = "Manual do Dranovik"
        ButtonTool151.SharedPropsInternal.Category = "MainMenu"
        ButtonTool151.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        Appearance27.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        ButtonTool152.SharedPropsInternal.AppearancesSmall.Appearance = Appearance27
        ButtonTool152.SharedPropsInternal.Caption = "Web Page"
        ButtonTool152.SharedPropsInternal.Category = "MainMenu"
        ButtonTool153.SharedPropsInternal.Caption = "Leia-me (Read Me)"
        ButtonTool153.SharedPropsInternal.Category = "MainMenu"
        Appearance28.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        ButtonTool154.SharedPropsInternal.AppearancesSmall.Appearance = Appearance28
        ButtonTool154.SharedPropsInternal.Caption = "Versão"
        ButtonTool154.SharedPropsInternal.Category = "MainMenu"
        Appearance29.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        ButtonTool155.SharedPropsInternal.AppearancesSmall.Appearance = Appearance29
        ButtonTool155.SharedPropsInternal.Caption = "O Meu Perfíl"
        ButtonTool155.SharedPropsInternal.Category = "MainMenu"
        ButtonTool156.SharedPropsInternal.Caption = "Regiões"
        ButtonTool156.SharedPropsInternal.Category = "MainMenu"
        ButtonTool157.SharedPropsInternal.Caption = "Tipos de Cliente"
        ButtonTool157.SharedPropsInternal.Category = "MainMenu"
        ButtonTool158.SharedPropsInternal.Caption = "Métodos de Pagamento"
        ButtonTool158.SharedPropsInternal.Category = "MainMenu"
        StateButtonTool5.SharedPropsInternal.Caption = "Moedas"
        StateButtonTool5.SharedPropsInternal.Category = "MainMenu"
        Appearance38.Image = 5
        ButtonTool159.SharedPropsInternal.AppearancesSmall.Appearance = Appearance38
        ButtonTool159.SharedPropsInternal.Caption = "Adiciona Fornecedor"
        ButtonTool159.SharedPropsInternal.Category = "MainMenu"
        Appearance39.Image = 14
        ButtonTool160.SharedPropsInternal.AppearancesSmall.Appearance = Appearance39
        ButtonTool160.SharedPropsInternal.Caption = "Adiciona Produto"
        ButtonTool160.SharedPropsInternal.Category = "MainMenu"
        ButtonTool161.SharedPropsInternal.Caption = "Antiguidade de Saldos a Pagar"
        ButtonTool161.SharedPropsInternal.Category = "Options"
        ButtonTool162.SharedPropsInternal.Caption = "Lista de Contas a Pagar"
        ButtonTool162.SharedPropsInternal.Category = "Options"
        ButtonTool163.SharedPropsInternal.Caption = "Lista de Pagamentos Efectuados"
        ButtonTool163.SharedPropsInternal.Category = "Options"
        ButtonTool164.SharedPropsInternal.Caption = "Conta Corrente de Fornecedor"
        ButtonTool164.SharedPropsInternal.Category = "Options"
        ButtonTool165.SharedPropsInternal.Caption = "Conta Corrente de Letras a Pagar"
        ButtonTool165.SharedPropsInternal.Category = "Options"
        ButtonTool166.SharedPropsInternal.Caption = "Conta Corrente de Diversos"
        ButtonTool166.SharedPropsInternal.Category = "Options"
        ButtonTool167.SharedPropsInternal.Caption = "Balancete de Fornecedores - C/Fornecedor"
        ButtonTool167.SharedPropsInternal.Category = "Options"
        ButtonTool168.SharedPropsInternal.Caption = "Balancete de Fornecedores - C/Letras"
        ButtonTool168.SharedPropsInternal.Category = "Options"
        ButtonTool169.SharedPropsInternal.Caption = "Balancete de Fornecedores - C/Diversos"
        ButtonTool169.SharedPropsInternal.Category = "Options"
        ButtonTool170.SharedPropsInternal.Caption = "Lista de Pagamentos Atrazados"
        ButtonTool170.SharedPropsInternal.Category = "Options"
        ButtonTool171.SharedPropsInternal.Caption = "Dicionário de Dados"
        ButtonTool172.SharedPropsInternal.Caption = "MiniReport Generator"
        ButtonTool173.SharedPropsInternal.Caption = "Velocidade da Internet"
        ButtonTool174.SharedPropsInternal.Caption = "Envia SMS"
        Me.MainMenu07.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool21, PopupMenuTool23, ButtonTool107, PopupMenuTool31, ButtonTool111, ButtonTool112, ButtonTool113, PopupMenuTool33, ButtonTool122, ButtonTool123, ButtonTool124, ButtonTool125, ButtonTool126, ButtonTool127, PopupMenuTool34, ButtonTool135, ButtonTool136, ButtonTool137, PopupMenuTool35, ButtonTool142, ButtonTool143, ButtonTool144, ButtonTool145, ButtonTool146, PopupMenuTool36, ButtonTool151, ButtonTool152, ButtonTool153, ButtonTool154, ButtonTool155, ButtonTool156, ButtonTool157, ButtonTool158, StateButtonTool5, ButtonTool159, ButtonTool160, ButtonTool161, ButtonTool162, ButtonTool163, ButtonTool164, ButtonTool165, ButtonTool166, ButtonTool167, ButtonTool168, ButtonTool169, ButtonTool170, ButtonTool171, ButtonTool172, ButtonTool173, ButtonTool174})
        '
        '_PCF780_Lista_Toolbars_Dock_Area_Bottom
        '
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 724)
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.Name = "_PCF780_Lista_Toolbars_Dock_Area_Bottom"
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1288, 0)
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenu07
        '
        '_PCF780_Lista_Toolbars_Dock_Area_Left
        '
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 28)
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.Name = "_PCF780_Lista_Toolbars_Dock_Area_Left"
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 696)
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenu07
        '
        '_PCF780_Lista_Toolbars_Dock_Area_Right
        '
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1288, 28)
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.Name = "_PCF780_Lista_Toolbars_Dock_Area_Right"
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 696)
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenu07
        '
        'Toolbar1
        '
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.Panel1
        Me.Toolbar1.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar1.LockToolbars = True
        Me.Toolbar1.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Fade
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2000
        UltraToolbar14.DockedColumn = 0
        UltraToolbar14.DockedRow = 0
        UltraToolbar14.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool175, ButtonTool176, ButtonTool177, ButtonTool178, ButtonTool179, ButtonTool180, ButtonTool181, ButtonTool182, ButtonTool183, ButtonTool184, ButtonTool185, ButtonTool186, ButtonTool187, ButtonTool188, ButtonTool189})
        UltraToolbar14.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        UltraToolbar14.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.Below
        UltraToolbar14.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar14})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.None
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        ButtonTool190.SharedPropsInternal.AllowMultipleInstances = False
        Appearance30.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        ButtonTool190.SharedPropsInternal.AppearancesLarge.Appearance = Appearance30
        ButtonTool190.SharedPropsInternal.Caption = "Ajuda"
        ButtonTool190.SharedPropsInternal.ToolTipText = "Documentação online"
        Appearance31.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        ButtonTool191.SharedPropsInternal.AppearancesLarge.Appearance = Appearance31
        ButtonTool191.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool191.SharedPropsInternal.ToolTipText = "Página Anterior"
        Appearance32.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool192.SharedPropsInternal.AppearancesLarge.Appearance = Appearance32
        ButtonTool192.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool192.SharedPropsInternal.ToolTipText = "Página Seguinte"
        Appearance33.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool193.SharedPropsInternal.AppearancesLarge.Appearance = Appearance33
        ButtonTool193.SharedPropsInternal.Caption = "Cli"
        ButtonTool193.SharedPropsInternal.ToolTipText = "Ficheiro de Clientes"
        Appearance34.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool194.SharedPropsInternal.AppearancesLarge.Appearance = Appearance34
        ButtonTool194.SharedPropsInternal.Caption = "Saída"
        ButtonTool194.SharedPropsInternal.ToolTipText = "Saída do programa"
        Appearance35.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool195.SharedPropsInternal.AppearancesLarge.Appearance = Appearance35
        ButtonTool195.SharedPropsInternal.Caption = "Forn"
        ButtonTool195.SharedPropsInternal.ToolTipText = "Ficheiro de Fornecedores"
        Appearance36.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool196.SharedPropsInternal.AppearancesLarge.Appearance = Appearance36
        ButtonTool196.SharedPropsInternal.Caption = "Prod"
        ButtonTool196.SharedPropsInternal.ToolTipText = "Ficheiro de Produtos"
        Appearance37.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool197.SharedPropsInternal.AppearancesLarge.Appearance = Appearance37
        ButtonTool197.SharedPropsInternal.Caption = "Calc"
        ButtonTool197.SharedPropsInternal.ToolTipText = "Calculadora"
        Appearance40.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool198.SharedPropsInternal.AppearancesLarge.Appearance = Appearance40
        ButtonTool198.SharedPropsInternal.Caption = "Calº"
        ButtonTool198.SharedPropsInternal.ToolTipText = "Calendário"
        Appearance44.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool199.SharedPropsInternal.AppearancesLarge.Appearance = Appearance44
        ButtonTool199.SharedPropsInternal.Caption = "Menu"
        ButtonTool199.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance45.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool200.SharedPropsInternal.AppearancesLarge.Appearance = Appearance45
        ButtonTool200.SharedPropsInternal.Caption = "Email"
        ButtonTool200.SharedPropsInternal.ToolTipText = "Envio de Email através do Outlook"
        Appearance48.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool201.SharedPropsInternal.AppearancesLarge.Appearance = Appearance48
        ButtonTool201.SharedPropsInternal.Caption = "Scanner"
        ButtonTool201.SharedPropsInternal.ToolTipText = "Arquivo Electronico de Documentos"
        Appearance49.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool202.SharedPropsInternal.AppearancesLarge.Appearance = Appearance49
        ButtonTool202.SharedPropsInternal.Caption = "Orç Rápido"
        ButtonTool202.SharedPropsInternal.ToolTipText = "Ecrã de Orçamento Rápido"
        Appearance50.Image = CType(resources.GetObject("Appearance46.Image"), Object)
        ButtonTool203.SharedPropsInternal.AppearancesLarge.Appearance = Appearance50
        ButtonTool203.SharedPropsInternal.Caption = "CRM"
        ButtonTool203.SharedPropsInternal.ToolTipText = "Gestão de Actividades de Clientes"
        Appearance51.Image = CType(resources.GetObject("Appearance47.Image"), Object)
        ButtonTool204.SharedPropsInternal.AppearancesLarge.Appearance = Appearance51
        ButtonTool204.SharedPropsInternal.Caption = "Agenda"
        ButtonTool204.SharedPropsInternal.ToolTipText = "Agenda Pessoal"
        Appearance52.Image = CType(resources.GetObject("Appearance48.Image"), Object)
        ButtonTool205.SharedPropsInternal.AppearancesLarge.Appearance = Appearance52
        ButtonTool205.SharedPropsInternal.Caption = "Teclado"
        ButtonTool205.SharedPropsInternal.ToolTipText = "Teclado Virtual no ecrã"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool190, ButtonTool191, ButtonTool192, ButtonTool193, ButtonTool194, ButtonTool195, ButtonTool196, ButtonTool197, ButtonTool198, ButtonTool199, ButtonTool200, ButtonTool201, ButtonTool202, ButtonTool203, ButtonTool204, ButtonTool205})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Left)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Right)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Top)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Bottom)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1288, 64)
        Me.Panel1.TabIndex = 185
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
        Me._Panel1_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1288, 63)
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
        Me._Panel1_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1288, 63)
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
        Me._Panel1_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1288, 0)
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
        Me._Teste2_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1288, 0)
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
        Me._Teste2_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1288, 28)
        Me._Teste2_Toolbars_Dock_Area_Right.Name = "_Teste2_Toolbars_Dock_Area_Right"
        Me._Teste2_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 696)
        Me._Teste2_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        'miFindDate2
        '
        Me.miFindDate2.Index = 2
        Me.miFindDate2.Text = "Data"
        '
        'miFindCli2
        '
        Me.miFindCli2.Index = 1
        Me.miFindCli2.Text = "Fornecedor"
        '
        'Context780
        '
        Me.Context780.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miView, Me.miMod, Me.miDelete, Me.MenuItem79, Me.miPrint, Me.MenuItem1, Me.miFind, Me.miSeq, Me.MenuItem5, Me.miCCor})
        '
        'miView
        '
        Me.miView.Index = 0
        Me.miView.Text = "Visualiza Detalhes"
        '
        'miMod
        '
        Me.miMod.Index = 1
        Me.miMod.Text = "Modifica"
        '
        'MenuItem79
        '
        Me.MenuItem79.Index = 3
        Me.MenuItem79.Text = "-"
        '
        'miPrint
        '
        Me.miPrint.Index = 4
        Me.miPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem3})
        Me.miPrint.Text = "&Imprime Confirmação de Pagamento"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "Sem Cheque"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "Com Cheque"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 5
        Me.MenuItem1.Text = "-"
        '
        'miFind
        '
        Me.miFind.Index = 6
        Me.miFind.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindDoc, Me.miFindFor, Me.miFindDate})
        Me.miFind.Text = "&Pesquisa"
        '
        'miFindDoc
        '
        Me.miFindDoc.Index = 0
        Me.miFindDoc.Text = "Documento"
        '
        'miFindFor
        '
        Me.miFindFor.Index = 1
        Me.miFindFor.Text = "Conta"
        '
        'miFindDate
        '
        Me.miFindDate.Index = 2
        Me.miFindDate.Text = "Data"
        '
        'miSeq
        '
        Me.miSeq.Index = 7
        Me.miSeq.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miSeqDoc, Me.miSeqFor, Me.miSeqDate})
        Me.miSeq.Text = "&Sequência de Visualização"
        '
        'miSeqDoc
        '
        Me.miSeqDoc.Index = 0
        Me.miSeqDoc.Text = "Documento"
        '
        'miSeqFor
        '
        Me.miSeqFor.Index = 1
        Me.miSeqFor.Text = "Conta"
        '
        'miSeqDate
        '
        Me.miSeqDate.Index = 2
        Me.miSeqDate.Text = "Data"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 8
        Me.MenuItem5.Text = "-"
        '
        'miCCor
        '
        Me.miCCor.Index = 9
        Me.miCCor.Text = "Conta Corrente"
        '
        'miFindEnc2
        '
        Me.miFindEnc2.Index = 0
        Me.miFindEnc2.Text = "Número"
        '
        'SubMenu2
        '
        Me.SubMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindEnc2, Me.miFindCli2, Me.miFindDate2})
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 724)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance53.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        UltraStatusPanel1.Appearance = Appearance53
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.DateTime
        Appearance54.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        UltraStatusPanel2.Appearance = Appearance54
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Custom
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.ShowLockStatus
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.ShowLockStatus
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
        Me.StatusBar1.Size = New System.Drawing.Size(1288, 24)
        Me.StatusBar1.TabIndex = 190
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VScroll1.Location = New System.Drawing.Point(1269, 92)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(19, 632)
        Me.VScroll1.TabIndex = 184
        '
        'PCF780_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1288, 748)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.eBar)
        Me.Controls.Add(Me.VScroll1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._PCF780_Lista_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCF780_Lista_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCF780_Lista_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCF780_Lista_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.StatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCF780_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista de Pagamentos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
