Partial Class PCFUTL_Bonus
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lFrom2 As System.Windows.Forms.Label
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents btnRun As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lForn As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sFam1 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sBon1 As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown
    Friend WithEvents lBonus As System.Windows.Forms.Label
    Friend WithEvents lFam1 As System.Windows.Forms.Label
    Friend WithEvents sBon2 As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown
    Friend WithEvents sFam2 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sBon4 As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown
    Friend WithEvents sFam4 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sBon3 As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown
    Friend WithEvents sFam3 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sBon6 As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown
    Friend WithEvents sFam6 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sBon5 As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown
    Friend WithEvents sFam5 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sBon8 As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown
    Friend WithEvents sFam8 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sBon7 As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown
    Friend WithEvents sFam7 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sBon10 As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown
    Friend WithEvents sFam10 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sBon9 As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown
    Friend WithEvents sFam9 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sSupplier As AxPOWERCOMBOLib.AxPowerCombo

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFUTL_Bonus))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CalculatorButton1 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(CType(15, Short))
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CalculatorButton2 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(CType(15, Short))
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CalculatorButton3 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(CType(15, Short))
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CalculatorButton4 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(CType(15, Short))
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CalculatorButton5 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(CType(15, Short))
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CalculatorButton6 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(CType(15, Short))
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CalculatorButton7 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(CType(15, Short))
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CalculatorButton8 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(CType(15, Short))
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CalculatorButton9 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(CType(15, Short))
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CalculatorButton10 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(CType(15, Short))
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnRun = New Infragistics.Win.Misc.UltraButton()
        Me.lForn = New System.Windows.Forms.Label()
        Me.lFrom2 = New System.Windows.Forms.Label()
        Me.lFrom = New System.Windows.Forms.Label()
        Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sBon10 = New Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown()
        Me.sFam10 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.sBon9 = New Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown()
        Me.sFam9 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.sBon8 = New Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown()
        Me.sFam8 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.sBon7 = New Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown()
        Me.sFam7 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.sBon6 = New Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown()
        Me.sFam6 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.sBon5 = New Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown()
        Me.sFam5 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.sBon4 = New Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown()
        Me.sFam4 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.sBon3 = New Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown()
        Me.sFam3 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.sBon2 = New Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown()
        Me.sFam2 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lBonus = New System.Windows.Forms.Label()
        Me.lFam1 = New System.Windows.Forms.Label()
        Me.sBon1 = New Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown()
        Me.sFam1 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.sSupplier = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sBon10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBon9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBon8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBon7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBon6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBon5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBon4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBon3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSupplier, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.SteelBlue
        Appearance1.BackColor2 = System.Drawing.Color.White
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(444, 48)
        Me.UltraLabel1.TabIndex = 7
        Me.UltraLabel1.Text = "Gestão de Bonus"
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(16, 304)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(416, 24)
        Me.UltraProgressBar1.TabIndex = 168
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'btnCancel
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnCancel.Appearance = Appearance2
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(232, 336)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Desiste"
        '
        'btnRun
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnRun.Appearance = Appearance3
        Me.btnRun.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnRun.Location = New System.Drawing.Point(96, 336)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(96, 44)
        Me.btnRun.TabIndex = 3
        Me.btnRun.Text = "Executa"
        '
        'lForn
        '
        Me.lForn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lForn.Location = New System.Drawing.Point(32, 72)
        Me.lForn.Name = "lForn"
        Me.lForn.Size = New System.Drawing.Size(80, 21)
        Me.lForn.TabIndex = 170
        Me.lForn.Text = "Fornecedor"
        Me.lForn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lFrom2
        '
        Me.lFrom2.BackColor = System.Drawing.Color.Transparent
        Me.lFrom2.Location = New System.Drawing.Point(224, 96)
        Me.lFrom2.Name = "lFrom2"
        Me.lFrom2.Size = New System.Drawing.Size(32, 21)
        Me.lFrom2.TabIndex = 214
        Me.lFrom2.Text = "até"
        Me.lFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lFrom
        '
        Me.lFrom.BackColor = System.Drawing.Color.Transparent
        Me.lFrom.Location = New System.Drawing.Point(32, 96)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(80, 21)
        Me.lFrom.TabIndex = 213
        Me.lFrom.Text = "Desde"
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDateTo
        '
        Me.sDateTo.DateButtons.Add(DateButton1)
        Me.sDateTo.Location = New System.Drawing.Point(256, 96)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.NonAutoSizeHeight = 24
        Me.sDateTo.Size = New System.Drawing.Size(104, 21)
        Me.sDateTo.TabIndex = 2
        '
        'sDateFrom
        '
        Me.sDateFrom.DateButtons.Add(DateButton2)
        Me.sDateFrom.Location = New System.Drawing.Point(112, 96)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.NonAutoSizeHeight = 16
        Me.sDateFrom.Size = New System.Drawing.Size(104, 21)
        Me.sDateFrom.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.sBon10)
        Me.GroupBox1.Controls.Add(Me.sFam10)
        Me.GroupBox1.Controls.Add(Me.sBon9)
        Me.GroupBox1.Controls.Add(Me.sFam9)
        Me.GroupBox1.Controls.Add(Me.sBon8)
        Me.GroupBox1.Controls.Add(Me.sFam8)
        Me.GroupBox1.Controls.Add(Me.sBon7)
        Me.GroupBox1.Controls.Add(Me.sFam7)
        Me.GroupBox1.Controls.Add(Me.sBon6)
        Me.GroupBox1.Controls.Add(Me.sFam6)
        Me.GroupBox1.Controls.Add(Me.sBon5)
        Me.GroupBox1.Controls.Add(Me.sFam5)
        Me.GroupBox1.Controls.Add(Me.sBon4)
        Me.GroupBox1.Controls.Add(Me.sFam4)
        Me.GroupBox1.Controls.Add(Me.sBon3)
        Me.GroupBox1.Controls.Add(Me.sFam3)
        Me.GroupBox1.Controls.Add(Me.sBon2)
        Me.GroupBox1.Controls.Add(Me.sFam2)
        Me.GroupBox1.Controls.Add(Me.lBonus)
        Me.GroupBox1.Controls.Add(Me.lFam1)
        Me.GroupBox1.Controls.Add(Me.sBon1)
        Me.GroupBox1.Controls.Add(Me.sFam1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 128)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(416, 168)
        Me.GroupBox1.TabIndex = 220
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(320, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 20)
        Me.Label1.TabIndex = 241
        Me.Label1.Text = "Bonus"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(224, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.TabIndex = 240
        Me.Label2.Text = "Família"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sBon10
        '
        Appearance4.FontData.BoldAsString = "False"
        Appearance4.FontData.ItalicAsString = "False"
        Appearance4.FontData.Name = "Microsoft Sans Serif"
        Appearance4.FontData.SizeInPoints = 8.25!
        Appearance4.FontData.StrikeoutAsString = "False"
        Appearance4.FontData.UnderlineAsString = "False"
        Appearance4.TextHAlignAsString = "Right"
        Me.sBon10.Appearance = Appearance4
        CalculatorButton1.Key = "."
        CalculatorButton1.KeyCodeAlternateValue = CType(190, Short)
        CalculatorButton1.KeyCodeValue = CType(110, Short)
        CalculatorButton1.Text = ","
        Me.sBon10.Buttons.AddRange(New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton() {CalculatorButton1})
        Me.sBon10.CalculatorDropDownStyle = CType(1, Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorDropDownStyle)
        Me.sBon10.Location = New System.Drawing.Point(320, 136)
        Me.sBon10.Name = "sBon10"
        Me.sBon10.NullText = "0"
        Me.sBon10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sBon10.Size = New System.Drawing.Size(75, 21)
        Me.sBon10.TabIndex = 19
        Me.sBon10.Text = "0"
        '
        'sFam10
        '
        Me.sFam10.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sFam10.Location = New System.Drawing.Point(224, 136)
        Me.sFam10.Name = "sFam10"
        Me.sFam10.Size = New System.Drawing.Size(80, 21)
        Me.sFam10.TabIndex = 18
        '
        'sBon9
        '
        Appearance5.FontData.BoldAsString = "False"
        Appearance5.FontData.ItalicAsString = "False"
        Appearance5.FontData.Name = "Microsoft Sans Serif"
        Appearance5.FontData.SizeInPoints = 8.25!
        Appearance5.FontData.StrikeoutAsString = "False"
        Appearance5.FontData.UnderlineAsString = "False"
        Appearance5.TextHAlignAsString = "Right"
        Me.sBon9.Appearance = Appearance5
        CalculatorButton2.Key = "."
        CalculatorButton2.KeyCodeAlternateValue = CType(190, Short)
        CalculatorButton2.KeyCodeValue = CType(110, Short)
        CalculatorButton2.Text = ","
        Me.sBon9.Buttons.AddRange(New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton() {CalculatorButton2})
        Me.sBon9.CalculatorDropDownStyle = CType(1, Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorDropDownStyle)
        Me.sBon9.Location = New System.Drawing.Point(320, 112)
        Me.sBon9.Name = "sBon9"
        Me.sBon9.NullText = "0"
        Me.sBon9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sBon9.Size = New System.Drawing.Size(75, 21)
        Me.sBon9.TabIndex = 17
        Me.sBon9.Text = "0"
        '
        'sFam9
        '
        Me.sFam9.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sFam9.Location = New System.Drawing.Point(224, 112)
        Me.sFam9.Name = "sFam9"
        Me.sFam9.Size = New System.Drawing.Size(80, 21)
        Me.sFam9.TabIndex = 16
        '
        'sBon8
        '
        Appearance6.FontData.BoldAsString = "False"
        Appearance6.FontData.ItalicAsString = "False"
        Appearance6.FontData.Name = "Microsoft Sans Serif"
        Appearance6.FontData.SizeInPoints = 8.25!
        Appearance6.FontData.StrikeoutAsString = "False"
        Appearance6.FontData.UnderlineAsString = "False"
        Appearance6.TextHAlignAsString = "Right"
        Me.sBon8.Appearance = Appearance6
        CalculatorButton3.Key = "."
        CalculatorButton3.KeyCodeAlternateValue = CType(190, Short)
        CalculatorButton3.KeyCodeValue = CType(110, Short)
        CalculatorButton3.Text = ","
        Me.sBon8.Buttons.AddRange(New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton() {CalculatorButton3})
        Me.sBon8.CalculatorDropDownStyle = CType(1, Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorDropDownStyle)
        Me.sBon8.Location = New System.Drawing.Point(320, 88)
        Me.sBon8.Name = "sBon8"
        Me.sBon8.NullText = "0"
        Me.sBon8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sBon8.Size = New System.Drawing.Size(75, 21)
        Me.sBon8.TabIndex = 15
        Me.sBon8.Text = "0"
        '
        'sFam8
        '
        Me.sFam8.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sFam8.Location = New System.Drawing.Point(224, 88)
        Me.sFam8.Name = "sFam8"
        Me.sFam8.Size = New System.Drawing.Size(80, 21)
        Me.sFam8.TabIndex = 14
        '
        'sBon7
        '
        Appearance7.FontData.BoldAsString = "False"
        Appearance7.FontData.ItalicAsString = "False"
        Appearance7.FontData.Name = "Microsoft Sans Serif"
        Appearance7.FontData.SizeInPoints = 8.25!
        Appearance7.FontData.StrikeoutAsString = "False"
        Appearance7.FontData.UnderlineAsString = "False"
        Appearance7.TextHAlignAsString = "Right"
        Me.sBon7.Appearance = Appearance7
        CalculatorButton4.Key = "."
        CalculatorButton4.KeyCodeAlternateValue = CType(190, Short)
        CalculatorButton4.KeyCodeValue = CType(110, Short)
        CalculatorButton4.Text = ","
        Me.sBon7.Buttons.AddRange(New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton() {CalculatorButton4})
        Me.sBon7.CalculatorDropDownStyle = CType(1, Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorDropDownStyle)
        Me.sBon7.Location = New System.Drawing.Point(320, 64)
        Me.sBon7.Name = "sBon7"
        Me.sBon7.NullText = "0"
        Me.sBon7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sBon7.Size = New System.Drawing.Size(75, 21)
        Me.sBon7.TabIndex = 13
        Me.sBon7.Text = "0"
        '
        'sFam7
        '
        Me.sFam7.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sFam7.Location = New System.Drawing.Point(224, 64)
        Me.sFam7.Name = "sFam7"
        Me.sFam7.Size = New System.Drawing.Size(80, 21)
        Me.sFam7.TabIndex = 12
        '
        'sBon6
        '
        Appearance8.FontData.BoldAsString = "False"
        Appearance8.FontData.ItalicAsString = "False"
        Appearance8.FontData.Name = "Microsoft Sans Serif"
        Appearance8.FontData.SizeInPoints = 8.25!
        Appearance8.FontData.StrikeoutAsString = "False"
        Appearance8.FontData.UnderlineAsString = "False"
        Appearance8.TextHAlignAsString = "Right"
        Me.sBon6.Appearance = Appearance8
        CalculatorButton5.Key = "."
        CalculatorButton5.KeyCodeAlternateValue = CType(190, Short)
        CalculatorButton5.KeyCodeValue = CType(110, Short)
        CalculatorButton5.Text = ","
        Me.sBon6.Buttons.AddRange(New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton() {CalculatorButton5})
        Me.sBon6.CalculatorDropDownStyle = CType(1, Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorDropDownStyle)
        Me.sBon6.Location = New System.Drawing.Point(320, 40)
        Me.sBon6.Name = "sBon6"
        Me.sBon6.NullText = "0"
        Me.sBon6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sBon6.Size = New System.Drawing.Size(75, 21)
        Me.sBon6.TabIndex = 11
        Me.sBon6.Text = "0"
        '
        'sFam6
        '
        Me.sFam6.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sFam6.Location = New System.Drawing.Point(224, 40)
        Me.sFam6.Name = "sFam6"
        Me.sFam6.Size = New System.Drawing.Size(80, 21)
        Me.sFam6.TabIndex = 10
        '
        'sBon5
        '
        Appearance9.FontData.BoldAsString = "False"
        Appearance9.FontData.ItalicAsString = "False"
        Appearance9.FontData.Name = "Microsoft Sans Serif"
        Appearance9.FontData.SizeInPoints = 8.25!
        Appearance9.FontData.StrikeoutAsString = "False"
        Appearance9.FontData.UnderlineAsString = "False"
        Appearance9.TextHAlignAsString = "Right"
        Me.sBon5.Appearance = Appearance9
        CalculatorButton6.Key = "."
        CalculatorButton6.KeyCodeAlternateValue = CType(190, Short)
        CalculatorButton6.KeyCodeValue = CType(110, Short)
        CalculatorButton6.Text = ","
        Me.sBon5.Buttons.AddRange(New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton() {CalculatorButton6})
        Me.sBon5.CalculatorDropDownStyle = CType(1, Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorDropDownStyle)
        Me.sBon5.Location = New System.Drawing.Point(112, 136)
        Me.sBon5.Name = "sBon5"
        Me.sBon5.NullText = "0"
        Me.sBon5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sBon5.Size = New System.Drawing.Size(75, 21)
        Me.sBon5.TabIndex = 9
        Me.sBon5.Text = "0"
        '
        'sFam5
        '
        Me.sFam5.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sFam5.Location = New System.Drawing.Point(16, 136)
        Me.sFam5.Name = "sFam5"
        Me.sFam5.Size = New System.Drawing.Size(80, 21)
        Me.sFam5.TabIndex = 8
        '
        'sBon4
        '
        Appearance10.FontData.BoldAsString = "False"
        Appearance10.FontData.ItalicAsString = "False"
        Appearance10.FontData.Name = "Microsoft Sans Serif"
        Appearance10.FontData.SizeInPoints = 8.25!
        Appearance10.FontData.StrikeoutAsString = "False"
        Appearance10.FontData.UnderlineAsString = "False"
        Appearance10.TextHAlignAsString = "Right"
        Me.sBon4.Appearance = Appearance10
        CalculatorButton7.Key = "."
        CalculatorButton7.KeyCodeAlternateValue = CType(190, Short)
        CalculatorButton7.KeyCodeValue = CType(110, Short)
        CalculatorButton7.Text = ","
        Me.sBon4.Buttons.AddRange(New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton() {CalculatorButton7})
        Me.sBon4.CalculatorDropDownStyle = CType(1, Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorDropDownStyle)
        Me.sBon4.Location = New System.Drawing.Point(112, 112)
        Me.sBon4.Name = "sBon4"
        Me.sBon4.NullText = "0"
        Me.sBon4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sBon4.Size = New System.Drawing.Size(75, 21)
        Me.sBon4.TabIndex = 7
        Me.sBon4.Text = "0"
        '
        'sFam4
        '
        Me.sFam4.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sFam4.Location = New System.Drawing.Point(16, 112)
        Me.sFam4.Name = "sFam4"
        Me.sFam4.Size = New System.Drawing.Size(80, 21)
        Me.sFam4.TabIndex = 6
        '
        'sBon3
        '
        Appearance11.FontData.BoldAsString = "False"
        Appearance11.FontData.ItalicAsString = "False"
        Appearance11.FontData.Name = "Microsoft Sans Serif"
        Appearance11.FontData.SizeInPoints = 8.25!
        Appearance11.FontData.StrikeoutAsString = "False"
        Appearance11.FontData.UnderlineAsString = "False"
        Appearance11.TextHAlignAsString = "Right"
        Me.sBon3.Appearance = Appearance11
        CalculatorButton8.Key = "."
        CalculatorButton8.KeyCodeAlternateValue = CType(190, Short)
        CalculatorButton8.KeyCodeValue = CType(110, Short)
        CalculatorButton8.Text = ","
        Me.sBon3.Buttons.AddRange(New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton() {CalculatorButton8})
        Me.sBon3.CalculatorDropDownStyle = CType(1, Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorDropDownStyle)
        Me.sBon3.Location = New System.Drawing.Point(112, 88)
        Me.sBon3.Name = "sBon3"
        Me.sBon3.NullText = "0"
        Me.sBon3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sBon3.Size = New System.Drawing.Size(75, 21)
        Me.sBon3.TabIndex = 5
        Me.sBon3.Text = "0"
        '
        'sFam3
        '
        Me.sFam3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sFam3.Location = New System.Drawing.Point(16, 88)
        Me.sFam3.Name = "sFam3"
        Me.sFam3.Size = New System.Drawing.Size(80, 21)
        Me.sFam3.TabIndex = 4
        '
        'sBon2
        '
        Appearance12.FontData.BoldAsString = "False"
        Appearance12.FontData.ItalicAsString = "False"
        Appearance12.FontData.Name = "Microsoft Sans Serif"
        Appearance12.FontData.SizeInPoints = 8.25!
        Appearance12.FontData.StrikeoutAsString = "False"
        Appearance12.FontData.UnderlineAsString = "False"
        Appearance12.TextHAlignAsString = "Right"
        Me.sBon2.Appearance = Appearance12
        CalculatorButton9.Key = "."
        CalculatorButton9.KeyCodeAlternateValue = CType(190, Short)
        CalculatorButton9.KeyCodeValue = CType(110, Short)
        CalculatorButton9.Text = ","
        Me.sBon2.Buttons.AddRange(New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton() {CalculatorButton9})
        Me.sBon2.CalculatorDropDownStyle = CType(1, Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorDropDownStyle)
        Me.sBon2.Location = New System.Drawing.Point(112, 64)
        Me.sBon2.Name = "sBon2"
        Me.sBon2.NullText = "0"
        Me.sBon2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sBon2.Size = New System.Drawing.Size(75, 21)
        Me.sBon2.TabIndex = 3
        Me.sBon2.Text = "0"
        '
        'sFam2
        '
        Me.sFam2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sFam2.Location = New System.Drawing.Point(16, 64)
        Me.sFam2.Name = "sFam2"
        Me.sFam2.Size = New System.Drawing.Size(80, 21)
        Me.sFam2.TabIndex = 2
        '
        'lBonus
        '
        Me.lBonus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lBonus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lBonus.Location = New System.Drawing.Point(112, 16)
        Me.lBonus.Name = "lBonus"
        Me.lBonus.Size = New System.Drawing.Size(75, 20)
        Me.lBonus.TabIndex = 221
        Me.lBonus.Text = "Bonus"
        Me.lBonus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lFam1
        '
        Me.lFam1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lFam1.Location = New System.Drawing.Point(16, 16)
        Me.lFam1.Name = "lFam1"
        Me.lFam1.Size = New System.Drawing.Size(80, 20)
        Me.lFam1.TabIndex = 220
        Me.lFam1.Text = "Família"
        Me.lFam1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sBon1
        '
        Appearance13.FontData.BoldAsString = "False"
        Appearance13.FontData.ItalicAsString = "False"
        Appearance13.FontData.Name = "Microsoft Sans Serif"
        Appearance13.FontData.SizeInPoints = 8.25!
        Appearance13.FontData.StrikeoutAsString = "False"
        Appearance13.FontData.UnderlineAsString = "False"
        Appearance13.TextHAlignAsString = "Right"
        Me.sBon1.Appearance = Appearance13
        CalculatorButton10.Key = "."
        CalculatorButton10.KeyCodeAlternateValue = CType(190, Short)
        CalculatorButton10.KeyCodeValue = CType(110, Short)
        CalculatorButton10.Text = ","
        Me.sBon1.Buttons.AddRange(New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton() {CalculatorButton10})
        Me.sBon1.CalculatorDropDownStyle = CType(1, Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorDropDownStyle)
        Me.sBon1.Location = New System.Drawing.Point(112, 40)
        Me.sBon1.Name = "sBon1"
        Me.sBon1.NullText = "0"
        Me.sBon1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sBon1.Size = New System.Drawing.Size(75, 21)
        Me.sBon1.TabIndex = 1
        Me.sBon1.Text = "0"
        '
        'sFam1
        '
        Me.sFam1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sFam1.Location = New System.Drawing.Point(16, 40)
        Me.sFam1.Name = "sFam1"
        Me.sFam1.Size = New System.Drawing.Size(80, 21)
        Me.sFam1.TabIndex = 0
        '
        'sSupplier
        '
        Me.sSupplier.AllowDrop = True
        Me.sSupplier.CausesValidation = False
        Me.sSupplier.DataSource = Nothing
        Me.sSupplier.Location = New System.Drawing.Point(112, 72)
        Me.sSupplier.Name = "sSupplier"
        Me.sSupplier.OcxState = CType(resources.GetObject("sSupplier.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSupplier.Size = New System.Drawing.Size(104, 21)
        Me.sSupplier.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 384)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 16)
        Me.Label3.TabIndex = 221
        Me.Label3.Text = "PCFUTL_Bonus"
        '
        'PCFUTL_Bonus
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(444, 403)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sSupplier)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lFrom2)
        Me.Controls.Add(Me.lFrom)
        Me.Controls.Add(Me.sDateTo)
        Me.Controls.Add(Me.sDateFrom)
        Me.Controls.Add(Me.lForn)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnRun)
        Me.Controls.Add(Me.UltraLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFUTL_Bonus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestão de Bonus"
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.sBon10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBon9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBon8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBon7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBon6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBon5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBon4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBon3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBon2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSupplier, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
