Partial Class PCFGRA_162_Totais_de_Vendas
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ChartArea4 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea
        Dim Legend1 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend
        Dim Series3 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Dim Title4 As Dundas.Charting.WinControl.Title = New Dundas.Charting.WinControl.Title
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFGRA_162_Totais_de_Vendas))
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim UltraToolbar6 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim gOptionsMenu2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gOptionsMenu")
        Dim gOptionsMenu3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gOptionsMenu")
        Dim gTipo2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gTipo")
        Dim gFormato2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFormato")
        Dim gMoldura2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gMoldura")
        Dim gCores2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gCores")
        Dim Vista18 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Vista")
        Dim Intervalos16 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Intervalos")
        Dim Valores16 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Valores")
        Dim AZ3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AZ")
        Dim AM3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AM")
        Dim TB3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TB")
        Dim BG3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BG")
        Dim gFormato3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFormato")
        Dim TR1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TR")
        Dim BG4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BG")
        Dim AM6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AM")
        Dim AQ2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AQ")
        Dim TB4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TB")
        Dim AZ4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AZ")
        Dim TC2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TC")
        Dim CH2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CH")
        Dim EX2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EX")
        Dim gTipo3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gTipo")
        Dim gBarras3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gBarras")
        Dim gCilindros3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCilindros")
        Dim gLinhas3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gLinhas")
        Dim gArea2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArea")
        Dim gCurva3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCurva")
        Dim gBarras4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gBarras")
        Dim gCilindros4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCilindros")
        Dim gLinhas4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gLinhas")
        Dim gCurva4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCurva")
        Dim gMoldura3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gMoldura")
        Dim gEmboss2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gEmboss")
        Dim gDestacado2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gDestacado")
        Dim gCavado2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCavado")
        Dim gArredondado2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArredondado")
        Dim gQuadrado2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gQuadrado")
        Dim gEmboss3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gEmboss")
        Dim gDestacado3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gDestacado")
        Dim gCavado3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCavado")
        Dim gArredondado3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArredondado")
        Dim gQuadrado3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gQuadrado")
        Dim gArredondadoInt2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArredondadoInt")
        Dim TC3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TC")
        Dim CH3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CH")
        Dim AQ3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AQ")
        Dim gCores3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gCores")
        Dim gAno1 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno1")
        Dim gAno2 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno2")
        Dim gAno3 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno3")
        Dim gAno4 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno1")
        Dim gAno5 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno2")
        Dim gAno6 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno3")
        Dim Vista19 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Vista")
        Dim D12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("2D")
        Dim D13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("3D")
        Dim Predefinidos11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Predefinidos")
        Dim D14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("2D")
        Dim D15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("3D")
        Dim Intervalos17 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Intervalos")
        Dim ValoresMensais As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Valores Mensais")
        Dim Trimestrais3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Trimestrais")
        Dim Anuais3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Anuais")
        Dim ValoresMensais2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Valores Mensais")
        Dim Trimestrais4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Trimestrais")
        Dim Anuais4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Anuais")
        Dim Valores17 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Valores")
        Dim MostraValores7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Mostra Valores")
        Dim EsondeValores3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Esconde Valores")
        Dim MostraValores8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Mostra Valores")
        Dim EsondeValores4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Esconde Valores")
        Dim TR2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TR")
        Dim EX3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EX")
        Dim gArea3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArea")
        Me.Chart1 = New Dundas.Charting.WinControl.Chart
        Me.sTodos = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        Me.btnCopy = New Infragistics.Win.Misc.UltraButton
        Me.btnRetorna = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel40 = New Infragistics.Win.Misc.UltraLabel
        Me.sProject = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Teste4_Fill_Panel = New System.Windows.Forms.Panel
        Me.Label1 = New Infragistics.Win.Misc.UltraLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnCalc = New Infragistics.Win.Misc.UltraButton
        Me.CliControl = New Infragistics.Win.Misc.UltraButton
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lCli = New System.Windows.Forms.Label
        Me.lMapType = New System.Windows.Forms.GroupBox
        Me.sMapType = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.sPopup = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTodos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProject, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Teste4_Fill_Panel.SuspendLayout()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lMapType.SuspendLayout()
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPopup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Chart1.BorderLineColor = System.Drawing.Color.LightSlateGray
        Me.Chart1.BorderSkin.FrameBackColor = System.Drawing.Color.SteelBlue
        Me.Chart1.BorderSkin.FrameBackGradientEndColor = System.Drawing.Color.LightBlue
        Me.Chart1.BorderSkin.PageColor = System.Drawing.Color.AliceBlue
        Me.Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameTitle5
        ChartArea4.Area3DStyle.Enable3D = True
        ChartArea4.Area3DStyle.Light = Dundas.Charting.WinControl.LightStyle.Realistic
        ChartArea4.AxisX.LineColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea4.AxisX.MajorGrid.LineColor = System.Drawing.Color.LightSteelBlue
        ChartArea4.AxisX.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea4.AxisX.MajorTickMark.Style = Dundas.Charting.WinControl.TickMarkStyle.None
        ChartArea4.AxisX2.LineColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea4.AxisY.LineColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea4.AxisY.MajorGrid.LineColor = System.Drawing.Color.LightSteelBlue
        ChartArea4.AxisY.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea4.AxisY2.LineColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea4.BackColor = System.Drawing.Color.Lavender
        ChartArea4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea4.BorderStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        ChartArea4.Name = "Default"
        ChartArea4.ShadowOffset = 2
        Me.Chart1.ChartAreas.Add(ChartArea4)
        Me.sPopup.SetContextMenuUltra(Me.Chart1, "gOptionsMenu")
        Legend1.BackColor = System.Drawing.Color.Lavender
        Legend1.BorderColor = System.Drawing.Color.Gray
        Legend1.DockToChartArea = "Default"
        Legend1.Enabled = False
        Legend1.Name = "Default"
        Legend1.ShadowOffset = 2
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(8, 64)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = Dundas.Charting.WinControl.ChartColorPalette.EarthTones
        Series3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series3.CustomAttributes = "LabelStyle=TopRight"
        Series3.Name = "Vendas"
        Series3.ShadowOffset = 2
        Series3.ShowLabelAsValue = True
        Series3.XValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series3.YValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Size = New System.Drawing.Size(888, 440)
        Me.Chart1.TabIndex = 0
        Title4.Name = "Title1"
        Title4.Text = "Empresa Exemplo, Lda."
        Me.Chart1.Titles.Add(Title4)
        '
        'sTodos
        '
        Me.sTodos.Checked = True
        Me.sTodos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.sTodos.Location = New System.Drawing.Point(576, 536)
        Me.sTodos.Name = "sTodos"
        Me.sTodos.Size = New System.Drawing.Size(120, 16)
        Me.sTodos.TabIndex = 206
        Me.sTodos.Text = "Todos os clientes"
        '
        'btnPrint
        '
        Appearance15.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnPrint.Appearance = Appearance15
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(224, 568)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 216
        Me.btnPrint.Text = "Imprime"
        '
        'btnNext
        '
        Appearance16.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Appearance16.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance16
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(64, 568)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 215
        '
        'btnPrev
        '
        Appearance17.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Appearance17.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance17
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(8, 568)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 214
        '
        'btnCopy
        '
        Appearance13.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        Me.btnCopy.Appearance = Appearance13
        Me.btnCopy.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCopy.Location = New System.Drawing.Point(120, 568)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(96, 44)
        Me.btnCopy.TabIndex = 213
        Me.btnCopy.Text = "Copía"
        '
        'btnRetorna
        '
        Appearance14.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        Me.btnRetorna.Appearance = Appearance14
        Me.btnRetorna.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnRetorna.Location = New System.Drawing.Point(432, 568)
        Me.btnRetorna.Name = "btnRetorna"
        Me.btnRetorna.Size = New System.Drawing.Size(96, 44)
        Me.btnRetorna.TabIndex = 212
        Me.btnRetorna.Text = "Retorna"
        '
        'UltraLabel40
        '
        Appearance18.BackColor = System.Drawing.Color.Transparent
        Appearance18.BackColor2 = System.Drawing.Color.Transparent
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance18.ForeColor = System.Drawing.Color.Black
        Appearance18.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel40.Appearance = Appearance18
        Me.UltraLabel40.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel40.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel40.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel40.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel40.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel40.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel40.Name = "UltraLabel40"
        Me.UltraLabel40.Size = New System.Drawing.Size(888, 48)
        Me.UltraLabel40.TabIndex = 218
        Me.UltraLabel40.Text = "Totais de Vendas"
        '
        'sProject
        '
        Me.sProject.Location = New System.Drawing.Point(576, 568)
        Me.sProject.Name = "sProject"
        Me.sProject.Size = New System.Drawing.Size(120, 16)
        Me.sProject.TabIndex = 232
        Me.sProject.Text = "Com Projecção"
        '
        'Teste4_Fill_Panel
        '
        Me.Teste4_Fill_Panel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Teste4_Fill_Panel.Controls.Add(Me.Label1)
        Me.Teste4_Fill_Panel.Controls.Add(Me.Label2)
        Me.Teste4_Fill_Panel.Controls.Add(Me.btnCalc)
        Me.Teste4_Fill_Panel.Controls.Add(Me.CliControl)
        Me.Teste4_Fill_Panel.Controls.Add(Me.sCliCode)
        Me.Teste4_Fill_Panel.Controls.Add(Me.lCli)
        Me.Teste4_Fill_Panel.Controls.Add(Me.lMapType)
        Me.Teste4_Fill_Panel.Controls.Add(Me.sProject)
        Me.Teste4_Fill_Panel.Controls.Add(Me.btnPrint)
        Me.Teste4_Fill_Panel.Controls.Add(Me.btnNext)
        Me.Teste4_Fill_Panel.Controls.Add(Me.btnPrev)
        Me.Teste4_Fill_Panel.Controls.Add(Me.btnCopy)
        Me.Teste4_Fill_Panel.Controls.Add(Me.btnRetorna)
        Me.Teste4_Fill_Panel.Controls.Add(Me.sTodos)
        Me.Teste4_Fill_Panel.Controls.Add(Me.UltraLabel40)
        Me.Teste4_Fill_Panel.Controls.Add(Me.Chart1)
        Me.Teste4_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Teste4_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Teste4_Fill_Panel.Location = New System.Drawing.Point(0, 23)
        Me.Teste4_Fill_Panel.Name = "Teste4_Fill_Panel"
        Me.Teste4_Fill_Panel.Size = New System.Drawing.Size(906, 626)
        Me.Teste4_Fill_Panel.TabIndex = 0
        '
        'Label1
        '
        Appearance11.BackColor = System.Drawing.Color.Transparent
        Appearance11.BackColor2 = System.Drawing.Color.Transparent
        Me.Label1.Appearance = Appearance11
        Me.Label1.BackColorInternal = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(248, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 32)
        Me.Label1.TabIndex = 242
        Me.Label1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(808, 600)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 240
        Me.Label2.Text = "PCFGRA_162"
        '
        'btnCalc
        '
        Appearance12.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnCalc.Appearance = Appearance12
        Me.btnCalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalc.Location = New System.Drawing.Point(328, 568)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(96, 44)
        Me.btnCalc.TabIndex = 239
        Me.btnCalc.Text = "Calcula"
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(208, 528)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(24, 21)
        Me.CliControl.TabIndex = 238
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'sCliCode
        '
        Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sCliCode.Location = New System.Drawing.Point(96, 528)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(104, 21)
        Me.sCliCode.TabIndex = 237
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(16, 528)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(72, 21)
        Me.lCli.TabIndex = 236
        Me.lCli.Text = "Cliente"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lMapType
        '
        Me.lMapType.BackColor = System.Drawing.Color.Transparent
        Me.lMapType.Controls.Add(Me.sMapType)
        Me.lMapType.Location = New System.Drawing.Point(704, 520)
        Me.lMapType.Name = "lMapType"
        Me.lMapType.Size = New System.Drawing.Size(192, 72)
        Me.lMapType.TabIndex = 234
        Me.lMapType.TabStop = False
        Me.lMapType.Text = "Tipo de Mapa"
        '
        'sMapType
        '
        Me.sMapType.BackColor = System.Drawing.Color.Transparent
        Me.sMapType.BackColorInternal = System.Drawing.Color.Transparent
        Me.sMapType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem9.DataValue = "ValueListItem0"
        ValueListItem9.DisplayText = "Valor das Vendas"
        ValueListItem10.DataValue = "ValueListItem1"
        ValueListItem10.DisplayText = "Lucro sobre as Vendas"
        Me.sMapType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem9, ValueListItem10})
        Me.sMapType.ItemSpacingHorizontal = 40
        Me.sMapType.ItemSpacingVertical = 6
        Me.sMapType.Location = New System.Drawing.Point(24, 24)
        Me.sMapType.Name = "sMapType"
        Me.sMapType.Size = New System.Drawing.Size(152, 40)
        Me.sMapType.TabIndex = 0
        '
        '_PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Left
        '
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Left.BackColor = System.Drawing.SystemColors.Control
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 23)
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Left.Name = "_PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Left"
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 626)
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Left.ToolbarsManager = Me.sPopup
        '
        'sPopup
        '
        Me.sPopup.DesignerFlags = 1
        Me.sPopup.DockWithinContainer = Me
        Me.sPopup.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.sPopup.ShowFullMenusDelay = 500
        UltraToolbar6.DockedColumn = 0
        UltraToolbar6.DockedRow = 0
        UltraToolbar6.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {gOptionsMenu2})
        UltraToolbar6.Text = "UltraToolbar1"
        Me.sPopup.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar6})
        gOptionsMenu3.SharedPropsInternal.Caption = "Opções para Gráfico"
        gOptionsMenu3.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {gTipo2, gFormato2, gMoldura2, gCores2, Vista18, Intervalos16, Valores16})
        AZ3.SharedPropsInternal.Caption = "6 - Azul Metálico"
        AZ3.SharedPropsInternal.Category = "asp"
        AM3.SharedPropsInternal.Caption = "3 - Ameixas"
        AM3.SharedPropsInternal.Category = "asp"
        TB3.SharedPropsInternal.Caption = "5 - Terra Batida"
        TB3.SharedPropsInternal.Category = "asp"
        BG3.SharedPropsInternal.Caption = "2 - Bege"
        BG3.SharedPropsInternal.Category = "asp"
        gFormato3.SharedPropsInternal.Caption = "Aspecto"
        gFormato3.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {TR1, BG4, AM6, AQ2, TB4, AZ4, TC2, CH2, EX2})
        gTipo3.SharedPropsInternal.Caption = "Tipo de Gráfico"
        gTipo3.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {gBarras3, gCilindros3, gLinhas3, gArea2, gCurva3})
        gBarras4.SharedPropsInternal.Caption = "Colunas"
        gCilindros4.SharedPropsInternal.Caption = "Cilindros"
        gLinhas4.SharedPropsInternal.Caption = "Linhas"
        gCurva4.SharedPropsInternal.Caption = "Curva"
        gMoldura3.SharedPropsInternal.Caption = "Moldura"
        gMoldura3.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {gEmboss2, gDestacado2, gCavado2, gArredondado2, gQuadrado2})
        gEmboss3.SharedPropsInternal.Caption = "Emboss"
        gDestacado3.SharedPropsInternal.Caption = "Destacado"
        gCavado3.SharedPropsInternal.Caption = "Cavado"
        gArredondado3.SharedPropsInternal.Caption = "Arredondado"
        gQuadrado3.SharedPropsInternal.Caption = "Quadrado"
        gArredondadoInt2.SharedPropsInternal.Caption = "Arredondado no Interior"
        TC3.SharedPropsInternal.Caption = "7 - Tons de Cinza"
        TC3.SharedPropsInternal.Category = "asp"
        CH3.SharedPropsInternal.Caption = "8 - Chocolate"
        CH3.SharedPropsInternal.Category = "asp"
        AQ3.SharedPropsInternal.Caption = "4 - Aquário"
        AQ3.SharedPropsInternal.Category = "asp"
        gCores3.SharedPropsInternal.Caption = "Cores"
        gCores3.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {gAno1, gAno2, gAno3})
        gAno4.AllowTearaway = True
        gAno4.SharedPropsInternal.Caption = "Ano 1"
        gAno5.SharedPropsInternal.Caption = "Ano 2"
        gAno6.SharedPropsInternal.Caption = "Ano 3"
        Vista19.SharedPropsInternal.Caption = "Vista"
        Vista19.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {D12, D13})
        Predefinidos11.SharedPropsInternal.Caption = "Predefinidos"
        D14.SharedPropsInternal.Caption = "2D"
        D15.SharedPropsInternal.Caption = "3D"
        Intervalos17.SharedPropsInternal.Caption = "Intervalos"
        Intervalos17.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ValoresMensais, Trimestrais3, Anuais3})
        ValoresMensais2.SharedPropsInternal.Caption = "Valores Mensais"
        Trimestrais4.SharedPropsInternal.Caption = "Trimestrais"
        Anuais4.SharedPropsInternal.Caption = "Anuais"
        Valores17.SharedPropsInternal.Caption = "Valores"
        Valores17.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {MostraValores7, EsondeValores3})
        MostraValores8.SharedPropsInternal.Caption = "Mostra Valores"
        EsondeValores4.SharedPropsInternal.Caption = "Esconde Valores"
        TR2.SharedPropsInternal.Caption = "1 - Transparente"
        TR2.SharedPropsInternal.Category = "asp"
        EX3.SharedPropsInternal.Caption = "9 - Tipo Excel"
        EX3.SharedPropsInternal.Category = "asp"
        gArea3.SharedPropsInternal.Caption = "Area"
        Me.sPopup.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {gOptionsMenu3, AZ3, AM3, TB3, BG3, gFormato3, gTipo3, gBarras4, gCilindros4, gLinhas4, gCurva4, gMoldura3, gEmboss3, gDestacado3, gCavado3, gArredondado3, gQuadrado3, gArredondadoInt2, TC3, CH3, AQ3, gCores3, gAno4, gAno5, gAno6, Vista19, Predefinidos11, D14, D15, Intervalos17, ValoresMensais2, Trimestrais4, Anuais4, Valores17, MostraValores8, EsondeValores4, TR2, EX3, gArea3})
        Me.sPopup.Visible = False
        '
        '_PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Right
        '
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Right.BackColor = System.Drawing.SystemColors.Control
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(906, 23)
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Right.Name = "_PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Right"
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 626)
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Right.ToolbarsManager = Me.sPopup
        '
        '_PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Top
        '
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Top.BackColor = System.Drawing.SystemColors.Control
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Top.Name = "_PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Top"
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(906, 23)
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Top.ToolbarsManager = Me.sPopup
        '
        '_PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Bottom
        '
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.SystemColors.Control
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 649)
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Bottom.Name = "_PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Bottom"
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(906, 0)
        Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.sPopup
        '
        'PCFGRA_162_Totais_de_Vendas
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(906, 649)
        Me.sPopup.SetContextMenuUltra(Me, "gOptionsMenu")
        Me.Controls.Add(Me.Teste4_Fill_Panel)
        Me.Controls.Add(Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Bottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFGRA_162_Totais_de_Vendas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Total de Vendas"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTodos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProject, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Teste4_Fill_Panel.ResumeLayout(False)
        Me.Teste4_Fill_Panel.PerformLayout()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lMapType.ResumeLayout(False)
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPopup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
