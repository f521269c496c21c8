Partial Class PCFPRO_Generic_Info_Mig
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRO_Generic_Info_Mig))
        Dim PanelStyle7 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle7 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle13 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle14 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente/Forn", 0)
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 1)
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Documento", 2)
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quant", 3)
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unit", 4)
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor", 5)
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 6)
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Doc", 7)
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc1", 8)
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc2", 9)
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc3", 10)
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc4", 11)
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle8 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle8 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle15 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle16 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Encomenda", 0)
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forn", 1)
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 2)
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 3)
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entrega", 4)
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Embala", 5)
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quantidade", 6)
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entregue", 7)
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Falta", 8)
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle9 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle9 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle17 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle18 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Encomenda", 0)
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente", 1)
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 2)
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 3)
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entrega", 4)
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Embala", 5)
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quantidade", 6)
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entregue", 7)
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Falta", 8)
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage6 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage11 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage12 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle10 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle10 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle19 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle20 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Orçamento", 0)
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente", 1)
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 2)
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 3)
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sit", 4)
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quantidade", 5)
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço", 6)
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Custo", 7)
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Origem", 8, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desconto", 9)
        Dim ContainerImage7 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage13 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage14 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle11 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle11 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle21 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle22 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage8 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage15 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage16 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle12 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle12 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle23 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle24 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraGridBand12 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Matricula", 0)
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inicial", 1)
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Actual", 2, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 3)
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Res", 4)
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage9 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage17 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage18 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle13 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle13 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle25 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle26 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LabelStyle1 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle3 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle4 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle5 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle6 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim UltraGridBand13 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 0)
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Docum", 2)
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço", 3)
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Código", 4)
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 5)
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quant", 6)
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage10 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage19 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage20 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle14 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle14 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle27 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle28 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.PFicha = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.npMov = New PureComponents.NicePanel.NicePanel
        Me.GridMov = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.npEit = New PureComponents.NicePanel.NicePanel
        Me.GridEncFor = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.npIcl = New PureComponents.NicePanel.NicePanel
        Me.GridEncCli = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.npIte = New PureComponents.NicePanel.NicePanel
        Me.GridOrc = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.npFab = New PureComponents.NicePanel.NicePanel
        Me.GridUltPec = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.GridUltBob = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.sTotFab = New System.Windows.Forms.TextBox
        Me.GridStkFab = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.npBob = New PureComponents.NicePanel.NicePanel
        Me.sTot1 = New System.Windows.Forms.TextBox
        Me.GridBob = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.PNotas = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.npUltPrc = New PureComponents.NicePanel.NicePanel
        Me.sEnc = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sOrc = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sGr = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.U1 = New PureComponents.EntrySet.Controls.Label
        Me.U2 = New PureComponents.EntrySet.Controls.Label
        Me.U3 = New PureComponents.EntrySet.Controls.Label
        Me.U6 = New PureComponents.EntrySet.Controls.Label
        Me.U5 = New PureComponents.EntrySet.Controls.Label
        Me.U4 = New PureComponents.EntrySet.Controls.Label
        Me.GridUltPrc = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.NicePanel00 = New PureComponents.NicePanel.NicePanel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.rbTodos = New System.Windows.Forms.RadioButton
        Me.rbOne = New System.Windows.Forms.RadioButton
        Me.Label12 = New System.Windows.Forms.Label
        Me.sStkVirtual = New AxPOWEREDITLib.AxPowerEdit
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.Label8 = New System.Windows.Forms.Label
        Me.sNotes = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sCli2 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        Me.sEncFor = New AxPOWEREDITLib.AxPowerEdit
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.Label61 = New System.Windows.Forms.Label
        Me.sEncCli = New AxPOWEREDITLib.AxPowerEdit
        Me.sWarn = New AxPOWEREDITLib.AxPowerEdit
        Me.sStkAct2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.sEPmc = New AxPOWEREDITLib.AxPowerEdit
        Me.sRefGen = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.sBarras = New AxPOWEREDITLib.AxPowerEdit
        Me.sVen6E = New AxPOWEREDITLib.AxPowerEdit
        Me.sRef = New AxPOWEREDITLib.AxPowerEdit
        Me.sVen5E = New AxPOWEREDITLib.AxPowerEdit
        Me.sName = New AxPOWEREDITLib.AxPowerEdit
        Me.sVen4E = New AxPOWEREDITLib.AxPowerEdit
        Me.sProduct = New AxPOWEREDITLib.AxPowerEdit
        Me.sVen3E = New AxPOWEREDITLib.AxPowerEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.sVen2E = New AxPOWEREDITLib.AxPowerEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.sVen1E = New AxPOWEREDITLib.AxPowerEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.UltraPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PFicha.SuspendLayout()
        Me.npMov.SuspendLayout()
        CType(Me.GridMov, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npEit.SuspendLayout()
        CType(Me.GridEncFor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npIcl.SuspendLayout()
        CType(Me.GridEncCli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npIte.SuspendLayout()
        CType(Me.GridOrc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npFab.SuspendLayout()
        CType(Me.GridUltPec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridUltBob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridStkFab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npBob.SuspendLayout()
        CType(Me.GridBob, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNotas.SuspendLayout()
        Me.npUltPrc.SuspendLayout()
        CType(Me.sEnc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridUltPrc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel00.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStkVirtual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCli2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEncFor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEncCli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sWarn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStkAct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEPmc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRefGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBarras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen6E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen5E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen4E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen3E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen2E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PFicha
        '
        Me.PFicha.Controls.Add(Me.npMov)
        Me.PFicha.Controls.Add(Me.npEit)
        Me.PFicha.Controls.Add(Me.npIcl)
        Me.PFicha.Controls.Add(Me.npIte)
        Me.PFicha.Controls.Add(Me.npFab)
        Me.PFicha.Controls.Add(Me.npBob)
        Me.PFicha.Location = New System.Drawing.Point(2, 21)
        Me.PFicha.Name = "PFicha"
        Me.PFicha.Size = New System.Drawing.Size(1282, 794)
        '
        'npMov
        '
        Me.npMov.BackColor = System.Drawing.Color.Transparent
        Me.npMov.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage3.Transparency = 50
        Me.npMov.ContainerImage = ContainerImage3
        Me.npMov.ContextMenuButton = False
        Me.npMov.Controls.Add(Me.GridMov)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.npMov.FooterImage = HeaderImage5
        Me.npMov.FooterText = ""
        Me.npMov.FooterVisible = False
        Me.npMov.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.ImageClipArt2
        HeaderImage6.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.npMov.HeaderImage = HeaderImage6
        Me.npMov.HeaderText = "Transacções"
        Me.npMov.IsExpanded = True
        Me.npMov.Location = New System.Drawing.Point(5, 5)
        Me.npMov.Name = "npMov"
        Me.npMov.OriginalFooterVisible = False
        Me.npMov.OriginalHeight = 0
        Me.npMov.Resizable = False
        Me.npMov.Size = New System.Drawing.Size(423, 391)
        ContainerStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle7.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle7.BorderStyle = PureComponents.NicePanel.BorderStyle.Graduated
        ContainerStyle7.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle7.FillStyle = PureComponents.NicePanel.FillStyle.SolidFill
        ContainerStyle7.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle7.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle7.ForeColor = System.Drawing.Color.Black
        ContainerStyle7.Shape = PureComponents.NicePanel.Shape.None
        PanelStyle7.ContainerStyle = ContainerStyle7
        PanelHeaderStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle13.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle13.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle13.FillStyle = PureComponents.NicePanel.FillStyle.GradientVertical
        PanelHeaderStyle13.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle13.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle13.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle13.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle7.FooterStyle = PanelHeaderStyle13
        PanelHeaderStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle14.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle14.FillStyle = PureComponents.NicePanel.FillStyle.GradientHorizontal
        PanelHeaderStyle14.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle14.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle14.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle14.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle7.HeaderStyle = PanelHeaderStyle14
        Me.npMov.Style = PanelStyle7
        Me.npMov.TabIndex = 6
        '
        'GridMov
        '
        Me.GridMov.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridMov.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridBand5.CardSettings.CaptionField = "Doc"
        UltraGridBand5.CardSettings.LabelWidth = 120
        UltraGridBand5.CardSettings.MaxCardAreaCols = 1
        UltraGridBand5.CardSettings.Style = Infragistics.Win.UltraWinGrid.CardStyle.StandardLabels
        UltraGridBand5.CardSettings.Width = 400
        UltraGridColumn45.Header.VisiblePosition = 2
        UltraGridColumn45.Width = 80
        Appearance15.TextHAlignAsString = "Left"
        UltraGridColumn46.CellAppearance = Appearance15
        UltraGridColumn46.Header.VisiblePosition = 0
        UltraGridColumn46.Width = 80
        Appearance16.TextHAlignAsString = "Left"
        UltraGridColumn47.CellAppearance = Appearance16
        UltraGridColumn47.Header.VisiblePosition = 4
        UltraGridColumn47.Width = 80
        UltraGridColumn48.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance17.TextHAlignAsString = "Right"
        UltraGridColumn48.CellAppearance = Appearance17
        UltraGridColumn48.DataType = GetType(Double)
        UltraGridColumn48.Format = "###,###,##0"
        UltraGridColumn48.Header.VisiblePosition = 5
        UltraGridColumn48.Width = 70
        Appearance18.TextHAlignAsString = "Right"
        UltraGridColumn49.CellAppearance = Appearance18
        UltraGridColumn49.DataType = GetType(Double)
        UltraGridColumn49.Format = "####0.00000"
        UltraGridColumn49.Header.VisiblePosition = 6
        UltraGridColumn49.Width = 70
        UltraGridColumn50.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance19.TextHAlignAsString = "Right"
        UltraGridColumn50.CellAppearance = Appearance19
        UltraGridColumn50.DataType = GetType(Double)
        UltraGridColumn50.Format = "###,###,##0.00"
        UltraGridColumn50.Header.VisiblePosition = 11
        UltraGridColumn50.MaskInput = ""
        UltraGridColumn50.Width = 80
        UltraGridColumn51.Header.VisiblePosition = 3
        UltraGridColumn51.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(320, 0)
        UltraGridColumn51.Width = 300
        Appearance20.TextHAlignAsString = "Left"
        UltraGridColumn52.CellAppearance = Appearance20
        UltraGridColumn52.Header.VisiblePosition = 1
        UltraGridColumn52.Width = 30
        UltraGridColumn53.Format = "##0.0"
        UltraGridColumn53.Header.VisiblePosition = 7
        UltraGridColumn53.Width = 50
        UltraGridColumn54.Format = "##0.0"
        UltraGridColumn54.Header.VisiblePosition = 8
        UltraGridColumn54.Width = 50
        UltraGridColumn55.Format = "##0.0"
        UltraGridColumn55.Header.VisiblePosition = 9
        UltraGridColumn55.Width = 50
        UltraGridColumn56.Format = "##0.0"
        UltraGridColumn56.Header.VisiblePosition = 10
        UltraGridColumn56.Width = 50
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56})
        UltraGridBand5.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand5.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand5.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridMov.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.GridMov.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridMov.DisplayLayout.Override.NullText = ""
        Me.GridMov.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridMov.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridMov.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridMov.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridMov.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.GridMov.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridMov.Location = New System.Drawing.Point(6, 47)
        Me.GridMov.Name = "GridMov"
        Me.GridMov.Size = New System.Drawing.Size(412, 337)
        Me.GridMov.TabIndex = 130
        '
        'npEit
        '
        Me.npEit.AllowDrop = True
        Me.npEit.BackColor = System.Drawing.Color.Transparent
        Me.npEit.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage4.Transparency = 50
        Me.npEit.ContainerImage = ContainerImage4
        Me.npEit.ContextMenuButton = False
        Me.npEit.Controls.Add(Me.GridEncFor)
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage7.Image = Nothing
        Me.npEit.FooterImage = HeaderImage7
        Me.npEit.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npEit.FooterVisible = False
        Me.npEit.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage8.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.npEit.HeaderImage = HeaderImage8
        Me.npEit.HeaderText = "Encomendas a Fornecedores"
        Me.npEit.IsExpanded = True
        Me.npEit.Location = New System.Drawing.Point(855, 404)
        Me.npEit.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.NicePanel
        Me.npEit.Name = "npEit"
        Me.npEit.OriginalFooterVisible = False
        Me.npEit.OriginalHeight = 0
        Me.npEit.Resizable = False
        Me.npEit.Size = New System.Drawing.Size(421, 391)
        ContainerStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle8.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle8.BorderStyle = PureComponents.NicePanel.BorderStyle.Graduated
        ContainerStyle8.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle8.FillStyle = PureComponents.NicePanel.FillStyle.SolidFill
        ContainerStyle8.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle8.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle8.ForeColor = System.Drawing.Color.Black
        ContainerStyle8.Shape = PureComponents.NicePanel.Shape.None
        PanelStyle8.ContainerStyle = ContainerStyle8
        PanelHeaderStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle15.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle15.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle15.FillStyle = PureComponents.NicePanel.FillStyle.GradientVertical
        PanelHeaderStyle15.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle15.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle15.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle15.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle8.FooterStyle = PanelHeaderStyle15
        PanelHeaderStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle16.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle16.FillStyle = PureComponents.NicePanel.FillStyle.GradientHorizontal
        PanelHeaderStyle16.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle16.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle16.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle16.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle8.HeaderStyle = PanelHeaderStyle16
        Me.npEit.Style = PanelStyle8
        Me.npEit.TabIndex = 7
        '
        'GridEncFor
        '
        Me.GridEncFor.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridEncFor.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridColumn57.Header.VisiblePosition = 0
        UltraGridColumn57.Width = 70
        UltraGridColumn58.Header.VisiblePosition = 1
        UltraGridColumn58.Width = 70
        UltraGridColumn59.Header.VisiblePosition = 2
        UltraGridColumn59.Width = 200
        Appearance21.TextHAlignAsString = "Center"
        UltraGridColumn60.CellAppearance = Appearance21
        UltraGridColumn60.Header.VisiblePosition = 3
        UltraGridColumn60.Width = 80
        Appearance22.TextHAlignAsString = "Right"
        UltraGridColumn61.CellAppearance = Appearance22
        UltraGridColumn61.Header.VisiblePosition = 4
        UltraGridColumn61.Width = 80
        Appearance23.TextHAlignAsString = "Center"
        UltraGridColumn62.CellAppearance = Appearance23
        UltraGridColumn62.Header.VisiblePosition = 5
        UltraGridColumn62.Width = 50
        Appearance24.TextHAlignAsString = "Right"
        UltraGridColumn63.CellAppearance = Appearance24
        UltraGridColumn63.Header.VisiblePosition = 6
        UltraGridColumn63.Width = 70
        Appearance25.TextHAlignAsString = "Right"
        UltraGridColumn64.CellAppearance = Appearance25
        UltraGridColumn64.Header.VisiblePosition = 7
        UltraGridColumn64.Width = 70
        Appearance26.TextHAlignAsString = "Right"
        UltraGridColumn65.CellAppearance = Appearance26
        UltraGridColumn65.Header.VisiblePosition = 8
        UltraGridColumn65.Width = 70
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65})
        Me.GridEncFor.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.GridEncFor.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridEncFor.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridEncFor.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridEncFor.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GridEncFor.DisplayLayout.Override.MaxSelectedRows = 1
        Me.GridEncFor.DisplayLayout.Override.NullText = ""
        Me.GridEncFor.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridEncFor.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncFor.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncFor.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncFor.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.GridEncFor.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.GridEncFor.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridEncFor.Location = New System.Drawing.Point(8, 48)
        Me.GridEncFor.Name = "GridEncFor"
        Me.GridEncFor.Size = New System.Drawing.Size(405, 337)
        Me.GridEncFor.TabIndex = 0
        '
        'npIcl
        '
        Me.npIcl.AllowDrop = True
        Me.npIcl.BackColor = System.Drawing.Color.Transparent
        Me.npIcl.CollapseButton = False
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage5.Transparency = 50
        Me.npIcl.ContainerImage = ContainerImage5
        Me.npIcl.ContextMenuButton = False
        Me.npIcl.Controls.Add(Me.GridEncCli)
        HeaderImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage9.Image = Nothing
        Me.npIcl.FooterImage = HeaderImage9
        Me.npIcl.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npIcl.FooterVisible = False
        Me.npIcl.ForeColor = System.Drawing.Color.Black
        HeaderImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage10.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.npIcl.HeaderImage = HeaderImage10
        Me.npIcl.HeaderText = "Encomendas de Clientes"
        Me.npIcl.IsExpanded = True
        Me.npIcl.Location = New System.Drawing.Point(431, 405)
        Me.npIcl.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.NicePanel
        Me.npIcl.Name = "npIcl"
        Me.npIcl.OriginalFooterVisible = False
        Me.npIcl.OriginalHeight = 0
        Me.npIcl.Resizable = False
        Me.npIcl.Size = New System.Drawing.Size(421, 391)
        ContainerStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle9.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle9.BorderStyle = PureComponents.NicePanel.BorderStyle.Graduated
        ContainerStyle9.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle9.FillStyle = PureComponents.NicePanel.FillStyle.SolidFill
        ContainerStyle9.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle9.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle9.ForeColor = System.Drawing.Color.Black
        ContainerStyle9.Shape = PureComponents.NicePanel.Shape.None
        PanelStyle9.ContainerStyle = ContainerStyle9
        PanelHeaderStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle17.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle17.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle17.FillStyle = PureComponents.NicePanel.FillStyle.GradientVertical
        PanelHeaderStyle17.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle17.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle17.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle17.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle9.FooterStyle = PanelHeaderStyle17
        PanelHeaderStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle18.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle18.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle18.FillStyle = PureComponents.NicePanel.FillStyle.GradientHorizontal
        PanelHeaderStyle18.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle18.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle18.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle18.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle9.HeaderStyle = PanelHeaderStyle18
        Me.npIcl.Style = PanelStyle9
        Me.npIcl.TabIndex = 4
        '
        'GridEncCli
        '
        Me.GridEncCli.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridEncCli.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridColumn66.Header.VisiblePosition = 5
        UltraGridColumn66.Width = 70
        UltraGridColumn67.Header.VisiblePosition = 1
        UltraGridColumn67.Width = 70
        UltraGridColumn68.Header.VisiblePosition = 2
        UltraGridColumn68.Width = 200
        Appearance27.TextHAlignAsString = "Center"
        UltraGridColumn69.CellAppearance = Appearance27
        UltraGridColumn69.Header.VisiblePosition = 0
        UltraGridColumn69.Width = 80
        Appearance28.TextHAlignAsString = "Right"
        UltraGridColumn70.CellAppearance = Appearance28
        UltraGridColumn70.Header.VisiblePosition = 8
        UltraGridColumn70.Width = 80
        Appearance29.TextHAlignAsString = "Center"
        UltraGridColumn71.CellAppearance = Appearance29
        UltraGridColumn71.Header.VisiblePosition = 4
        UltraGridColumn71.Width = 50
        Appearance30.TextHAlignAsString = "Right"
        UltraGridColumn72.CellAppearance = Appearance30
        UltraGridColumn72.Header.VisiblePosition = 3
        UltraGridColumn72.Width = 70
        Appearance31.TextHAlignAsString = "Right"
        UltraGridColumn73.CellAppearance = Appearance31
        UltraGridColumn73.Header.VisiblePosition = 6
        UltraGridColumn73.Width = 70
        Appearance32.TextHAlignAsString = "Right"
        UltraGridColumn74.CellAppearance = Appearance32
        UltraGridColumn74.Header.VisiblePosition = 7
        UltraGridColumn74.Width = 70
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74})
        Me.GridEncCli.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.GridEncCli.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridEncCli.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridEncCli.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridEncCli.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GridEncCli.DisplayLayout.Override.MaxSelectedRows = 1
        Me.GridEncCli.DisplayLayout.Override.NullText = ""
        Me.GridEncCli.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridEncCli.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncCli.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncCli.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncCli.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.GridEncCli.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.GridEncCli.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridEncCli.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.GridEncCli.Location = New System.Drawing.Point(8, 47)
        Me.GridEncCli.Name = "GridEncCli"
        Me.GridEncCli.Size = New System.Drawing.Size(408, 337)
        Me.GridEncCli.TabIndex = 0
        '
        'npIte
        '
        Me.npIte.BackColor = System.Drawing.Color.Transparent
        Me.npIte.CollapseButton = False
        ContainerImage6.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage6.Image = Nothing
        ContainerImage6.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage6.Transparency = 50
        Me.npIte.ContainerImage = ContainerImage6
        Me.npIte.ContextMenuButton = False
        Me.npIte.Controls.Add(Me.GridOrc)
        HeaderImage11.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage11.Image = Nothing
        Me.npIte.FooterImage = HeaderImage11
        Me.npIte.FooterText = ""
        Me.npIte.FooterVisible = False
        Me.npIte.ForeColor = System.Drawing.Color.Black
        HeaderImage12.ClipArt = PureComponents.NicePanel.ImageClipArt.ImageClipArt2
        HeaderImage12.Image = CType(resources.GetObject("HeaderImage8.Image"), System.Drawing.Image)
        Me.npIte.HeaderImage = HeaderImage12
        Me.npIte.HeaderText = "Orçamentos"
        Me.npIte.IsExpanded = True
        Me.npIte.Location = New System.Drawing.Point(6, 405)
        Me.npIte.Name = "npIte"
        Me.npIte.OriginalFooterVisible = False
        Me.npIte.OriginalHeight = 0
        Me.npIte.Resizable = False
        Me.npIte.Size = New System.Drawing.Size(421, 391)
        ContainerStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle10.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle10.BorderStyle = PureComponents.NicePanel.BorderStyle.Graduated
        ContainerStyle10.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle10.FillStyle = PureComponents.NicePanel.FillStyle.SolidFill
        ContainerStyle10.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle10.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle10.ForeColor = System.Drawing.Color.Black
        ContainerStyle10.Shape = PureComponents.NicePanel.Shape.None
        PanelStyle10.ContainerStyle = ContainerStyle10
        PanelHeaderStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle19.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle19.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle19.FillStyle = PureComponents.NicePanel.FillStyle.GradientVertical
        PanelHeaderStyle19.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle19.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle19.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle19.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle10.FooterStyle = PanelHeaderStyle19
        PanelHeaderStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle20.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle20.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle20.FillStyle = PureComponents.NicePanel.FillStyle.GradientHorizontal
        PanelHeaderStyle20.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle20.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle20.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle20.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle10.HeaderStyle = PanelHeaderStyle20
        Me.npIte.Style = PanelStyle10
        Me.npIte.TabIndex = 3
        '
        'GridOrc
        '
        Me.GridOrc.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridOrc.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridColumn75.Header.VisiblePosition = 8
        UltraGridColumn75.Width = 70
        UltraGridColumn76.Header.VisiblePosition = 1
        UltraGridColumn76.Width = 70
        UltraGridColumn77.Header.VisiblePosition = 2
        UltraGridColumn77.Width = 200
        Appearance33.TextHAlignAsString = "Center"
        UltraGridColumn78.CellAppearance = Appearance33
        UltraGridColumn78.Header.VisiblePosition = 0
        UltraGridColumn78.Width = 80
        Appearance34.TextHAlignAsString = "Right"
        UltraGridColumn79.CellAppearance = Appearance34
        UltraGridColumn79.Header.VisiblePosition = 3
        UltraGridColumn79.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(37, 0)
        UltraGridColumn79.Width = 80
        Appearance35.TextHAlignAsString = "Right"
        UltraGridColumn80.CellAppearance = Appearance35
        UltraGridColumn80.Header.VisiblePosition = 4
        UltraGridColumn80.Width = 70
        Appearance36.TextHAlignAsString = "Right"
        UltraGridColumn81.CellAppearance = Appearance36
        UltraGridColumn81.Header.VisiblePosition = 5
        UltraGridColumn81.Width = 70
        Appearance37.TextHAlignAsString = "Right"
        UltraGridColumn82.CellAppearance = Appearance37
        UltraGridColumn82.Header.VisiblePosition = 6
        UltraGridColumn82.Width = 70
        UltraGridColumn83.Header.VisiblePosition = 7
        UltraGridColumn84.Header.VisiblePosition = 9
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84})
        Me.GridOrc.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.GridOrc.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridOrc.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridOrc.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridOrc.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GridOrc.DisplayLayout.Override.MaxSelectedRows = 1
        Me.GridOrc.DisplayLayout.Override.NullText = ""
        Me.GridOrc.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridOrc.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridOrc.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridOrc.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridOrc.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.GridOrc.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.GridOrc.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridOrc.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.GridOrc.Location = New System.Drawing.Point(6, 47)
        Me.GridOrc.Name = "GridOrc"
        Me.GridOrc.Size = New System.Drawing.Size(413, 337)
        Me.GridOrc.TabIndex = 0
        '
        'npFab
        '
        Me.npFab.BackColor = System.Drawing.Color.Transparent
        Me.npFab.CollapseButton = False
        ContainerImage7.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage7.Image = Nothing
        ContainerImage7.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage7.Transparency = 50
        Me.npFab.ContainerImage = ContainerImage7
        Me.npFab.ContextMenuButton = False
        Me.npFab.Controls.Add(Me.GridUltPec)
        Me.npFab.Controls.Add(Me.GridUltBob)
        Me.npFab.Controls.Add(Me.sTotFab)
        Me.npFab.Controls.Add(Me.GridStkFab)
        HeaderImage13.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage13.Image = Nothing
        Me.npFab.FooterImage = HeaderImage13
        Me.npFab.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npFab.FooterVisible = False
        Me.npFab.ForeColor = System.Drawing.Color.Black
        HeaderImage14.ClipArt = PureComponents.NicePanel.ImageClipArt.ImageClipArt32
        HeaderImage14.Image = CType(resources.GetObject("HeaderImage10.Image"), System.Drawing.Image)
        Me.npFab.HeaderImage = HeaderImage14
        Me.npFab.HeaderText = "Stocks na Fábrica"
        Me.npFab.IsExpanded = True
        Me.npFab.Location = New System.Drawing.Point(666, 5)
        Me.npFab.Name = "npFab"
        Me.npFab.OriginalFooterVisible = False
        Me.npFab.OriginalHeight = 0
        Me.npFab.Resizable = False
        Me.npFab.Size = New System.Drawing.Size(612, 391)
        ContainerStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle11.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle11.BorderStyle = PureComponents.NicePanel.BorderStyle.Graduated
        ContainerStyle11.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle11.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle11.FillStyle = PureComponents.NicePanel.FillStyle.SolidFill
        ContainerStyle11.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle11.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle11.ForeColor = System.Drawing.Color.Black
        ContainerStyle11.Shape = PureComponents.NicePanel.Shape.None
        PanelStyle11.ContainerStyle = ContainerStyle11
        PanelHeaderStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle21.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle21.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle21.FillStyle = PureComponents.NicePanel.FillStyle.GradientVertical
        PanelHeaderStyle21.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle21.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle21.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle21.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle11.FooterStyle = PanelHeaderStyle21
        PanelHeaderStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle22.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle22.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle22.FillStyle = PureComponents.NicePanel.FillStyle.GradientHorizontal
        PanelHeaderStyle22.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle22.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle22.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle22.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle11.HeaderStyle = PanelHeaderStyle22
        Me.npFab.Style = PanelStyle11
        Me.npFab.TabIndex = 5
        '
        'GridUltPec
        '
        Me.GridUltPec.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridUltPec.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridUltPec.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Me.GridUltPec.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Appearance38.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand9.Override.ActiveRowAppearance = Appearance38
        UltraGridBand9.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand9.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand9.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand9.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.GridUltPec.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.GridUltPec.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridUltPec.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GridUltPec.DisplayLayout.Override.NullText = ""
        Me.GridUltPec.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridUltPec.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridUltPec.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridUltPec.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.GridUltPec.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridUltPec.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.GridUltPec.Location = New System.Drawing.Point(394, 231)
        Me.GridUltPec.Name = "GridUltPec"
        Me.GridUltPec.Size = New System.Drawing.Size(212, 152)
        Me.GridUltPec.TabIndex = 5
        Me.GridUltPec.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'GridUltBob
        '
        Me.GridUltBob.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridUltBob.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridUltBob.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Me.GridUltBob.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Appearance39.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand10.Override.ActiveRowAppearance = Appearance39
        UltraGridBand10.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand10.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand10.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand10.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.GridUltBob.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Me.GridUltBob.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridUltBob.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GridUltBob.DisplayLayout.Override.NullText = ""
        Me.GridUltBob.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridUltBob.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridUltBob.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridUltBob.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.GridUltBob.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridUltBob.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.GridUltBob.Location = New System.Drawing.Point(394, 46)
        Me.GridUltBob.Name = "GridUltBob"
        Me.GridUltBob.Size = New System.Drawing.Size(212, 182)
        Me.GridUltBob.TabIndex = 4
        Me.GridUltBob.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'sTotFab
        '
        Me.sTotFab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sTotFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sTotFab.Location = New System.Drawing.Point(201, 12)
        Me.sTotFab.Name = "sTotFab"
        Me.sTotFab.ReadOnly = True
        Me.sTotFab.Size = New System.Drawing.Size(89, 20)
        Me.sTotFab.TabIndex = 0
        Me.sTotFab.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GridStkFab
        '
        Me.GridStkFab.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridStkFab.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridStkFab.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Me.GridStkFab.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Appearance40.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand11.Override.ActiveRowAppearance = Appearance40
        UltraGridBand11.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand11.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand11.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand11.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.GridStkFab.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Me.GridStkFab.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridStkFab.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GridStkFab.DisplayLayout.Override.NullText = ""
        Me.GridStkFab.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridStkFab.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridStkFab.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridStkFab.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.GridStkFab.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridStkFab.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.GridStkFab.Location = New System.Drawing.Point(6, 47)
        Me.GridStkFab.Name = "GridStkFab"
        Me.GridStkFab.Size = New System.Drawing.Size(381, 337)
        Me.GridStkFab.TabIndex = 1
        Me.GridStkFab.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'npBob
        '
        Me.npBob.BackColor = System.Drawing.Color.Transparent
        Me.npBob.CollapseButton = False
        ContainerImage8.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage8.Image = Nothing
        ContainerImage8.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage8.Transparency = 50
        Me.npBob.ContainerImage = ContainerImage8
        Me.npBob.ContextMenuButton = False
        Me.npBob.Controls.Add(Me.sTot1)
        Me.npBob.Controls.Add(Me.GridBob)
        HeaderImage15.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage15.Image = Nothing
        Me.npBob.FooterImage = HeaderImage15
        Me.npBob.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npBob.FooterVisible = False
        Me.npBob.ForeColor = System.Drawing.Color.Black
        HeaderImage16.ClipArt = PureComponents.NicePanel.ImageClipArt.ImageClipArt32
        HeaderImage16.Image = CType(resources.GetObject("HeaderImage12.Image"), System.Drawing.Image)
        Me.npBob.HeaderImage = HeaderImage16
        Me.npBob.HeaderText = "Stocks"
        Me.npBob.IsExpanded = True
        Me.npBob.Location = New System.Drawing.Point(431, 5)
        Me.npBob.Name = "npBob"
        Me.npBob.OriginalFooterVisible = False
        Me.npBob.OriginalHeight = 0
        Me.npBob.Resizable = False
        Me.npBob.Size = New System.Drawing.Size(233, 391)
        ContainerStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle12.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle12.BorderStyle = PureComponents.NicePanel.BorderStyle.Graduated
        ContainerStyle12.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle12.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle12.FillStyle = PureComponents.NicePanel.FillStyle.SolidFill
        ContainerStyle12.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle12.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle12.ForeColor = System.Drawing.Color.Black
        ContainerStyle12.Shape = PureComponents.NicePanel.Shape.None
        PanelStyle12.ContainerStyle = ContainerStyle12
        PanelHeaderStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle23.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle23.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle23.FillStyle = PureComponents.NicePanel.FillStyle.GradientVertical
        PanelHeaderStyle23.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle23.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle23.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle23.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle12.FooterStyle = PanelHeaderStyle23
        PanelHeaderStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle24.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle24.FillStyle = PureComponents.NicePanel.FillStyle.GradientHorizontal
        PanelHeaderStyle24.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle24.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle24.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle24.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle12.HeaderStyle = PanelHeaderStyle24
        Me.npBob.Style = PanelStyle12
        Me.npBob.TabIndex = 0
        '
        'sTot1
        '
        Me.sTot1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sTot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sTot1.Location = New System.Drawing.Point(129, 13)
        Me.sTot1.Name = "sTot1"
        Me.sTot1.ReadOnly = True
        Me.sTot1.Size = New System.Drawing.Size(89, 20)
        Me.sTot1.TabIndex = 0
        Me.sTot1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GridBob
        '
        Me.GridBob.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridBob.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridBob.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Me.GridBob.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn85.Header.VisiblePosition = 0
        UltraGridColumn85.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn85.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn85.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(96, 0)
        UltraGridColumn85.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn85.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn85.Width = 90
        Appearance41.TextHAlignAsString = "Right"
        UltraGridColumn86.CellAppearance = Appearance41
        UltraGridColumn86.Header.VisiblePosition = 1
        UltraGridColumn86.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn86.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn86.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(74, 0)
        UltraGridColumn86.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn86.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn86.Width = 80
        Appearance42.TextHAlignAsString = "Right"
        UltraGridColumn87.CellAppearance = Appearance42
        UltraGridColumn87.Header.VisiblePosition = 2
        UltraGridColumn87.RowLayoutColumnInfo.OriginX = 10
        UltraGridColumn87.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn87.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(78, 0)
        UltraGridColumn87.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn87.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn87.Width = 80
        Appearance43.TextHAlignAsString = "Right"
        UltraGridColumn88.CellAppearance = Appearance43
        UltraGridColumn88.Header.VisiblePosition = 4
        UltraGridColumn88.Hidden = True
        UltraGridColumn88.RowLayoutColumnInfo.OriginX = 20
        UltraGridColumn88.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn88.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn88.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn88.Width = 60
        Appearance44.TextHAlignAsString = "Center"
        UltraGridColumn89.CellAppearance = Appearance44
        UltraGridColumn89.Header.VisiblePosition = 3
        UltraGridColumn89.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn89.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn89.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn89.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn89.Width = 30
        UltraGridBand12.Columns.AddRange(New Object() {UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89})
        Appearance45.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand12.Override.ActiveRowAppearance = Appearance45
        UltraGridBand12.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand12.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand12.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand12.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.GridBob.DisplayLayout.BandsSerializer.Add(UltraGridBand12)
        Me.GridBob.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridBob.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GridBob.DisplayLayout.Override.NullText = ""
        Me.GridBob.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridBob.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridBob.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridBob.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.GridBob.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridBob.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.GridBob.Location = New System.Drawing.Point(6, 47)
        Me.GridBob.Name = "GridBob"
        Me.GridBob.Size = New System.Drawing.Size(218, 337)
        Me.GridBob.TabIndex = 1
        Me.GridBob.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'PNotas
        '
        Me.PNotas.Controls.Add(Me.npUltPrc)
        Me.PNotas.Location = New System.Drawing.Point(-10000, -10000)
        Me.PNotas.Name = "PNotas"
        Me.PNotas.Size = New System.Drawing.Size(1282, 794)
        '
        'npUltPrc
        '
        Me.npUltPrc.BackColor = System.Drawing.Color.Transparent
        Me.npUltPrc.CollapseButton = False
        ContainerImage9.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage9.Image = Nothing
        ContainerImage9.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage9.Transparency = 50
        Me.npUltPrc.ContainerImage = ContainerImage9
        Me.npUltPrc.ContextMenuButton = False
        Me.npUltPrc.Controls.Add(Me.sEnc)
        Me.npUltPrc.Controls.Add(Me.sOrc)
        Me.npUltPrc.Controls.Add(Me.sGr)
        Me.npUltPrc.Controls.Add(Me.Label17)
        Me.npUltPrc.Controls.Add(Me.Label18)
        Me.npUltPrc.Controls.Add(Me.Label19)
        Me.npUltPrc.Controls.Add(Me.Label20)
        Me.npUltPrc.Controls.Add(Me.Label21)
        Me.npUltPrc.Controls.Add(Me.Label23)
        Me.npUltPrc.Controls.Add(Me.U1)
        Me.npUltPrc.Controls.Add(Me.U2)
        Me.npUltPrc.Controls.Add(Me.U3)
        Me.npUltPrc.Controls.Add(Me.U6)
        Me.npUltPrc.Controls.Add(Me.U5)
        Me.npUltPrc.Controls.Add(Me.U4)
        Me.npUltPrc.Controls.Add(Me.GridUltPrc)
        HeaderImage17.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage17.Image = Nothing
        Me.npUltPrc.FooterImage = HeaderImage17
        Me.npUltPrc.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npUltPrc.FooterVisible = False
        Me.npUltPrc.ForeColor = System.Drawing.Color.Black
        HeaderImage18.ClipArt = PureComponents.NicePanel.ImageClipArt.ImageClipArt32
        HeaderImage18.Image = CType(resources.GetObject("HeaderImage14.Image"), System.Drawing.Image)
        Me.npUltPrc.HeaderImage = HeaderImage18
        Me.npUltPrc.HeaderText = "Últimos Preços"
        Me.npUltPrc.IsExpanded = True
        Me.npUltPrc.Location = New System.Drawing.Point(12, 12)
        Me.npUltPrc.Name = "npUltPrc"
        Me.npUltPrc.OriginalFooterVisible = False
        Me.npUltPrc.OriginalHeight = 0
        Me.npUltPrc.Resizable = False
        Me.npUltPrc.Size = New System.Drawing.Size(495, 779)
        ContainerStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle13.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle13.BorderStyle = PureComponents.NicePanel.BorderStyle.Graduated
        ContainerStyle13.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle13.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle13.FillStyle = PureComponents.NicePanel.FillStyle.SolidFill
        ContainerStyle13.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle13.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle13.ForeColor = System.Drawing.Color.Black
        ContainerStyle13.Shape = PureComponents.NicePanel.Shape.None
        PanelStyle13.ContainerStyle = ContainerStyle13
        PanelHeaderStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle25.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle25.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle25.FillStyle = PureComponents.NicePanel.FillStyle.GradientVertical
        PanelHeaderStyle25.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle25.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle25.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle25.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle13.FooterStyle = PanelHeaderStyle25
        PanelHeaderStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle26.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle26.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle26.FillStyle = PureComponents.NicePanel.FillStyle.GradientHorizontal
        PanelHeaderStyle26.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle26.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle26.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle26.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle13.HeaderStyle = PanelHeaderStyle26
        Me.npUltPrc.Style = PanelStyle13
        Me.npUltPrc.TabIndex = 0
        '
        'sEnc
        '
        Me.sEnc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance46.FontData.BoldAsString = "False"
        Me.sEnc.Appearance = Appearance46
        Me.sEnc.Location = New System.Drawing.Point(272, 643)
        Me.sEnc.Name = "sEnc"
        Me.sEnc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sEnc.Size = New System.Drawing.Size(46, 16)
        Me.sEnc.TabIndex = 8
        Me.sEnc.Text = "Enc"
        '
        'sOrc
        '
        Me.sOrc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance47.FontData.BoldAsString = "False"
        Me.sOrc.Appearance = Appearance47
        Me.sOrc.Location = New System.Drawing.Point(220, 643)
        Me.sOrc.Name = "sOrc"
        Me.sOrc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sOrc.Size = New System.Drawing.Size(46, 16)
        Me.sOrc.TabIndex = 7
        Me.sOrc.Text = "Orc"
        '
        'sGr
        '
        Me.sGr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance48.FontData.BoldAsString = "False"
        Me.sGr.Appearance = Appearance48
        Me.sGr.Location = New System.Drawing.Point(172, 643)
        Me.sGr.Name = "sGr"
        Me.sGr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sGr.Size = New System.Drawing.Size(46, 16)
        Me.sGr.TabIndex = 6
        Me.sGr.Text = "GR"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.Location = New System.Drawing.Point(289, 715)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 24)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "P6"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.Location = New System.Drawing.Point(184, 714)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 24)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "P5"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.Location = New System.Drawing.Point(84, 714)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 24)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "P4"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.Location = New System.Drawing.Point(289, 687)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 24)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "P3"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label21.Location = New System.Drawing.Point(184, 686)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 24)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "P2"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label23.Location = New System.Drawing.Point(84, 686)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 24)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "P1"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'U1
        '
        Me.U1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.U1.BackColor = System.Drawing.Color.Transparent
        Me.U1.ForeColor = System.Drawing.Color.Black
        Me.U1.Location = New System.Drawing.Point(117, 686)
        Me.U1.Name = "U1"
        Me.U1.Size = New System.Drawing.Size(64, 24)
        LabelStyle1.BorderStyle = PureComponents.EntrySet.BorderStyle.Flat
        LabelStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        LabelStyle1.FillStyle = PureComponents.EntrySet.FillStyle.SolidFill
        LabelStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle1.Shape = PureComponents.EntrySet.Shape.None
        Me.U1.Style = LabelStyle1
        Me.U1.TabIndex = 266
        Me.U1.TabStop = False
        Me.U1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U2
        '
        Me.U2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.U2.BackColor = System.Drawing.Color.Transparent
        Me.U2.ForeColor = System.Drawing.Color.Black
        Me.U2.Location = New System.Drawing.Point(217, 686)
        Me.U2.Name = "U2"
        Me.U2.Size = New System.Drawing.Size(64, 24)
        LabelStyle2.BorderStyle = PureComponents.EntrySet.BorderStyle.Flat
        LabelStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        LabelStyle2.FillStyle = PureComponents.EntrySet.FillStyle.SolidFill
        LabelStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle2.Shape = PureComponents.EntrySet.Shape.None
        Me.U2.Style = LabelStyle2
        Me.U2.TabIndex = 267
        Me.U2.TabStop = False
        Me.U2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U3
        '
        Me.U3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.U3.BackColor = System.Drawing.Color.Transparent
        Me.U3.ForeColor = System.Drawing.Color.Black
        Me.U3.Location = New System.Drawing.Point(317, 686)
        Me.U3.Name = "U3"
        Me.U3.Size = New System.Drawing.Size(64, 24)
        LabelStyle3.BorderStyle = PureComponents.EntrySet.BorderStyle.Flat
        LabelStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle3.FillStyle = PureComponents.EntrySet.FillStyle.SolidFill
        LabelStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle3.Shape = PureComponents.EntrySet.Shape.None
        Me.U3.Style = LabelStyle3
        Me.U3.TabIndex = 268
        Me.U3.TabStop = False
        Me.U3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U6
        '
        Me.U6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.U6.BackColor = System.Drawing.Color.Transparent
        Me.U6.ForeColor = System.Drawing.Color.Black
        Me.U6.Location = New System.Drawing.Point(317, 714)
        Me.U6.Name = "U6"
        Me.U6.Size = New System.Drawing.Size(64, 24)
        LabelStyle4.BorderStyle = PureComponents.EntrySet.BorderStyle.Flat
        LabelStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        LabelStyle4.FillStyle = PureComponents.EntrySet.FillStyle.SolidFill
        LabelStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle4.Shape = PureComponents.EntrySet.Shape.None
        Me.U6.Style = LabelStyle4
        Me.U6.TabIndex = 269
        Me.U6.TabStop = False
        Me.U6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U5
        '
        Me.U5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.U5.BackColor = System.Drawing.Color.Transparent
        Me.U5.ForeColor = System.Drawing.Color.Black
        Me.U5.Location = New System.Drawing.Point(217, 714)
        Me.U5.Name = "U5"
        Me.U5.Size = New System.Drawing.Size(64, 24)
        LabelStyle5.BorderStyle = PureComponents.EntrySet.BorderStyle.Flat
        LabelStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle5.FillStyle = PureComponents.EntrySet.FillStyle.SolidFill
        LabelStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle5.Shape = PureComponents.EntrySet.Shape.None
        Me.U5.Style = LabelStyle5
        Me.U5.TabIndex = 270
        Me.U5.TabStop = False
        Me.U5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U4
        '
        Me.U4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.U4.BackColor = System.Drawing.Color.Transparent
        Me.U4.ForeColor = System.Drawing.Color.Black
        Me.U4.Location = New System.Drawing.Point(117, 714)
        Me.U4.Name = "U4"
        Me.U4.Size = New System.Drawing.Size(64, 24)
        LabelStyle6.BorderStyle = PureComponents.EntrySet.BorderStyle.Flat
        LabelStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle6.FillStyle = PureComponents.EntrySet.FillStyle.SolidFill
        LabelStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle6.Shape = PureComponents.EntrySet.Shape.None
        Me.U4.Style = LabelStyle6
        Me.U4.TabIndex = 271
        Me.U4.TabStop = False
        Me.U4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GridUltPrc
        '
        Me.GridUltPrc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridUltPrc.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridUltPrc.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Me.GridUltPrc.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn90.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance49.TextHAlignAsString = "Left"
        UltraGridColumn90.CellAppearance = Appearance49
        UltraGridColumn90.Header.VisiblePosition = 0
        UltraGridColumn90.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn90.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn90.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(291, 0)
        UltraGridColumn90.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn90.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn90.Width = 47
        UltraGridColumn91.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance50.TextHAlignAsString = "Center"
        UltraGridColumn91.CellAppearance = Appearance50
        UltraGridColumn91.DataType = GetType(Date)
        UltraGridColumn91.Header.VisiblePosition = 1
        UltraGridColumn91.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn91.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn91.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(74, 0)
        UltraGridColumn91.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn91.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn91.Width = 121
        UltraGridColumn92.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance51.TextHAlignAsString = "Left"
        UltraGridColumn92.CellAppearance = Appearance51
        UltraGridColumn92.Header.VisiblePosition = 2
        UltraGridColumn92.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn92.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn92.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(77, 0)
        UltraGridColumn92.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn92.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn92.Width = 80
        UltraGridColumn93.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        Appearance52.TextHAlignAsString = "Right"
        UltraGridColumn93.CellAppearance = Appearance52
        UltraGridColumn93.DataType = GetType(Double)
        UltraGridColumn93.Format = "###,##0.00"
        Appearance53.TextHAlignAsString = "Right"
        UltraGridColumn93.Header.Appearance = Appearance53
        UltraGridColumn93.Header.VisiblePosition = 4
        UltraGridColumn93.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn93.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn93.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(91, 0)
        UltraGridColumn93.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn93.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn93.Width = 75
        UltraGridColumn94.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance54.TextHAlignAsString = "Left"
        UltraGridColumn94.CellAppearance = Appearance54
        UltraGridColumn94.Header.VisiblePosition = 5
        UltraGridColumn94.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn94.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn94.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(55, 0)
        UltraGridColumn94.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn94.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn94.Width = 50
        UltraGridColumn95.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn95.Header.VisiblePosition = 6
        UltraGridColumn95.Hidden = True
        UltraGridColumn96.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance55.TextHAlignAsString = "Right"
        UltraGridColumn96.CellAppearance = Appearance55
        UltraGridColumn96.DataType = GetType(Double)
        UltraGridColumn96.Format = "###,###,##0"
        UltraGridColumn96.Header.VisiblePosition = 3
        UltraGridColumn96.Width = 71
        UltraGridBand13.Columns.AddRange(New Object() {UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96})
        Appearance56.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand13.Override.ActiveRowAppearance = Appearance56
        UltraGridBand13.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand13.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand13.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand13.RowLayoutLabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.Left
        Me.GridUltPrc.DisplayLayout.BandsSerializer.Add(UltraGridBand13)
        Me.GridUltPrc.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridUltPrc.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GridUltPrc.DisplayLayout.Override.NullText = ""
        Me.GridUltPrc.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridUltPrc.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridUltPrc.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridUltPrc.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.GridUltPrc.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridUltPrc.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.GridUltPrc.Location = New System.Drawing.Point(4, 45)
        Me.GridUltPrc.Name = "GridUltPrc"
        Me.GridUltPrc.Size = New System.Drawing.Size(482, 575)
        Me.GridUltPrc.TabIndex = 0
        Me.GridUltPrc.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'NicePanel00
        '
        Me.NicePanel00.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel00.CollapseButton = False
        ContainerImage10.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage10.Image = Nothing
        ContainerImage10.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage10.Transparency = 50
        Me.NicePanel00.ContainerImage = ContainerImage10
        Me.NicePanel00.ContextMenuButton = False
        Me.NicePanel00.Controls.Add(Me.PictureBox1)
        Me.NicePanel00.Controls.Add(Me.rbTodos)
        Me.NicePanel00.Controls.Add(Me.rbOne)
        Me.NicePanel00.Controls.Add(Me.Label12)
        Me.NicePanel00.Controls.Add(Me.sStkVirtual)
        Me.NicePanel00.Controls.Add(Me.btnNext)
        Me.NicePanel00.Controls.Add(Me.Label8)
        Me.NicePanel00.Controls.Add(Me.sNotes)
        Me.NicePanel00.Controls.Add(Me.sCli2)
        Me.NicePanel00.Controls.Add(Me.btnPrev)
        Me.NicePanel00.Controls.Add(Me.sEncFor)
        Me.NicePanel00.Controls.Add(Me.btnReturn)
        Me.NicePanel00.Controls.Add(Me.Label61)
        Me.NicePanel00.Controls.Add(Me.sEncCli)
        Me.NicePanel00.Controls.Add(Me.sWarn)
        Me.NicePanel00.Controls.Add(Me.sStkAct2)
        Me.NicePanel00.Controls.Add(Me.Label6)
        Me.NicePanel00.Controls.Add(Me.Label53)
        Me.NicePanel00.Controls.Add(Me.Label5)
        Me.NicePanel00.Controls.Add(Me.Label52)
        Me.NicePanel00.Controls.Add(Me.Label4)
        Me.NicePanel00.Controls.Add(Me.Label38)
        Me.NicePanel00.Controls.Add(Me.Label2)
        Me.NicePanel00.Controls.Add(Me.Label37)
        Me.NicePanel00.Controls.Add(Me.Label1)
        Me.NicePanel00.Controls.Add(Me.sEPmc)
        Me.NicePanel00.Controls.Add(Me.sRefGen)
        Me.NicePanel00.Controls.Add(Me.Label3)
        Me.NicePanel00.Controls.Add(Me.sBarras)
        Me.NicePanel00.Controls.Add(Me.sVen6E)
        Me.NicePanel00.Controls.Add(Me.sRef)
        Me.NicePanel00.Controls.Add(Me.sVen5E)
        Me.NicePanel00.Controls.Add(Me.sName)
        Me.NicePanel00.Controls.Add(Me.sVen4E)
        Me.NicePanel00.Controls.Add(Me.sProduct)
        Me.NicePanel00.Controls.Add(Me.sVen3E)
        Me.NicePanel00.Controls.Add(Me.Label11)
        Me.NicePanel00.Controls.Add(Me.sVen2E)
        Me.NicePanel00.Controls.Add(Me.Label10)
        Me.NicePanel00.Controls.Add(Me.sVen1E)
        Me.NicePanel00.Controls.Add(Me.Label9)
        Me.NicePanel00.Controls.Add(Me.Label22)
        Me.NicePanel00.Controls.Add(Me.Label24)
        Me.NicePanel00.Controls.Add(Me.Label7)
        HeaderImage19.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage19.Image = Nothing
        Me.NicePanel00.FooterImage = HeaderImage19
        Me.NicePanel00.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel00.FooterVisible = False
        Me.NicePanel00.ForeColor = System.Drawing.Color.Black
        HeaderImage20.ClipArt = PureComponents.NicePanel.ImageClipArt.ImageClipArt36
        HeaderImage20.Image = CType(resources.GetObject("HeaderImage16.Image"), System.Drawing.Image)
        Me.NicePanel00.HeaderImage = HeaderImage20
        Me.NicePanel00.HeaderText = "Identificação do Produto"
        Me.NicePanel00.IsExpanded = True
        Me.NicePanel00.Location = New System.Drawing.Point(3, 5)
        Me.NicePanel00.Name = "NicePanel00"
        Me.NicePanel00.OriginalFooterVisible = False
        Me.NicePanel00.OriginalHeight = 0
        Me.NicePanel00.Resizable = False
        Me.NicePanel00.Size = New System.Drawing.Size(423, 818)
        ContainerStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle14.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle14.BorderStyle = PureComponents.NicePanel.BorderStyle.Graduated
        ContainerStyle14.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle14.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle14.FillStyle = PureComponents.NicePanel.FillStyle.SolidFill
        ContainerStyle14.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle14.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle14.ForeColor = System.Drawing.Color.Black
        ContainerStyle14.Shape = PureComponents.NicePanel.Shape.None
        PanelStyle14.ContainerStyle = ContainerStyle14
        PanelHeaderStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle27.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle27.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle27.FillStyle = PureComponents.NicePanel.FillStyle.GradientVertical
        PanelHeaderStyle27.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle27.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle27.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle27.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle14.FooterStyle = PanelHeaderStyle27
        PanelHeaderStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle28.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle28.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle28.FillStyle = PureComponents.NicePanel.FillStyle.GradientHorizontal
        PanelHeaderStyle28.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle28.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle28.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle28.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle14.HeaderStyle = PanelHeaderStyle28
        Me.NicePanel00.Style = PanelStyle14
        Me.NicePanel00.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(173, 628)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(74, 77)
        Me.PictureBox1.TabIndex = 270
        Me.PictureBox1.TabStop = False
        '
        'rbTodos
        '
        Me.rbTodos.AutoSize = True
        Me.rbTodos.Location = New System.Drawing.Point(149, 541)
        Me.rbTodos.Name = "rbTodos"
        Me.rbTodos.Size = New System.Drawing.Size(109, 17)
        Me.rbTodos.TabIndex = 242
        Me.rbTodos.TabStop = True
        Me.rbTodos.Text = "Todos os Clientes"
        Me.rbTodos.UseVisualStyleBackColor = True
        '
        'rbOne
        '
        Me.rbOne.AutoSize = True
        Me.rbOne.Location = New System.Drawing.Point(149, 562)
        Me.rbOne.Name = "rbOne"
        Me.rbOne.Size = New System.Drawing.Size(113, 17)
        Me.rbOne.TabIndex = 241
        Me.rbOne.TabStop = True
        Me.rbOne.Text = "Apenas um Cliente"
        Me.rbOne.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 790)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(183, 25)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "PCFPRO_Generic_Info_Mig"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sStkVirtual
        '
        Me.sStkVirtual.Location = New System.Drawing.Point(240, 398)
        Me.sStkVirtual.Name = "sStkVirtual"
        Me.sStkVirtual.OcxState = CType(resources.GetObject("sStkVirtual.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkVirtual.Size = New System.Drawing.Size(87, 22)
        Me.sStkVirtual.TabIndex = 128
        Me.sStkVirtual.TabStop = False
        '
        'btnNext
        '
        Appearance57.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        Appearance57.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance57
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(147, 727)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(15, 596)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 16)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Cliente"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNotes
        '
        Me.sNotes.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.sNotes.Location = New System.Drawing.Point(17, 433)
        Me.sNotes.MaxLength = 4096
        Me.sNotes.Multiline = True
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotes.Size = New System.Drawing.Size(388, 89)
        Me.sNotes.TabIndex = 240
        '
        'sCli2
        '
        Me.sCli2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sCli2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sCli2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sCli2.Location = New System.Drawing.Point(64, 596)
        Me.sCli2.Name = "sCli2"
        Me.sCli2.Size = New System.Drawing.Size(330, 21)
        Me.sCli2.TabIndex = 4
        '
        'btnPrev
        '
        Appearance58.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        Appearance58.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance58
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(99, 727)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 0
        '
        'sEncFor
        '
        Me.sEncFor.Location = New System.Drawing.Point(240, 374)
        Me.sEncFor.Name = "sEncFor"
        Me.sEncFor.OcxState = CType(resources.GetObject("sEncFor.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEncFor.Size = New System.Drawing.Size(87, 22)
        Me.sEncFor.TabIndex = 127
        Me.sEncFor.TabStop = False
        '
        'btnReturn
        '
        Appearance59.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        Me.btnReturn.Appearance = Appearance59
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(220, 727)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 3
        Me.btnReturn.Text = "Retorna"
        Me.btnReturn.UseMnemonic = False
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Location = New System.Drawing.Point(12, 184)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(117, 24)
        Me.Label61.TabIndex = 11
        Me.Label61.Text = "Avisos"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEncCli
        '
        Me.sEncCli.Location = New System.Drawing.Point(240, 350)
        Me.sEncCli.Name = "sEncCli"
        Me.sEncCli.OcxState = CType(resources.GetObject("sEncCli.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEncCli.Size = New System.Drawing.Size(87, 22)
        Me.sEncCli.TabIndex = 126
        Me.sEncCli.TabStop = False
        '
        'sWarn
        '
        Me.sWarn.Location = New System.Drawing.Point(131, 185)
        Me.sWarn.Name = "sWarn"
        Me.sWarn.OcxState = CType(resources.GetObject("sWarn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sWarn.Size = New System.Drawing.Size(272, 24)
        Me.sWarn.TabIndex = 5
        '
        'sStkAct2
        '
        Me.sStkAct2.Location = New System.Drawing.Point(240, 326)
        Me.sStkAct2.Name = "sStkAct2"
        Me.sStkAct2.OcxState = CType(resources.GetObject("sStkAct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkAct2.Size = New System.Drawing.Size(87, 22)
        Me.sStkAct2.TabIndex = 125
        Me.sStkAct2.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(12, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 24)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Referência Genérica"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(80, 326)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(153, 24)
        Me.Label53.TabIndex = 132
        Me.Label53.Text = "Stock Actual"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(12, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 24)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Código de Barras"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(80, 398)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(153, 24)
        Me.Label52.TabIndex = 131
        Me.Label52.Text = "Stock Virtual"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(12, 111)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 24)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Referência Fornecedor"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(80, 374)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(153, 24)
        Me.Label38.TabIndex = 130
        Me.Label38.Text = "Encomendas a Fornecedores"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(12, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 24)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Nome do Produto"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(80, 350)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(153, 24)
        Me.Label37.TabIndex = 129
        Me.Label37.Text = "Encomendas de Clientes"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 24)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Código de Produto"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEPmc
        '
        Me.sEPmc.Location = New System.Drawing.Point(240, 302)
        Me.sEPmc.Name = "sEPmc"
        Me.sEPmc.OcxState = CType(resources.GetObject("sEPmc.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEPmc.Size = New System.Drawing.Size(87, 22)
        Me.sEPmc.TabIndex = 6
        Me.sEPmc.TabStop = False
        '
        'sRefGen
        '
        Me.sRefGen.Location = New System.Drawing.Point(131, 160)
        Me.sRefGen.Name = "sRefGen"
        Me.sRefGen.OcxState = CType(resources.GetObject("sRefGen.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRefGen.Size = New System.Drawing.Size(160, 22)
        Me.sRefGen.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(80, 302)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(153, 24)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Preço Médio de Custo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sBarras
        '
        Me.sBarras.Location = New System.Drawing.Point(131, 136)
        Me.sBarras.Name = "sBarras"
        Me.sBarras.OcxState = CType(resources.GetObject("sBarras.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBarras.Size = New System.Drawing.Size(160, 22)
        Me.sBarras.TabIndex = 3
        '
        'sVen6E
        '
        Me.sVen6E.Location = New System.Drawing.Point(296, 269)
        Me.sVen6E.Name = "sVen6E"
        Me.sVen6E.OcxState = CType(resources.GetObject("sVen6E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen6E.Size = New System.Drawing.Size(87, 22)
        Me.sVen6E.TabIndex = 5
        '
        'sRef
        '
        Me.sRef.Location = New System.Drawing.Point(131, 112)
        Me.sRef.Name = "sRef"
        Me.sRef.OcxState = CType(resources.GetObject("sRef.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRef.Size = New System.Drawing.Size(272, 22)
        Me.sRef.TabIndex = 2
        '
        'sVen5E
        '
        Me.sVen5E.Location = New System.Drawing.Point(296, 245)
        Me.sVen5E.Name = "sVen5E"
        Me.sVen5E.OcxState = CType(resources.GetObject("sVen5E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen5E.Size = New System.Drawing.Size(87, 22)
        Me.sVen5E.TabIndex = 4
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(131, 88)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(272, 22)
        Me.sName.TabIndex = 1
        '
        'sVen4E
        '
        Me.sVen4E.Location = New System.Drawing.Point(296, 221)
        Me.sVen4E.Name = "sVen4E"
        Me.sVen4E.OcxState = CType(resources.GetObject("sVen4E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen4E.Size = New System.Drawing.Size(87, 22)
        Me.sVen4E.TabIndex = 3
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(131, 64)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct.Size = New System.Drawing.Size(104, 22)
        Me.sProduct.TabIndex = 0
        '
        'sVen3E
        '
        Me.sVen3E.Location = New System.Drawing.Point(114, 268)
        Me.sVen3E.Name = "sVen3E"
        Me.sVen3E.OcxState = CType(resources.GetObject("sVen3E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen3E.Size = New System.Drawing.Size(87, 22)
        Me.sVen3E.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(42, 220)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 21)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Preço A"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVen2E
        '
        Me.sVen2E.Location = New System.Drawing.Point(114, 244)
        Me.sVen2E.Name = "sVen2E"
        Me.sVen2E.OcxState = CType(resources.GetObject("sVen2E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen2E.Size = New System.Drawing.Size(87, 22)
        Me.sVen2E.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(42, 244)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 21)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Preço B"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVen1E
        '
        Me.sVen1E.Location = New System.Drawing.Point(114, 220)
        Me.sVen1E.Name = "sVen1E"
        Me.sVen1E.OcxState = CType(resources.GetObject("sVen1E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen1E.Size = New System.Drawing.Size(87, 22)
        Me.sVen1E.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(42, 268)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 21)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Preço C"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(224, 269)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(71, 21)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "Preço F"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(224, 221)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 21)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "Preço D"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(224, 245)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 21)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Preço E"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraPage2
        '
        Me.UltraPage2.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraPage2.Controls.Add(Me.PFicha)
        Me.UltraPage2.Controls.Add(Me.PNotas)
        Me.UltraPage2.Location = New System.Drawing.Point(431, 5)
        Me.UltraPage2.Name = "UltraPage2"
        Me.UltraPage2.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraPage2.Size = New System.Drawing.Size(1286, 817)
        Me.UltraPage2.TabIndex = 0
        Appearance60.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance60.BackColor2 = System.Drawing.Color.LightSteelBlue
        UltraTab1.Appearance = Appearance60
        UltraTab1.Key = "PFicha"
        UltraTab1.TabPage = Me.PFicha
        UltraTab1.Text = "Página 1"
        Appearance61.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance61.BackColor2 = System.Drawing.Color.LightSteelBlue
        UltraTab2.Appearance = Appearance61
        UltraTab2.Key = "PNotas"
        UltraTab2.TabPage = Me.PNotas
        UltraTab2.Text = "Página 2"
        Me.UltraPage2.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.UltraPage2.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2003
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(1282, 794)
        '
        'PCFPRO_Generic_Info_Mig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1721, 825)
        Me.Controls.Add(Me.UltraPage2)
        Me.Controls.Add(Me.NicePanel00)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCFPRO_Generic_Info_Mig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "22222"
        Me.PFicha.ResumeLayout(False)
        Me.npMov.ResumeLayout(False)
        CType(Me.GridMov, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npEit.ResumeLayout(False)
        CType(Me.GridEncFor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npIcl.ResumeLayout(False)
        CType(Me.GridEncCli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npIte.ResumeLayout(False)
        CType(Me.GridOrc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npFab.ResumeLayout(False)
        Me.npFab.PerformLayout()
        CType(Me.GridUltPec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridUltBob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridStkFab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npBob.ResumeLayout(False)
        Me.npBob.PerformLayout()
        CType(Me.GridBob, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNotas.ResumeLayout(False)
        Me.npUltPrc.ResumeLayout(False)
        CType(Me.sEnc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridUltPrc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel00.ResumeLayout(False)
        Me.NicePanel00.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStkVirtual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCli2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEncFor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEncCli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sWarn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStkAct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEPmc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRefGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBarras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen6E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen5E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen4E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
