<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRO_Generic_Info
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRO_Generic_Info))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente/Forn", 0)
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 1)
        Dim Appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Documento", 2)
        Dim Appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quant", 3)
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unit", 4)
        Dim Appearance219 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor", 5)
        Dim Appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 6)
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Doc", 7)
        Dim Appearance216 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc1", 8)
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc2", 9)
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc3", 10)
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc4", 11)
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Orçamento", 0)
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente", 1)
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 2)
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 3)
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sit", 4)
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn379 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quantidade", 5)
        Dim Appearance350 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn401 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço", 6)
        Dim Appearance351 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn402 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Custo", 7)
        Dim Appearance352 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn403 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Origem", 8, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn1392 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desconto", 9)
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Encomenda", 0)
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forn", 1)
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 2)
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 3)
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entrega", 4)
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Embala", 5)
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quantidade", 6)
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn406 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entregue", 7)
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn407 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Falta", 8)
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Encomenda", 0)
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente", 1)
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 2)
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 3)
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entrega", 4)
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn408 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Embala", 5)
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quantidade", 6)
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn409 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entregue", 7)
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn410 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Falta", 8)
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.NicePanel00 = New PureComponents.NicePanel.NicePanel
        Me.sNotes = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.sStkVirtual = New AxPOWEREDITLib.AxPowerEdit
        Me.sTodos = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.Label8 = New System.Windows.Forms.Label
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
        Me.npMov = New PureComponents.NicePanel.NicePanel
        Me.GridMov = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.npIte = New PureComponents.NicePanel.NicePanel
        Me.GridOrc = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.npEit = New PureComponents.NicePanel.NicePanel
        Me.GridEncFor = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.npIcl = New PureComponents.NicePanel.NicePanel
        Me.GridEncCli = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.NicePanel00.SuspendLayout()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStkVirtual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTodos, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.npMov.SuspendLayout()
        CType(Me.GridMov, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npIte.SuspendLayout()
        CType(Me.GridOrc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npEit.SuspendLayout()
        CType(Me.GridEncFor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npIcl.SuspendLayout()
        CType(Me.GridEncCli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel00
        '
        Me.NicePanel00.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel00.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.NicePanel00.ContainerImage = ContainerImage1
        Me.NicePanel00.ContextMenuButton = False
        Me.NicePanel00.Controls.Add(Me.sNotes)
        Me.NicePanel00.Controls.Add(Me.PictureBox1)
        Me.NicePanel00.Controls.Add(Me.Label13)
        Me.NicePanel00.Controls.Add(Me.Label12)
        Me.NicePanel00.Controls.Add(Me.sStkVirtual)
        Me.NicePanel00.Controls.Add(Me.sTodos)
        Me.NicePanel00.Controls.Add(Me.btnNext)
        Me.NicePanel00.Controls.Add(Me.Label8)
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
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel00.FooterImage = HeaderImage1
        Me.NicePanel00.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel00.FooterVisible = False
        Me.NicePanel00.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Flag_with_Line
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel00.HeaderImage = HeaderImage2
        Me.NicePanel00.HeaderText = "Identificação do Produto"
        Me.NicePanel00.IsExpanded = True
        Me.NicePanel00.Location = New System.Drawing.Point(0, 6)
        Me.NicePanel00.Name = "NicePanel00"
        Me.NicePanel00.OriginalFooterVisible = False
        Me.NicePanel00.OriginalHeight = 0
        Me.NicePanel00.Resizable = False
        Me.NicePanel00.Size = New System.Drawing.Size(423, 648)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.UseColor
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rectangle1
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
        Me.NicePanel00.Style = PanelStyle1
        Me.NicePanel00.TabIndex = 1
        '
        'sNotes
        '
        Me.sNotes.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sNotes.Location = New System.Drawing.Point(70, 475)
        Me.sNotes.MaxLength = 4096
        Me.sNotes.Multiline = True
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotes.Size = New System.Drawing.Size(326, 63)
        Me.sNotes.TabIndex = 240
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(9, 287)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(74, 77)
        Me.PictureBox1.TabIndex = 271
        Me.PictureBox1.TabStop = False
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(18, 380)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 16)
        Me.Label13.TabIndex = 241
        Me.Label13.Text = "Notas"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(257, 611)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(155, 19)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "PCFPRO_Generic_Info"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sStkVirtual
        '
        Me.sStkVirtual.Location = New System.Drawing.Point(255, 447)
        Me.sStkVirtual.Name = "sStkVirtual"
        Me.sStkVirtual.OcxState = CType(resources.GetObject("sStkVirtual.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkVirtual.Size = New System.Drawing.Size(87, 22)
        Me.sStkVirtual.TabIndex = 128
        Me.sStkVirtual.TabStop = False
        '
        'sTodos
        '
        Me.sTodos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance3.FontData.BoldAsString = "False"
        Me.sTodos.Appearance = Appearance3
        Me.sTodos.Location = New System.Drawing.Point(160, 572)
        Me.sTodos.Name = "sTodos"
        Me.sTodos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sTodos.Size = New System.Drawing.Size(120, 16)
        Me.sTodos.TabIndex = 5
        Me.sTodos.Text = "Todos os Clientes"
        '
        'btnNext
        '
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        Appearance23.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance23
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(65, 595)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(23, 542)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 16)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Cliente"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCli2
        '
        Me.sCli2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sCli2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sCli2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sCli2.Location = New System.Drawing.Point(70, 542)
        Me.sCli2.Name = "sCli2"
        Me.sCli2.Size = New System.Drawing.Size(329, 21)
        Me.sCli2.TabIndex = 4
        '
        'btnPrev
        '
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        Appearance24.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance24
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(13, 595)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 0
        '
        'sEncFor
        '
        Me.sEncFor.Location = New System.Drawing.Point(255, 423)
        Me.sEncFor.Name = "sEncFor"
        Me.sEncFor.OcxState = CType(resources.GetObject("sEncFor.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEncFor.Size = New System.Drawing.Size(87, 22)
        Me.sEncFor.TabIndex = 127
        Me.sEncFor.TabStop = False
        '
        'btnReturn
        '
        Appearance22.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        Me.btnReturn.Appearance = Appearance22
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(138, 595)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 3
        Me.btnReturn.Text = "Retorna"
        Me.btnReturn.UseMnemonic = False
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Location = New System.Drawing.Point(13, 172)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(113, 24)
        Me.Label61.TabIndex = 11
        Me.Label61.Text = "Avisos"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEncCli
        '
        Me.sEncCli.Location = New System.Drawing.Point(255, 399)
        Me.sEncCli.Name = "sEncCli"
        Me.sEncCli.OcxState = CType(resources.GetObject("sEncCli.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEncCli.Size = New System.Drawing.Size(87, 22)
        Me.sEncCli.TabIndex = 126
        Me.sEncCli.TabStop = False
        '
        'sWarn
        '
        Me.sWarn.Location = New System.Drawing.Point(132, 173)
        Me.sWarn.Name = "sWarn"
        Me.sWarn.OcxState = CType(resources.GetObject("sWarn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sWarn.Size = New System.Drawing.Size(272, 24)
        Me.sWarn.TabIndex = 5
        '
        'sStkAct2
        '
        Me.sStkAct2.Location = New System.Drawing.Point(255, 375)
        Me.sStkAct2.Name = "sStkAct2"
        Me.sStkAct2.OcxState = CType(resources.GetObject("sStkAct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkAct2.Size = New System.Drawing.Size(87, 22)
        Me.sStkAct2.TabIndex = 125
        Me.sStkAct2.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(13, 147)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 24)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Referência Genérica"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(95, 375)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(153, 24)
        Me.Label53.TabIndex = 132
        Me.Label53.Text = "Stock Actual"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(13, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 24)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Código de Barras"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(95, 447)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(153, 24)
        Me.Label52.TabIndex = 131
        Me.Label52.Text = "Stock Virtual"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(13, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 24)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Refª Fornecedor"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(95, 423)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(153, 24)
        Me.Label38.TabIndex = 130
        Me.Label38.Text = "Encomendas a Fornecedores"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(13, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 24)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Nome do Produto"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(95, 399)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(153, 24)
        Me.Label37.TabIndex = 129
        Me.Label37.Text = "Encomendas de Clientes"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(13, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 24)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Código de Produto"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEPmc
        '
        Me.sEPmc.Location = New System.Drawing.Point(255, 351)
        Me.sEPmc.Name = "sEPmc"
        Me.sEPmc.OcxState = CType(resources.GetObject("sEPmc.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEPmc.Size = New System.Drawing.Size(87, 22)
        Me.sEPmc.TabIndex = 6
        Me.sEPmc.TabStop = False
        '
        'sRefGen
        '
        Me.sRefGen.Location = New System.Drawing.Point(132, 148)
        Me.sRefGen.Name = "sRefGen"
        Me.sRefGen.OcxState = CType(resources.GetObject("sRefGen.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRefGen.Size = New System.Drawing.Size(160, 22)
        Me.sRefGen.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(95, 351)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(153, 24)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Preço Médio de Custo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sBarras
        '
        Me.sBarras.Location = New System.Drawing.Point(132, 124)
        Me.sBarras.Name = "sBarras"
        Me.sBarras.OcxState = CType(resources.GetObject("sBarras.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBarras.Size = New System.Drawing.Size(160, 22)
        Me.sBarras.TabIndex = 3
        '
        'sVen6E
        '
        Me.sVen6E.Location = New System.Drawing.Point(255, 326)
        Me.sVen6E.Name = "sVen6E"
        Me.sVen6E.OcxState = CType(resources.GetObject("sVen6E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen6E.Size = New System.Drawing.Size(87, 22)
        Me.sVen6E.TabIndex = 5
        '
        'sRef
        '
        Me.sRef.Location = New System.Drawing.Point(132, 100)
        Me.sRef.Name = "sRef"
        Me.sRef.OcxState = CType(resources.GetObject("sRef.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRef.Size = New System.Drawing.Size(272, 22)
        Me.sRef.TabIndex = 2
        '
        'sVen5E
        '
        Me.sVen5E.Location = New System.Drawing.Point(255, 302)
        Me.sVen5E.Name = "sVen5E"
        Me.sVen5E.OcxState = CType(resources.GetObject("sVen5E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen5E.Size = New System.Drawing.Size(87, 22)
        Me.sVen5E.TabIndex = 4
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(132, 76)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(272, 22)
        Me.sName.TabIndex = 1
        '
        'sVen4E
        '
        Me.sVen4E.Location = New System.Drawing.Point(255, 278)
        Me.sVen4E.Name = "sVen4E"
        Me.sVen4E.OcxState = CType(resources.GetObject("sVen4E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen4E.Size = New System.Drawing.Size(87, 22)
        Me.sVen4E.TabIndex = 3
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(132, 52)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct.Size = New System.Drawing.Size(104, 22)
        Me.sProduct.TabIndex = 0
        '
        'sVen3E
        '
        Me.sVen3E.Location = New System.Drawing.Point(255, 253)
        Me.sVen3E.Name = "sVen3E"
        Me.sVen3E.OcxState = CType(resources.GetObject("sVen3E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen3E.Size = New System.Drawing.Size(87, 22)
        Me.sVen3E.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(95, 205)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(153, 21)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Preço A"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVen2E
        '
        Me.sVen2E.Location = New System.Drawing.Point(255, 229)
        Me.sVen2E.Name = "sVen2E"
        Me.sVen2E.OcxState = CType(resources.GetObject("sVen2E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen2E.Size = New System.Drawing.Size(87, 22)
        Me.sVen2E.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(95, 229)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(153, 21)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Preço B"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVen1E
        '
        Me.sVen1E.Location = New System.Drawing.Point(255, 205)
        Me.sVen1E.Name = "sVen1E"
        Me.sVen1E.OcxState = CType(resources.GetObject("sVen1E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen1E.Size = New System.Drawing.Size(87, 22)
        Me.sVen1E.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(95, 253)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(153, 21)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Preço C"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(95, 326)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(153, 21)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "Preço F"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(95, 278)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(153, 21)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "Preço D"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(95, 302)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(153, 21)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Preço E"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'npMov
        '
        Me.npMov.BackColor = System.Drawing.Color.Transparent
        Me.npMov.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage2.Transparency = 50
        Me.npMov.ContainerImage = ContainerImage2
        Me.npMov.ContextMenuButton = False
        Me.npMov.Controls.Add(Me.GridMov)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.npMov.FooterImage = HeaderImage3
        Me.npMov.FooterText = ""
        Me.npMov.FooterVisible = False
        Me.npMov.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Advanced_1
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.npMov.HeaderImage = HeaderImage4
        Me.npMov.HeaderText = "Transacções"
        Me.npMov.IsExpanded = True
        Me.npMov.Location = New System.Drawing.Point(427, 5)
        Me.npMov.Name = "npMov"
        Me.npMov.OriginalFooterVisible = False
        Me.npMov.OriginalHeight = 0
        Me.npMov.Resizable = False
        Me.npMov.Size = New System.Drawing.Size(377, 321)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.UseColor
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Rectangle1
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.npMov.Style = PanelStyle2
        Me.npMov.TabIndex = 8
        '
        'GridMov
        '
        Me.GridMov.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridMov.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridBand1.CardSettings.CaptionField = "Doc"
        UltraGridBand1.CardSettings.LabelWidth = 120
        UltraGridBand1.CardSettings.MaxCardAreaCols = 1
        UltraGridBand1.CardSettings.Style = Infragistics.Win.UltraWinGrid.CardStyle.MergedLabels
        UltraGridBand1.CardSettings.Width = 400
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn1.Width = 80
        Appearance217.TextHAlignAsString = "Left"
        UltraGridColumn35.CellAppearance = Appearance217
        UltraGridColumn35.Header.VisiblePosition = 0
        UltraGridColumn35.Width = 80
        Appearance218.TextHAlignAsString = "Left"
        UltraGridColumn36.CellAppearance = Appearance218
        UltraGridColumn36.Header.VisiblePosition = 4
        UltraGridColumn36.Width = 80
        UltraGridColumn63.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance11.TextHAlignAsString = "Right"
        UltraGridColumn63.CellAppearance = Appearance11
        UltraGridColumn63.DataType = GetType(Double)
        UltraGridColumn63.Format = "###,###,##0"
        UltraGridColumn63.Header.VisiblePosition = 5
        UltraGridColumn63.Width = 70
        Appearance219.TextHAlignAsString = "Right"
        UltraGridColumn137.CellAppearance = Appearance219
        UltraGridColumn137.DataType = GetType(Double)
        UltraGridColumn137.Format = "####0.00000"
        UltraGridColumn137.Header.VisiblePosition = 6
        UltraGridColumn137.Width = 70
        UltraGridColumn138.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance221.TextHAlignAsString = "Right"
        UltraGridColumn138.CellAppearance = Appearance221
        UltraGridColumn138.DataType = GetType(Double)
        UltraGridColumn138.Format = "###,###,##0.00"
        UltraGridColumn138.Header.VisiblePosition = 11
        UltraGridColumn138.MaskInput = ""
        UltraGridColumn138.Width = 80
        UltraGridColumn181.Header.VisiblePosition = 3
        UltraGridColumn181.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(320, 0)
        UltraGridColumn181.Width = 300
        Appearance216.TextHAlignAsString = "Left"
        UltraGridColumn182.CellAppearance = Appearance216
        UltraGridColumn182.Header.VisiblePosition = 1
        UltraGridColumn182.Width = 30
        UltraGridColumn157.Format = "##0.0"
        UltraGridColumn157.Header.VisiblePosition = 7
        UltraGridColumn157.Width = 50
        UltraGridColumn158.Format = "##0.0"
        UltraGridColumn158.Header.VisiblePosition = 8
        UltraGridColumn158.Width = 50
        UltraGridColumn159.Format = "##0.0"
        UltraGridColumn159.Header.VisiblePosition = 9
        UltraGridColumn159.Width = 50
        UltraGridColumn160.Format = "##0.0"
        UltraGridColumn160.Header.VisiblePosition = 10
        UltraGridColumn160.Width = 50
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn35, UltraGridColumn36, UltraGridColumn63, UltraGridColumn137, UltraGridColumn138, UltraGridColumn181, UltraGridColumn182, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160})
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.GridMov.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridMov.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.GridMov.DisplayLayout.Override.NullText = ""
        Me.GridMov.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridMov.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridMov.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridMov.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridMov.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.GridMov.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridMov.Location = New System.Drawing.Point(6, 47)
        Me.GridMov.Name = "GridMov"
        Me.GridMov.Size = New System.Drawing.Size(366, 268)
        Me.GridMov.TabIndex = 130
        '
        'npIte
        '
        Me.npIte.BackColor = System.Drawing.Color.Transparent
        Me.npIte.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage3.Transparency = 50
        Me.npIte.ContainerImage = ContainerImage3
        Me.npIte.ContextMenuButton = False
        Me.npIte.Controls.Add(Me.GridOrc)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.npIte.FooterImage = HeaderImage5
        Me.npIte.FooterText = ""
        Me.npIte.FooterVisible = False
        Me.npIte.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.Advanced_1
        HeaderImage6.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.npIte.HeaderImage = HeaderImage6
        Me.npIte.HeaderText = "Orçamentos"
        Me.npIte.IsExpanded = True
        Me.npIte.Location = New System.Drawing.Point(427, 333)
        Me.npIte.Name = "npIte"
        Me.npIte.OriginalFooterVisible = False
        Me.npIte.OriginalHeight = 0
        Me.npIte.Resizable = False
        Me.npIte.Size = New System.Drawing.Size(377, 321)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.UseColor
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Rectangle1
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.npIte.Style = PanelStyle3
        Me.npIte.TabIndex = 7
        '
        'GridOrc
        '
        Me.GridOrc.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridOrc.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridColumn2.Header.VisiblePosition = 8
        UltraGridColumn2.Width = 70
        UltraGridColumn183.Header.VisiblePosition = 1
        UltraGridColumn183.Width = 70
        UltraGridColumn184.Header.VisiblePosition = 2
        UltraGridColumn184.Width = 200
        Appearance105.TextHAlignAsString = "Center"
        UltraGridColumn185.CellAppearance = Appearance105
        UltraGridColumn185.Header.VisiblePosition = 0
        UltraGridColumn185.Width = 80
        Appearance106.TextHAlignAsString = "Right"
        UltraGridColumn54.CellAppearance = Appearance106
        UltraGridColumn54.Header.VisiblePosition = 3
        UltraGridColumn54.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(37, 0)
        UltraGridColumn54.Width = 80
        Appearance350.TextHAlignAsString = "Right"
        UltraGridColumn379.CellAppearance = Appearance350
        UltraGridColumn379.Header.VisiblePosition = 4
        UltraGridColumn379.Width = 70
        Appearance351.TextHAlignAsString = "Right"
        UltraGridColumn401.CellAppearance = Appearance351
        UltraGridColumn401.Header.VisiblePosition = 5
        UltraGridColumn401.Width = 70
        Appearance352.TextHAlignAsString = "Right"
        UltraGridColumn402.CellAppearance = Appearance352
        UltraGridColumn402.Header.VisiblePosition = 6
        UltraGridColumn402.Width = 70
        UltraGridColumn403.Header.VisiblePosition = 7
        UltraGridColumn1392.Header.VisiblePosition = 9
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn2, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn54, UltraGridColumn379, UltraGridColumn401, UltraGridColumn402, UltraGridColumn403, UltraGridColumn1392})
        Me.GridOrc.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.GridOrc.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.GridOrc.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.GridOrc.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.GridOrc.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GridOrc.DisplayLayout.Override.MaxSelectedRows = 1
        Me.GridOrc.DisplayLayout.Override.NullText = ""
        Me.GridOrc.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridOrc.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridOrc.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridOrc.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridOrc.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.GridOrc.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.GridOrc.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridOrc.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.GridOrc.Location = New System.Drawing.Point(6, 47)
        Me.GridOrc.Name = "GridOrc"
        Me.GridOrc.Size = New System.Drawing.Size(366, 268)
        Me.GridOrc.TabIndex = 0
        '
        'npEit
        '
        Me.npEit.AllowDrop = True
        Me.npEit.BackColor = System.Drawing.Color.Transparent
        Me.npEit.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Small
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
        HeaderImage8.Image = CType(resources.GetObject("HeaderImage8.Image"), System.Drawing.Image)
        Me.npEit.HeaderImage = HeaderImage8
        Me.npEit.HeaderText = "Encomendas a Fornecedores"
        Me.npEit.IsExpanded = True
        Me.npEit.Location = New System.Drawing.Point(810, 5)
        Me.npEit.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Panel
        Me.npEit.Name = "npEit"
        Me.npEit.OriginalFooterVisible = False
        Me.npEit.OriginalHeight = 0
        Me.npEit.Resizable = False
        Me.npEit.Size = New System.Drawing.Size(377, 321)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.UseColor
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.Rectangle1
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle7.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle4.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.npEit.Style = PanelStyle4
        Me.npEit.TabIndex = 9
        '
        'GridEncFor
        '
        Me.GridEncFor.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridEncFor.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.Width = 70
        UltraGridColumn186.Header.VisiblePosition = 1
        UltraGridColumn186.Width = 70
        UltraGridColumn187.Header.VisiblePosition = 2
        UltraGridColumn187.Width = 200
        Appearance30.TextHAlignAsString = "Center"
        UltraGridColumn188.CellAppearance = Appearance30
        UltraGridColumn188.Header.VisiblePosition = 3
        UltraGridColumn188.Width = 80
        Appearance31.TextHAlignAsString = "Right"
        UltraGridColumn189.CellAppearance = Appearance31
        UltraGridColumn189.Header.VisiblePosition = 4
        UltraGridColumn189.Width = 80
        Appearance37.TextHAlignAsString = "Center"
        UltraGridColumn190.CellAppearance = Appearance37
        UltraGridColumn190.Header.VisiblePosition = 5
        UltraGridColumn190.Width = 50
        Appearance35.TextHAlignAsString = "Right"
        UltraGridColumn191.CellAppearance = Appearance35
        UltraGridColumn191.Header.VisiblePosition = 6
        UltraGridColumn191.Width = 70
        Appearance18.TextHAlignAsString = "Right"
        UltraGridColumn406.CellAppearance = Appearance18
        UltraGridColumn406.Header.VisiblePosition = 7
        UltraGridColumn406.Width = 70
        Appearance32.TextHAlignAsString = "Right"
        UltraGridColumn407.CellAppearance = Appearance32
        UltraGridColumn407.Header.VisiblePosition = 8
        UltraGridColumn407.Width = 70
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn5, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190, UltraGridColumn191, UltraGridColumn406, UltraGridColumn407})
        Me.GridEncFor.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.GridEncFor.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.GridEncFor.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.GridEncFor.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.GridEncFor.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GridEncFor.DisplayLayout.Override.MaxSelectedRows = 1
        Me.GridEncFor.DisplayLayout.Override.NullText = ""
        Me.GridEncFor.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridEncFor.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncFor.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncFor.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncFor.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.GridEncFor.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.GridEncFor.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridEncFor.Location = New System.Drawing.Point(8, 48)
        Me.GridEncFor.Name = "GridEncFor"
        Me.GridEncFor.Size = New System.Drawing.Size(362, 268)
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
        ContainerImage5.Size = PureComponents.NicePanel.ContainerImageSize.Small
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
        HeaderImage10.Image = CType(resources.GetObject("HeaderImage10.Image"), System.Drawing.Image)
        Me.npIcl.HeaderImage = HeaderImage10
        Me.npIcl.HeaderText = "Encomendas de Clientes"
        Me.npIcl.IsExpanded = True
        Me.npIcl.Location = New System.Drawing.Point(810, 333)
        Me.npIcl.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Panel
        Me.npIcl.Name = "npIcl"
        Me.npIcl.OriginalFooterVisible = False
        Me.npIcl.OriginalHeight = 0
        Me.npIcl.Resizable = False
        Me.npIcl.Size = New System.Drawing.Size(377, 321)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle5.BorderStyle = PureComponents.NicePanel.BorderStyle.UseColor
        ContainerStyle5.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle5.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = PureComponents.NicePanel.Shape.Rectangle1
        PanelStyle5.ContainerStyle = ContainerStyle5
        PanelHeaderStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle9.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle9.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle9.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle9.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle9.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle5.FooterStyle = PanelHeaderStyle9
        PanelHeaderStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle10.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle10.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle5.HeaderStyle = PanelHeaderStyle10
        Me.npIcl.Style = PanelStyle5
        Me.npIcl.TabIndex = 10
        '
        'GridEncCli
        '
        Me.GridEncCli.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridEncCli.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridColumn43.Header.VisiblePosition = 5
        UltraGridColumn43.Width = 70
        UltraGridColumn192.Header.VisiblePosition = 1
        UltraGridColumn192.Width = 70
        UltraGridColumn193.Header.VisiblePosition = 2
        UltraGridColumn193.Width = 200
        Appearance21.TextHAlignAsString = "Center"
        UltraGridColumn194.CellAppearance = Appearance21
        UltraGridColumn194.Header.VisiblePosition = 0
        UltraGridColumn194.Width = 80
        Appearance13.TextHAlignAsString = "Right"
        UltraGridColumn122.CellAppearance = Appearance13
        UltraGridColumn122.Header.VisiblePosition = 8
        UltraGridColumn122.Width = 80
        Appearance39.TextHAlignAsString = "Center"
        UltraGridColumn408.CellAppearance = Appearance39
        UltraGridColumn408.Header.VisiblePosition = 4
        UltraGridColumn408.Width = 50
        Appearance38.TextHAlignAsString = "Right"
        UltraGridColumn195.CellAppearance = Appearance38
        UltraGridColumn195.Header.VisiblePosition = 3
        UltraGridColumn195.Width = 70
        Appearance20.TextHAlignAsString = "Right"
        UltraGridColumn409.CellAppearance = Appearance20
        UltraGridColumn409.Header.VisiblePosition = 6
        UltraGridColumn409.Width = 70
        Appearance36.TextHAlignAsString = "Right"
        UltraGridColumn410.CellAppearance = Appearance36
        UltraGridColumn410.Header.VisiblePosition = 7
        UltraGridColumn410.Width = 70
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn43, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194, UltraGridColumn122, UltraGridColumn408, UltraGridColumn195, UltraGridColumn409, UltraGridColumn410})
        Me.GridEncCli.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.GridEncCli.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.GridEncCli.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.GridEncCli.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.GridEncCli.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GridEncCli.DisplayLayout.Override.MaxSelectedRows = 1
        Me.GridEncCli.DisplayLayout.Override.NullText = ""
        Me.GridEncCli.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridEncCli.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncCli.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncCli.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncCli.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.GridEncCli.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.GridEncCli.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridEncCli.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.GridEncCli.Location = New System.Drawing.Point(8, 47)
        Me.GridEncCli.Name = "GridEncCli"
        Me.GridEncCli.Size = New System.Drawing.Size(362, 268)
        Me.GridEncCli.TabIndex = 0
        '
        'PCFPRO_Generic_Info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1190, 659)
        Me.Controls.Add(Me.npIcl)
        Me.Controls.Add(Me.npEit)
        Me.Controls.Add(Me.npMov)
        Me.Controls.Add(Me.npIte)
        Me.Controls.Add(Me.NicePanel00)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCFPRO_Generic_Info"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.NicePanel00.ResumeLayout(False)
        Me.NicePanel00.PerformLayout()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStkVirtual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTodos, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.npMov.ResumeLayout(False)
        CType(Me.GridMov, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npIte.ResumeLayout(False)
        CType(Me.GridOrc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npEit.ResumeLayout(False)
        CType(Me.GridEncFor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npIcl.ResumeLayout(False)
        CType(Me.GridEncCli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NicePanel00 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sStkVirtual As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTodos As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sNotes As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sCli2 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sEncFor As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents sEncCli As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sWarn As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStkAct2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sEPmc As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRefGen As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sBarras As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen6E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRef As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen5E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen4E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen3E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sVen2E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sVen1E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents npMov As PureComponents.NicePanel.NicePanel
    Friend WithEvents GridMov As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents npIte As PureComponents.NicePanel.NicePanel
    Friend WithEvents GridOrc As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents npEit As PureComponents.NicePanel.NicePanel
    Friend WithEvents GridEncFor As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents npIcl As PureComponents.NicePanel.NicePanel
    Friend WithEvents GridEncCli As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
