<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFUTL_Project
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lDescr As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFormTitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lPagares As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lCheques As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lInv As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel35 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel36 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel37 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel38 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents A3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents A2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents A1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents A6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents A5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents A4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents A9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents A8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents A7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents A12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents A11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents A10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents B10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents B9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents B8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents B7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents B6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents B5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents B4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents B3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents B2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents B1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents B12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents B11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents T4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents T3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents T2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents T1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Y3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Y2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Y1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents P1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents P2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents P3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents P6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents P5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents P4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents P9 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents P8 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents P7 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents P12 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents P11 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents P10 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Y4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents C12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents C11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents C10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents C9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents C8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents C7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents C6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents C5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents C4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents C3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents C2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents C1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Y5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents PCT1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents PCT2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblAnoX As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAnoB As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAnoC As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAnoA As Infragistics.Win.Misc.UltraLabel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFUTL_Project))
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblAnoX = New Infragistics.Win.Misc.UltraLabel
        Me.lblAnoB = New Infragistics.Win.Misc.UltraLabel
        Me.lblAnoC = New Infragistics.Win.Misc.UltraLabel
        Me.lDescr = New Infragistics.Win.Misc.UltraLabel
        Me.lblFormTitle = New Infragistics.Win.Misc.UltraLabel
        Me.lPagares = New Infragistics.Win.Misc.UltraLabel
        Me.lCheques = New Infragistics.Win.Misc.UltraLabel
        Me.lInv = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.A3 = New Infragistics.Win.Misc.UltraLabel
        Me.A2 = New Infragistics.Win.Misc.UltraLabel
        Me.A1 = New Infragistics.Win.Misc.UltraLabel
        Me.A6 = New Infragistics.Win.Misc.UltraLabel
        Me.A5 = New Infragistics.Win.Misc.UltraLabel
        Me.A4 = New Infragistics.Win.Misc.UltraLabel
        Me.A9 = New Infragistics.Win.Misc.UltraLabel
        Me.A8 = New Infragistics.Win.Misc.UltraLabel
        Me.A7 = New Infragistics.Win.Misc.UltraLabel
        Me.A12 = New Infragistics.Win.Misc.UltraLabel
        Me.A11 = New Infragistics.Win.Misc.UltraLabel
        Me.A10 = New Infragistics.Win.Misc.UltraLabel
        Me.B12 = New Infragistics.Win.Misc.UltraLabel
        Me.B11 = New Infragistics.Win.Misc.UltraLabel
        Me.B10 = New Infragistics.Win.Misc.UltraLabel
        Me.B9 = New Infragistics.Win.Misc.UltraLabel
        Me.B8 = New Infragistics.Win.Misc.UltraLabel
        Me.B7 = New Infragistics.Win.Misc.UltraLabel
        Me.B6 = New Infragistics.Win.Misc.UltraLabel
        Me.B5 = New Infragistics.Win.Misc.UltraLabel
        Me.B4 = New Infragistics.Win.Misc.UltraLabel
        Me.B3 = New Infragistics.Win.Misc.UltraLabel
        Me.B2 = New Infragistics.Win.Misc.UltraLabel
        Me.B1 = New Infragistics.Win.Misc.UltraLabel
        Me.P1 = New AxPOWEREDITLib.AxPowerEdit
        Me.P2 = New AxPOWEREDITLib.AxPowerEdit
        Me.P3 = New AxPOWEREDITLib.AxPowerEdit
        Me.P6 = New AxPOWEREDITLib.AxPowerEdit
        Me.P5 = New AxPOWEREDITLib.AxPowerEdit
        Me.P4 = New AxPOWEREDITLib.AxPowerEdit
        Me.P9 = New AxPOWEREDITLib.AxPowerEdit
        Me.P8 = New AxPOWEREDITLib.AxPowerEdit
        Me.P7 = New AxPOWEREDITLib.AxPowerEdit
        Me.P12 = New AxPOWEREDITLib.AxPowerEdit
        Me.P11 = New AxPOWEREDITLib.AxPowerEdit
        Me.P10 = New AxPOWEREDITLib.AxPowerEdit
        Me.T4 = New Infragistics.Win.Misc.UltraLabel
        Me.T3 = New Infragistics.Win.Misc.UltraLabel
        Me.T2 = New Infragistics.Win.Misc.UltraLabel
        Me.T1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel
        Me.Y3 = New Infragistics.Win.Misc.UltraLabel
        Me.Y2 = New Infragistics.Win.Misc.UltraLabel
        Me.Y1 = New Infragistics.Win.Misc.UltraLabel
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.Y4 = New Infragistics.Win.Misc.UltraLabel
        Me.C12 = New Infragistics.Win.Misc.UltraLabel
        Me.C11 = New Infragistics.Win.Misc.UltraLabel
        Me.C10 = New Infragistics.Win.Misc.UltraLabel
        Me.C9 = New Infragistics.Win.Misc.UltraLabel
        Me.C8 = New Infragistics.Win.Misc.UltraLabel
        Me.C7 = New Infragistics.Win.Misc.UltraLabel
        Me.C6 = New Infragistics.Win.Misc.UltraLabel
        Me.C5 = New Infragistics.Win.Misc.UltraLabel
        Me.C4 = New Infragistics.Win.Misc.UltraLabel
        Me.C3 = New Infragistics.Win.Misc.UltraLabel
        Me.C2 = New Infragistics.Win.Misc.UltraLabel
        Me.C1 = New Infragistics.Win.Misc.UltraLabel
        Me.lblAnoA = New Infragistics.Win.Misc.UltraLabel
        Me.Y5 = New Infragistics.Win.Misc.UltraLabel
        Me.PCT1 = New Infragistics.Win.Misc.UltraLabel
        Me.PCT2 = New Infragistics.Win.Misc.UltraLabel
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.P1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAnoX
        '
        Appearance55.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblAnoX.Appearance = Appearance55
        Me.lblAnoX.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAnoX.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAnoX.Location = New System.Drawing.Point(384, 64)
        Me.lblAnoX.Name = "lblAnoX"
        Me.lblAnoX.Size = New System.Drawing.Size(200, 21)
        Me.lblAnoX.TabIndex = 108
        Me.lblAnoX.Text = "Prev 2004"
        '
        'lblAnoB
        '
        Appearance7.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblAnoB.Appearance = Appearance7
        Me.lblAnoB.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAnoB.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAnoB.Location = New System.Drawing.Point(184, 64)
        Me.lblAnoB.Name = "lblAnoB"
        Me.lblAnoB.Size = New System.Drawing.Size(88, 21)
        Me.lblAnoB.TabIndex = 107
        Me.lblAnoB.Text = "2003"
        '
        'lblAnoC
        '
        Appearance8.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblAnoC.Appearance = Appearance8
        Me.lblAnoC.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAnoC.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAnoC.Location = New System.Drawing.Point(88, 64)
        Me.lblAnoC.Name = "lblAnoC"
        Me.lblAnoC.Size = New System.Drawing.Size(88, 21)
        Me.lblAnoC.TabIndex = 106
        Me.lblAnoC.Text = "2002"
        '
        'lDescr
        '
        Appearance9.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lDescr.Appearance = Appearance9
        Me.lDescr.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lDescr.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lDescr.Location = New System.Drawing.Point(16, 64)
        Me.lDescr.Name = "lDescr"
        Me.lDescr.Size = New System.Drawing.Size(64, 21)
        Me.lDescr.TabIndex = 105
        Me.lDescr.Text = "Mês"
        '
        'lblFormTitle
        '
        Appearance10.BackColor = System.Drawing.Color.LightSkyBlue
        Appearance10.BackColor2 = System.Drawing.Color.White
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.ForeColor = System.Drawing.Color.Black
        Appearance10.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblFormTitle.Appearance = Appearance10
        Me.lblFormTitle.BackColorInternal = System.Drawing.Color.Silver
        Me.lblFormTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblFormTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.lblFormTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblFormTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormTitle.ImageSize = New System.Drawing.Size(32, 32)
        Me.lblFormTitle.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.lblFormTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(602, 48)
        Me.lblFormTitle.TabIndex = 133
        Me.lblFormTitle.Text = "Previsão de Vendas"
        '
        'lPagares
        '
        Appearance54.BackColor = System.Drawing.Color.Honeydew
        Appearance54.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lPagares.Appearance = Appearance54
        Me.lPagares.BackColorInternal = System.Drawing.Color.White
        Me.lPagares.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lPagares.Location = New System.Drawing.Point(16, 136)
        Me.lPagares.Name = "lPagares"
        Me.lPagares.Size = New System.Drawing.Size(64, 21)
        Me.lPagares.TabIndex = 136
        Me.lPagares.Text = "Mar"
        '
        'lCheques
        '
        Appearance11.BackColor = System.Drawing.Color.Honeydew
        Appearance11.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lCheques.Appearance = Appearance11
        Me.lCheques.BackColorInternal = System.Drawing.Color.White
        Me.lCheques.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lCheques.Location = New System.Drawing.Point(16, 112)
        Me.lCheques.Name = "lCheques"
        Me.lCheques.Size = New System.Drawing.Size(64, 21)
        Me.lCheques.TabIndex = 135
        Me.lCheques.Text = "Fev"
        '
        'lInv
        '
        Appearance12.BackColor = System.Drawing.Color.Honeydew
        Appearance12.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lInv.Appearance = Appearance12
        Me.lInv.BackColorInternal = System.Drawing.Color.White
        Me.lInv.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lInv.Location = New System.Drawing.Point(16, 88)
        Me.lInv.Name = "lInv"
        Me.lInv.Size = New System.Drawing.Size(64, 21)
        Me.lInv.TabIndex = 134
        Me.lInv.Text = "Jan"
        '
        'UltraLabel1
        '
        Appearance13.BackColor = System.Drawing.Color.LightYellow
        Appearance13.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance13
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.LightYellow
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel1.Location = New System.Drawing.Point(16, 208)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(64, 21)
        Me.UltraLabel1.TabIndex = 139
        Me.UltraLabel1.Text = "Jun"
        '
        'UltraLabel2
        '
        Appearance14.BackColor = System.Drawing.Color.LightYellow
        Appearance14.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance14
        Me.UltraLabel2.BackColorInternal = System.Drawing.Color.LightYellow
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel2.Location = New System.Drawing.Point(16, 184)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(64, 21)
        Me.UltraLabel2.TabIndex = 138
        Me.UltraLabel2.Text = "Mai"
        '
        'UltraLabel3
        '
        Appearance15.BackColor = System.Drawing.Color.LightYellow
        Appearance15.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance15
        Me.UltraLabel3.BackColorInternal = System.Drawing.Color.LightYellow
        Me.UltraLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel3.Location = New System.Drawing.Point(16, 160)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(64, 21)
        Me.UltraLabel3.TabIndex = 137
        Me.UltraLabel3.Text = "Abr"
        '
        'UltraLabel4
        '
        Appearance16.BackColor = System.Drawing.Color.LavenderBlush
        Appearance16.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance16
        Me.UltraLabel4.BackColorInternal = System.Drawing.Color.White
        Me.UltraLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel4.Location = New System.Drawing.Point(16, 352)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(64, 21)
        Me.UltraLabel4.TabIndex = 145
        Me.UltraLabel4.Text = "Dez"
        '
        'UltraLabel5
        '
        Appearance17.BackColor = System.Drawing.Color.LavenderBlush
        Appearance17.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance17
        Me.UltraLabel5.BackColorInternal = System.Drawing.Color.White
        Me.UltraLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel5.Location = New System.Drawing.Point(16, 328)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(64, 21)
        Me.UltraLabel5.TabIndex = 144
        Me.UltraLabel5.Text = "Nov"
        '
        'UltraLabel6
        '
        Appearance18.BackColor = System.Drawing.Color.LavenderBlush
        Appearance18.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance18
        Me.UltraLabel6.BackColorInternal = System.Drawing.Color.White
        Me.UltraLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel6.Location = New System.Drawing.Point(16, 304)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(64, 21)
        Me.UltraLabel6.TabIndex = 143
        Me.UltraLabel6.Text = "Out"
        '
        'UltraLabel7
        '
        Appearance19.BackColor = System.Drawing.Color.AliceBlue
        Appearance19.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance19
        Me.UltraLabel7.BackColorInternal = System.Drawing.Color.White
        Me.UltraLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel7.Location = New System.Drawing.Point(16, 280)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(64, 21)
        Me.UltraLabel7.TabIndex = 142
        Me.UltraLabel7.Text = "Set"
        '
        'UltraLabel8
        '
        Appearance20.BackColor = System.Drawing.Color.AliceBlue
        Appearance20.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance20
        Me.UltraLabel8.BackColorInternal = System.Drawing.Color.White
        Me.UltraLabel8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel8.Location = New System.Drawing.Point(16, 256)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(64, 21)
        Me.UltraLabel8.TabIndex = 141
        Me.UltraLabel8.Text = "Ago"
        '
        'UltraLabel9
        '
        Appearance21.BackColor = System.Drawing.Color.AliceBlue
        Appearance21.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance21
        Me.UltraLabel9.BackColorInternal = System.Drawing.Color.White
        Me.UltraLabel9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel9.Location = New System.Drawing.Point(16, 232)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(64, 21)
        Me.UltraLabel9.TabIndex = 140
        Me.UltraLabel9.Text = "Jul"
        '
        'A3
        '
        Appearance22.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Middle"
        Me.A3.Appearance = Appearance22
        Me.A3.BackColorInternal = System.Drawing.Color.Honeydew
        Me.A3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.A3.Location = New System.Drawing.Point(88, 136)
        Me.A3.Name = "A3"
        Me.A3.Size = New System.Drawing.Size(88, 21)
        Me.A3.TabIndex = 148
        Me.A3.Text = "1,234"
        '
        'A2
        '
        Appearance23.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Middle"
        Me.A2.Appearance = Appearance23
        Me.A2.BackColorInternal = System.Drawing.Color.Honeydew
        Me.A2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.A2.Location = New System.Drawing.Point(88, 112)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(88, 21)
        Me.A2.TabIndex = 147
        Me.A2.Text = "1,234"
        '
        'A1
        '
        Appearance56.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance56.TextHAlignAsString = "Right"
        Appearance56.TextVAlignAsString = "Middle"
        Me.A1.Appearance = Appearance56
        Me.A1.BackColorInternal = System.Drawing.Color.Honeydew
        Me.A1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.A1.Location = New System.Drawing.Point(88, 88)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(88, 21)
        Me.A1.TabIndex = 146
        Me.A1.Text = "1,234"
        '
        'A6
        '
        Appearance24.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance24.TextHAlignAsString = "Right"
        Appearance24.TextVAlignAsString = "Middle"
        Me.A6.Appearance = Appearance24
        Me.A6.BackColorInternal = System.Drawing.Color.LightYellow
        Me.A6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.A6.Location = New System.Drawing.Point(88, 208)
        Me.A6.Name = "A6"
        Me.A6.Size = New System.Drawing.Size(88, 21)
        Me.A6.TabIndex = 151
        Me.A6.Text = "1,234"
        '
        'A5
        '
        Appearance25.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance25.TextHAlignAsString = "Right"
        Appearance25.TextVAlignAsString = "Middle"
        Me.A5.Appearance = Appearance25
        Me.A5.BackColorInternal = System.Drawing.Color.LightYellow
        Me.A5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.A5.Location = New System.Drawing.Point(88, 184)
        Me.A5.Name = "A5"
        Me.A5.Size = New System.Drawing.Size(88, 21)
        Me.A5.TabIndex = 150
        Me.A5.Text = "1,234"
        '
        'A4
        '
        Appearance26.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance26.TextHAlignAsString = "Right"
        Appearance26.TextVAlignAsString = "Middle"
        Me.A4.Appearance = Appearance26
        Me.A4.BackColorInternal = System.Drawing.Color.LightYellow
        Me.A4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.A4.Location = New System.Drawing.Point(88, 160)
        Me.A4.Name = "A4"
        Me.A4.Size = New System.Drawing.Size(88, 21)
        Me.A4.TabIndex = 149
        Me.A4.Text = "1,234"
        '
        'A9
        '
        Appearance27.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance27.TextHAlignAsString = "Right"
        Appearance27.TextVAlignAsString = "Middle"
        Me.A9.Appearance = Appearance27
        Me.A9.BackColorInternal = System.Drawing.Color.AliceBlue
        Me.A9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.A9.Location = New System.Drawing.Point(88, 280)
        Me.A9.Name = "A9"
        Me.A9.Size = New System.Drawing.Size(88, 21)
        Me.A9.TabIndex = 154
        Me.A9.Text = "1,234"
        '
        'A8
        '
        Appearance28.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance28.TextHAlignAsString = "Right"
        Appearance28.TextVAlignAsString = "Middle"
        Me.A8.Appearance = Appearance28
        Me.A8.BackColorInternal = System.Drawing.Color.AliceBlue
        Me.A8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.A8.Location = New System.Drawing.Point(88, 256)
        Me.A8.Name = "A8"
        Me.A8.Size = New System.Drawing.Size(88, 21)
        Me.A8.TabIndex = 153
        Me.A8.Text = "1,234"
        '
        'A7
        '
        Appearance29.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance29.TextHAlignAsString = "Right"
        Appearance29.TextVAlignAsString = "Middle"
        Me.A7.Appearance = Appearance29
        Me.A7.BackColorInternal = System.Drawing.Color.AliceBlue
        Me.A7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.A7.Location = New System.Drawing.Point(88, 232)
        Me.A7.Name = "A7"
        Me.A7.Size = New System.Drawing.Size(88, 21)
        Me.A7.TabIndex = 152
        Me.A7.Text = "1,234"
        '
        'A12
        '
        Appearance30.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance30.TextHAlignAsString = "Right"
        Appearance30.TextVAlignAsString = "Middle"
        Me.A12.Appearance = Appearance30
        Me.A12.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.A12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.A12.Location = New System.Drawing.Point(88, 352)
        Me.A12.Name = "A12"
        Me.A12.Size = New System.Drawing.Size(88, 21)
        Me.A12.TabIndex = 157
        Me.A12.Text = "1,234"
        '
        'A11
        '
        Appearance31.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance31.TextHAlignAsString = "Right"
        Appearance31.TextVAlignAsString = "Middle"
        Me.A11.Appearance = Appearance31
        Me.A11.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.A11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.A11.Location = New System.Drawing.Point(88, 328)
        Me.A11.Name = "A11"
        Me.A11.Size = New System.Drawing.Size(88, 21)
        Me.A11.TabIndex = 156
        Me.A11.Text = "1,234"
        '
        'A10
        '
        Appearance32.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance32.TextHAlignAsString = "Right"
        Appearance32.TextVAlignAsString = "Middle"
        Me.A10.Appearance = Appearance32
        Me.A10.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.A10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.A10.Location = New System.Drawing.Point(88, 304)
        Me.A10.Name = "A10"
        Me.A10.Size = New System.Drawing.Size(88, 21)
        Me.A10.TabIndex = 155
        Me.A10.Text = "1,234"
        '
        'B12
        '
        Appearance33.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance33.TextHAlignAsString = "Right"
        Appearance33.TextVAlignAsString = "Middle"
        Me.B12.Appearance = Appearance33
        Me.B12.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.B12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.B12.Location = New System.Drawing.Point(184, 352)
        Me.B12.Name = "B12"
        Me.B12.Size = New System.Drawing.Size(88, 21)
        Me.B12.TabIndex = 169
        Me.B12.Text = "1,234"
        '
        'B11
        '
        Appearance34.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance34.TextHAlignAsString = "Right"
        Appearance34.TextVAlignAsString = "Middle"
        Me.B11.Appearance = Appearance34
        Me.B11.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.B11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.B11.Location = New System.Drawing.Point(184, 328)
        Me.B11.Name = "B11"
        Me.B11.Size = New System.Drawing.Size(88, 21)
        Me.B11.TabIndex = 168
        Me.B11.Text = "1,234"
        '
        'B10
        '
        Appearance35.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance35.TextHAlignAsString = "Right"
        Appearance35.TextVAlignAsString = "Middle"
        Me.B10.Appearance = Appearance35
        Me.B10.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.B10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.B10.Location = New System.Drawing.Point(184, 304)
        Me.B10.Name = "B10"
        Me.B10.Size = New System.Drawing.Size(88, 21)
        Me.B10.TabIndex = 167
        Me.B10.Text = "1,234"
        '
        'B9
        '
        Appearance36.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance36.TextHAlignAsString = "Right"
        Appearance36.TextVAlignAsString = "Middle"
        Me.B9.Appearance = Appearance36
        Me.B9.BackColorInternal = System.Drawing.Color.AliceBlue
        Me.B9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.B9.Location = New System.Drawing.Point(184, 280)
        Me.B9.Name = "B9"
        Me.B9.Size = New System.Drawing.Size(88, 21)
        Me.B9.TabIndex = 166
        Me.B9.Text = "1,234"
        '
        'B8
        '
        Appearance37.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance37.TextHAlignAsString = "Right"
        Appearance37.TextVAlignAsString = "Middle"
        Me.B8.Appearance = Appearance37
        Me.B8.BackColorInternal = System.Drawing.Color.AliceBlue
        Me.B8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.B8.Location = New System.Drawing.Point(184, 256)
        Me.B8.Name = "B8"
        Me.B8.Size = New System.Drawing.Size(88, 21)
        Me.B8.TabIndex = 165
        Me.B8.Text = "1,234"
        '
        'B7
        '
        Appearance38.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance38.TextHAlignAsString = "Right"
        Appearance38.TextVAlignAsString = "Middle"
        Me.B7.Appearance = Appearance38
        Me.B7.BackColorInternal = System.Drawing.Color.AliceBlue
        Me.B7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.B7.Location = New System.Drawing.Point(184, 232)
        Me.B7.Name = "B7"
        Me.B7.Size = New System.Drawing.Size(88, 21)
        Me.B7.TabIndex = 164
        Me.B7.Text = "1,234"
        '
        'B6
        '
        Appearance39.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance39.TextHAlignAsString = "Right"
        Appearance39.TextVAlignAsString = "Middle"
        Me.B6.Appearance = Appearance39
        Me.B6.BackColorInternal = System.Drawing.Color.LightYellow
        Me.B6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.B6.Location = New System.Drawing.Point(184, 208)
        Me.B6.Name = "B6"
        Me.B6.Size = New System.Drawing.Size(88, 21)
        Me.B6.TabIndex = 163
        Me.B6.Text = "1,234"
        '
        'B5
        '
        Appearance40.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance40.TextHAlignAsString = "Right"
        Appearance40.TextVAlignAsString = "Middle"
        Me.B5.Appearance = Appearance40
        Me.B5.BackColorInternal = System.Drawing.Color.LightYellow
        Me.B5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.B5.Location = New System.Drawing.Point(184, 184)
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(88, 21)
        Me.B5.TabIndex = 162
        Me.B5.Text = "1,234"
        '
        'B4
        '
        Appearance41.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance41.TextHAlignAsString = "Right"
        Appearance41.TextVAlignAsString = "Middle"
        Me.B4.Appearance = Appearance41
        Me.B4.BackColorInternal = System.Drawing.Color.LightYellow
        Me.B4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.B4.Location = New System.Drawing.Point(184, 160)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(88, 21)
        Me.B4.TabIndex = 161
        Me.B4.Text = "1,234"
        '
        'B3
        '
        Appearance42.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance42.TextHAlignAsString = "Right"
        Appearance42.TextVAlignAsString = "Middle"
        Me.B3.Appearance = Appearance42
        Me.B3.BackColorInternal = System.Drawing.Color.Honeydew
        Me.B3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.B3.Location = New System.Drawing.Point(184, 136)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(88, 21)
        Me.B3.TabIndex = 160
        Me.B3.Text = "1,234"
        '
        'B2
        '
        Appearance43.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance43.TextHAlignAsString = "Right"
        Appearance43.TextVAlignAsString = "Middle"
        Me.B2.Appearance = Appearance43
        Me.B2.BackColorInternal = System.Drawing.Color.Honeydew
        Me.B2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.B2.Location = New System.Drawing.Point(184, 112)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(88, 21)
        Me.B2.TabIndex = 159
        Me.B2.Text = "1,234"
        '
        'B1
        '
        Appearance44.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance44.TextHAlignAsString = "Right"
        Appearance44.TextVAlignAsString = "Middle"
        Me.B1.Appearance = Appearance44
        Me.B1.BackColorInternal = System.Drawing.Color.Honeydew
        Me.B1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.B1.Location = New System.Drawing.Point(184, 88)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(88, 21)
        Me.B1.TabIndex = 158
        Me.B1.Text = "1,234"
        '
        'P1
        '
        Me.P1.Location = New System.Drawing.Point(384, 88)
        Me.P1.Name = "P1"
        Me.P1.OcxState = CType(resources.GetObject("P1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.P1.Size = New System.Drawing.Size(96, 22)
        Me.P1.TabIndex = 170
        '
        'P2
        '
        Me.P2.Location = New System.Drawing.Point(384, 112)
        Me.P2.Name = "P2"
        Me.P2.OcxState = CType(resources.GetObject("P2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.P2.Size = New System.Drawing.Size(96, 22)
        Me.P2.TabIndex = 171
        '
        'P3
        '
        Me.P3.Location = New System.Drawing.Point(384, 136)
        Me.P3.Name = "P3"
        Me.P3.OcxState = CType(resources.GetObject("P3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.P3.Size = New System.Drawing.Size(96, 22)
        Me.P3.TabIndex = 172
        '
        'P6
        '
        Me.P6.Location = New System.Drawing.Point(384, 208)
        Me.P6.Name = "P6"
        Me.P6.OcxState = CType(resources.GetObject("P6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.P6.Size = New System.Drawing.Size(96, 22)
        Me.P6.TabIndex = 175
        '
        'P5
        '
        Me.P5.Location = New System.Drawing.Point(384, 184)
        Me.P5.Name = "P5"
        Me.P5.OcxState = CType(resources.GetObject("P5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.P5.Size = New System.Drawing.Size(96, 22)
        Me.P5.TabIndex = 174
        '
        'P4
        '
        Me.P4.Location = New System.Drawing.Point(384, 160)
        Me.P4.Name = "P4"
        Me.P4.OcxState = CType(resources.GetObject("P4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.P4.Size = New System.Drawing.Size(96, 22)
        Me.P4.TabIndex = 173
        '
        'P9
        '
        Me.P9.Location = New System.Drawing.Point(384, 280)
        Me.P9.Name = "P9"
        Me.P9.OcxState = CType(resources.GetObject("P9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.P9.Size = New System.Drawing.Size(96, 22)
        Me.P9.TabIndex = 178
        '
        'P8
        '
        Me.P8.Location = New System.Drawing.Point(384, 256)
        Me.P8.Name = "P8"
        Me.P8.OcxState = CType(resources.GetObject("P8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.P8.Size = New System.Drawing.Size(96, 22)
        Me.P8.TabIndex = 177
        '
        'P7
        '
        Me.P7.Location = New System.Drawing.Point(384, 232)
        Me.P7.Name = "P7"
        Me.P7.OcxState = CType(resources.GetObject("P7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.P7.Size = New System.Drawing.Size(96, 22)
        Me.P7.TabIndex = 176
        '
        'P12
        '
        Me.P12.Location = New System.Drawing.Point(384, 352)
        Me.P12.Name = "P12"
        Me.P12.OcxState = CType(resources.GetObject("P12.OcxState"), System.Windows.Forms.AxHost.State)
        Me.P12.Size = New System.Drawing.Size(96, 22)
        Me.P12.TabIndex = 181
        '
        'P11
        '
        Me.P11.Location = New System.Drawing.Point(384, 328)
        Me.P11.Name = "P11"
        Me.P11.OcxState = CType(resources.GetObject("P11.OcxState"), System.Windows.Forms.AxHost.State)
        Me.P11.Size = New System.Drawing.Size(96, 22)
        Me.P11.TabIndex = 180
        '
        'P10
        '
        Me.P10.Location = New System.Drawing.Point(384, 304)
        Me.P10.Name = "P10"
        Me.P10.OcxState = CType(resources.GetObject("P10.OcxState"), System.Windows.Forms.AxHost.State)
        Me.P10.Size = New System.Drawing.Size(96, 22)
        Me.P10.TabIndex = 179
        '
        'T4
        '
        Appearance52.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance52.TextHAlignAsString = "Right"
        Appearance52.TextVAlignAsString = "Middle"
        Me.T4.Appearance = Appearance52
        Me.T4.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.T4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.T4.Location = New System.Drawing.Point(496, 352)
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(88, 21)
        Me.T4.TabIndex = 191
        Me.T4.Text = "1,234"
        '
        'T3
        '
        Appearance45.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance45.TextHAlignAsString = "Right"
        Appearance45.TextVAlignAsString = "Middle"
        Me.T3.Appearance = Appearance45
        Me.T3.BackColorInternal = System.Drawing.Color.AliceBlue
        Me.T3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.T3.Location = New System.Drawing.Point(496, 280)
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(88, 21)
        Me.T3.TabIndex = 190
        Me.T3.Text = "1,234"
        '
        'T2
        '
        Appearance46.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance46.TextHAlignAsString = "Right"
        Appearance46.TextVAlignAsString = "Middle"
        Me.T2.Appearance = Appearance46
        Me.T2.BackColorInternal = System.Drawing.Color.LightYellow
        Me.T2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.T2.Location = New System.Drawing.Point(496, 208)
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(88, 21)
        Me.T2.TabIndex = 189
        Me.T2.Text = "1,234"
        '
        'T1
        '
        Appearance47.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance47.TextHAlignAsString = "Right"
        Appearance47.TextVAlignAsString = "Middle"
        Me.T1.Appearance = Appearance47
        Me.T1.BackColorInternal = System.Drawing.Color.Honeydew
        Me.T1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.T1.Location = New System.Drawing.Point(496, 136)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(88, 21)
        Me.T1.TabIndex = 188
        Me.T1.Text = "1,234"
        '
        'UltraLabel35
        '
        Appearance48.BackColor = System.Drawing.Color.LavenderBlush
        Appearance48.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.UltraLabel35.Appearance = Appearance48
        Me.UltraLabel35.BackColorInternal = System.Drawing.Color.White
        Me.UltraLabel35.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel35.Location = New System.Drawing.Point(496, 328)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(88, 21)
        Me.UltraLabel35.TabIndex = 187
        Me.UltraLabel35.Text = "Out - Dez"
        '
        'UltraLabel36
        '
        Appearance49.BackColor = System.Drawing.Color.AliceBlue
        Appearance49.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.UltraLabel36.Appearance = Appearance49
        Me.UltraLabel36.BackColorInternal = System.Drawing.Color.White
        Me.UltraLabel36.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel36.Location = New System.Drawing.Point(496, 256)
        Me.UltraLabel36.Name = "UltraLabel36"
        Me.UltraLabel36.Size = New System.Drawing.Size(88, 21)
        Me.UltraLabel36.TabIndex = 186
        Me.UltraLabel36.Text = "Jul - Set"
        '
        'UltraLabel37
        '
        Appearance50.BackColor = System.Drawing.Color.LightYellow
        Appearance50.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.UltraLabel37.Appearance = Appearance50
        Me.UltraLabel37.BackColorInternal = System.Drawing.Color.LightYellow
        Me.UltraLabel37.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel37.Location = New System.Drawing.Point(496, 184)
        Me.UltraLabel37.Name = "UltraLabel37"
        Me.UltraLabel37.Size = New System.Drawing.Size(88, 21)
        Me.UltraLabel37.TabIndex = 185
        Me.UltraLabel37.Text = "Abr - Jun"
        '
        'UltraLabel38
        '
        Appearance51.BackColor = System.Drawing.Color.Honeydew
        Appearance51.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.UltraLabel38.Appearance = Appearance51
        Me.UltraLabel38.BackColorInternal = System.Drawing.Color.White
        Me.UltraLabel38.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel38.Location = New System.Drawing.Point(496, 112)
        Me.UltraLabel38.Name = "UltraLabel38"
        Me.UltraLabel38.Size = New System.Drawing.Size(88, 21)
        Me.UltraLabel38.TabIndex = 184
        Me.UltraLabel38.Text = "Jan - Mar"
        '
        'Y3
        '
        Appearance53.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance53.TextHAlignAsString = "Right"
        Appearance53.TextVAlignAsString = "Middle"
        Me.Y3.Appearance = Appearance53
        Me.Y3.BackColorInternal = System.Drawing.Color.PapayaWhip
        Me.Y3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Y3.Location = New System.Drawing.Point(280, 384)
        Me.Y3.Name = "Y3"
        Me.Y3.Size = New System.Drawing.Size(88, 21)
        Me.Y3.TabIndex = 199
        Me.Y3.Text = "10%"
        '
        'Y2
        '
        Appearance6.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.Y2.Appearance = Appearance6
        Me.Y2.BackColorInternal = System.Drawing.Color.PapayaWhip
        Me.Y2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Y2.Location = New System.Drawing.Point(184, 384)
        Me.Y2.Name = "Y2"
        Me.Y2.Size = New System.Drawing.Size(88, 21)
        Me.Y2.TabIndex = 198
        Me.Y2.Text = "1,234"
        '
        'Y1
        '
        Appearance2.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.Y1.Appearance = Appearance2
        Me.Y1.BackColorInternal = System.Drawing.Color.PapayaWhip
        Me.Y1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Y1.Location = New System.Drawing.Point(88, 384)
        Me.Y1.Name = "Y1"
        Me.Y1.Size = New System.Drawing.Size(88, 21)
        Me.Y1.TabIndex = 197
        Me.Y1.Text = "1,234"
        '
        'btnReturn
        '
        Appearance1.Image = CType(resources.GetObject("Appearance53.Image"), Object)
        Me.btnReturn.Appearance = Appearance1
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(272, 448)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 200
        Me.btnReturn.Text = "Retorna"
        Me.btnReturn.UseMnemonic = False
        '
        'Y4
        '
        Appearance3.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.Y4.Appearance = Appearance3
        Me.Y4.BackColorInternal = System.Drawing.Color.PapayaWhip
        Me.Y4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Y4.Location = New System.Drawing.Point(384, 384)
        Me.Y4.Name = "Y4"
        Me.Y4.Size = New System.Drawing.Size(96, 21)
        Me.Y4.TabIndex = 214
        Me.Y4.Text = "1,234"
        '
        'C12
        '
        Appearance4.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.C12.Appearance = Appearance4
        Me.C12.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.C12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C12.Location = New System.Drawing.Point(280, 352)
        Me.C12.Name = "C12"
        Me.C12.Size = New System.Drawing.Size(88, 21)
        Me.C12.TabIndex = 213
        Me.C12.Text = "1,234"
        '
        'C11
        '
        Appearance5.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.C11.Appearance = Appearance5
        Me.C11.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.C11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C11.Location = New System.Drawing.Point(280, 328)
        Me.C11.Name = "C11"
        Me.C11.Size = New System.Drawing.Size(88, 21)
        Me.C11.TabIndex = 212
        Me.C11.Text = "1,234"
        '
        'C10
        '
        Appearance57.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance57.TextHAlignAsString = "Right"
        Appearance57.TextVAlignAsString = "Middle"
        Me.C10.Appearance = Appearance57
        Me.C10.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.C10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C10.Location = New System.Drawing.Point(280, 304)
        Me.C10.Name = "C10"
        Me.C10.Size = New System.Drawing.Size(88, 21)
        Me.C10.TabIndex = 211
        Me.C10.Text = "1,234"
        '
        'C9
        '
        Appearance58.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance58.TextHAlignAsString = "Right"
        Appearance58.TextVAlignAsString = "Middle"
        Me.C9.Appearance = Appearance58
        Me.C9.BackColorInternal = System.Drawing.Color.AliceBlue
        Me.C9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C9.Location = New System.Drawing.Point(280, 280)
        Me.C9.Name = "C9"
        Me.C9.Size = New System.Drawing.Size(88, 21)
        Me.C9.TabIndex = 210
        Me.C9.Text = "1,234"
        '
        'C8
        '
        Appearance59.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance59.TextHAlignAsString = "Right"
        Appearance59.TextVAlignAsString = "Middle"
        Me.C8.Appearance = Appearance59
        Me.C8.BackColorInternal = System.Drawing.Color.AliceBlue
        Me.C8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C8.Location = New System.Drawing.Point(280, 256)
        Me.C8.Name = "C8"
        Me.C8.Size = New System.Drawing.Size(88, 21)
        Me.C8.TabIndex = 209
        Me.C8.Text = "1,234"
        '
        'C7
        '
        Appearance60.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance60.TextHAlignAsString = "Right"
        Appearance60.TextVAlignAsString = "Middle"
        Me.C7.Appearance = Appearance60
        Me.C7.BackColorInternal = System.Drawing.Color.AliceBlue
        Me.C7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C7.Location = New System.Drawing.Point(280, 232)
        Me.C7.Name = "C7"
        Me.C7.Size = New System.Drawing.Size(88, 21)
        Me.C7.TabIndex = 208
        Me.C7.Text = "1,234"
        '
        'C6
        '
        Appearance61.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance61.TextHAlignAsString = "Right"
        Appearance61.TextVAlignAsString = "Middle"
        Me.C6.Appearance = Appearance61
        Me.C6.BackColorInternal = System.Drawing.Color.LightYellow
        Me.C6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C6.Location = New System.Drawing.Point(280, 208)
        Me.C6.Name = "C6"
        Me.C6.Size = New System.Drawing.Size(88, 21)
        Me.C6.TabIndex = 207
        Me.C6.Text = "1,234"
        '
        'C5
        '
        Appearance62.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance62.TextHAlignAsString = "Right"
        Appearance62.TextVAlignAsString = "Middle"
        Me.C5.Appearance = Appearance62
        Me.C5.BackColorInternal = System.Drawing.Color.LightYellow
        Me.C5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C5.Location = New System.Drawing.Point(280, 184)
        Me.C5.Name = "C5"
        Me.C5.Size = New System.Drawing.Size(88, 21)
        Me.C5.TabIndex = 206
        Me.C5.Text = "1,234"
        '
        'C4
        '
        Appearance63.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance63.TextHAlignAsString = "Right"
        Appearance63.TextVAlignAsString = "Middle"
        Me.C4.Appearance = Appearance63
        Me.C4.BackColorInternal = System.Drawing.Color.LightYellow
        Me.C4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C4.Location = New System.Drawing.Point(280, 160)
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(88, 21)
        Me.C4.TabIndex = 205
        Me.C4.Text = "1,234"
        '
        'C3
        '
        Appearance64.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance64.TextHAlignAsString = "Right"
        Appearance64.TextVAlignAsString = "Middle"
        Me.C3.Appearance = Appearance64
        Me.C3.BackColorInternal = System.Drawing.Color.Honeydew
        Me.C3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C3.Location = New System.Drawing.Point(280, 136)
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(88, 21)
        Me.C3.TabIndex = 204
        Me.C3.Text = "1,234"
        '
        'C2
        '
        Appearance65.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance65.TextHAlignAsString = "Right"
        Appearance65.TextVAlignAsString = "Middle"
        Me.C2.Appearance = Appearance65
        Me.C2.BackColorInternal = System.Drawing.Color.Honeydew
        Me.C2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C2.Location = New System.Drawing.Point(280, 112)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(88, 21)
        Me.C2.TabIndex = 203
        Me.C2.Text = "1,234"
        '
        'C1
        '
        Appearance66.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance66.TextHAlignAsString = "Right"
        Appearance66.TextVAlignAsString = "Middle"
        Me.C1.Appearance = Appearance66
        Me.C1.BackColorInternal = System.Drawing.Color.Honeydew
        Me.C1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C1.Location = New System.Drawing.Point(280, 88)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(88, 21)
        Me.C1.TabIndex = 202
        Me.C1.Text = "1,234"
        '
        'lblAnoA
        '
        Appearance67.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblAnoA.Appearance = Appearance67
        Me.lblAnoA.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAnoA.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAnoA.Location = New System.Drawing.Point(280, 64)
        Me.lblAnoA.Name = "lblAnoA"
        Me.lblAnoA.Size = New System.Drawing.Size(88, 21)
        Me.lblAnoA.TabIndex = 201
        Me.lblAnoA.Text = "2004 "
        '
        'Y5
        '
        Appearance68.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance68.TextHAlignAsString = "Right"
        Appearance68.TextVAlignAsString = "Middle"
        Me.Y5.Appearance = Appearance68
        Me.Y5.BackColorInternal = System.Drawing.Color.PapayaWhip
        Me.Y5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Y5.Location = New System.Drawing.Point(496, 384)
        Me.Y5.Name = "Y5"
        Me.Y5.Size = New System.Drawing.Size(88, 21)
        Me.Y5.TabIndex = 215
        Me.Y5.Text = "1,234"
        '
        'PCT1
        '
        Appearance69.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance69.TextHAlignAsString = "Right"
        Appearance69.TextVAlignAsString = "Middle"
        Me.PCT1.Appearance = Appearance69
        Me.PCT1.BackColorInternal = System.Drawing.Color.AliceBlue
        Me.PCT1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PCT1.Location = New System.Drawing.Point(224, 408)
        Me.PCT1.Name = "PCT1"
        Me.PCT1.Size = New System.Drawing.Size(48, 21)
        Me.PCT1.TabIndex = 216
        Me.PCT1.Text = "10.5%"
        '
        'PCT2
        '
        Appearance70.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance70.TextHAlignAsString = "Right"
        Appearance70.TextVAlignAsString = "Middle"
        Me.PCT2.Appearance = Appearance70
        Me.PCT2.BackColorInternal = System.Drawing.Color.AliceBlue
        Me.PCT2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PCT2.Location = New System.Drawing.Point(536, 408)
        Me.PCT2.Name = "PCT2"
        Me.PCT2.Size = New System.Drawing.Size(48, 21)
        Me.PCT2.TabIndex = 217
        Me.PCT2.Text = "10.5%"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 472)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 218
        Me.Label1.Text = "PCFUTL_Project"
        '
        'PCFUTL_Project
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(602, 498)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PCT2)
        Me.Controls.Add(Me.PCT1)
        Me.Controls.Add(Me.Y5)
        Me.Controls.Add(Me.Y4)
        Me.Controls.Add(Me.C12)
        Me.Controls.Add(Me.C11)
        Me.Controls.Add(Me.C10)
        Me.Controls.Add(Me.C9)
        Me.Controls.Add(Me.C8)
        Me.Controls.Add(Me.C7)
        Me.Controls.Add(Me.C6)
        Me.Controls.Add(Me.C5)
        Me.Controls.Add(Me.C4)
        Me.Controls.Add(Me.C3)
        Me.Controls.Add(Me.C2)
        Me.Controls.Add(Me.C1)
        Me.Controls.Add(Me.lblAnoA)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.Y3)
        Me.Controls.Add(Me.Y2)
        Me.Controls.Add(Me.Y1)
        Me.Controls.Add(Me.T4)
        Me.Controls.Add(Me.T3)
        Me.Controls.Add(Me.T2)
        Me.Controls.Add(Me.T1)
        Me.Controls.Add(Me.UltraLabel35)
        Me.Controls.Add(Me.UltraLabel36)
        Me.Controls.Add(Me.UltraLabel37)
        Me.Controls.Add(Me.UltraLabel38)
        Me.Controls.Add(Me.P12)
        Me.Controls.Add(Me.P11)
        Me.Controls.Add(Me.P10)
        Me.Controls.Add(Me.P9)
        Me.Controls.Add(Me.P8)
        Me.Controls.Add(Me.P7)
        Me.Controls.Add(Me.P6)
        Me.Controls.Add(Me.P5)
        Me.Controls.Add(Me.P4)
        Me.Controls.Add(Me.P3)
        Me.Controls.Add(Me.P2)
        Me.Controls.Add(Me.P1)
        Me.Controls.Add(Me.B12)
        Me.Controls.Add(Me.B11)
        Me.Controls.Add(Me.B10)
        Me.Controls.Add(Me.B9)
        Me.Controls.Add(Me.B8)
        Me.Controls.Add(Me.B7)
        Me.Controls.Add(Me.B6)
        Me.Controls.Add(Me.B5)
        Me.Controls.Add(Me.B4)
        Me.Controls.Add(Me.B3)
        Me.Controls.Add(Me.B2)
        Me.Controls.Add(Me.B1)
        Me.Controls.Add(Me.A12)
        Me.Controls.Add(Me.A11)
        Me.Controls.Add(Me.A10)
        Me.Controls.Add(Me.A9)
        Me.Controls.Add(Me.A8)
        Me.Controls.Add(Me.A7)
        Me.Controls.Add(Me.A6)
        Me.Controls.Add(Me.A5)
        Me.Controls.Add(Me.A4)
        Me.Controls.Add(Me.A3)
        Me.Controls.Add(Me.A2)
        Me.Controls.Add(Me.A1)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.lPagares)
        Me.Controls.Add(Me.lCheques)
        Me.Controls.Add(Me.lInv)
        Me.Controls.Add(Me.lblFormTitle)
        Me.Controls.Add(Me.lblAnoX)
        Me.Controls.Add(Me.lblAnoB)
        Me.Controls.Add(Me.lblAnoC)
        Me.Controls.Add(Me.lDescr)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFUTL_Project"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Previsão de Vendas"
        CType(Me.P1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
