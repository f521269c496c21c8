<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_K33_Itens_Orçamentos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMAP_K33_Itens_Orçamentos))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Me.lLimit = New System.Windows.Forms.Label
        Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.VendControl = New Infragistics.Win.Misc.UltraButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.sVendCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.CliControl = New Infragistics.Win.Misc.UltraButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.Label9 = New System.Windows.Forms.Label
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.Label2 = New System.Windows.Forms.Label
        Me.sAlter = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sOrcNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.sObra = New AxPOWERCOMBOLib.AxPowerCombo
        Me.SitA = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.SitB = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.SitC = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.SitD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.SitX = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAlter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrcNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SitA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SitB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SitC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SitD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SitX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lLimit
        '
        Me.lLimit.BackColor = System.Drawing.Color.Transparent
        Me.lLimit.Location = New System.Drawing.Point(32, 176)
        Me.lLimit.Name = "lLimit"
        Me.lLimit.Size = New System.Drawing.Size(56, 21)
        Me.lLimit.TabIndex = 232
        Me.lLimit.Text = "Data"
        Me.lLimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDateFrom
        '
        Me.sDateFrom.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDateFrom.DateButtons.Add(DateButton1)
        Me.sDateFrom.Location = New System.Drawing.Point(96, 176)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.NonAutoSizeHeight = 16
        Me.sDateFrom.Size = New System.Drawing.Size(104, 21)
        Me.sDateFrom.TabIndex = 231
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 320)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 230
        Me.Label1.Text = "PCFK33"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VendControl
        '
        Me.VendControl.Location = New System.Drawing.Point(208, 120)
        Me.VendControl.Name = "VendControl"
        Me.VendControl.Size = New System.Drawing.Size(24, 21)
        Me.VendControl.TabIndex = 228
        Me.VendControl.TabStop = False
        Me.VendControl.Text = "?"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(32, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 21)
        Me.Label10.TabIndex = 227
        Me.Label10.Text = "Vendedor"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVendCode
        '
        Me.sVendCode.AutoCompleteMode = CType(2, Infragistics.Win.AutoCompleteMode)
        Me.sVendCode.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sVendCode.Location = New System.Drawing.Point(96, 120)
        Me.sVendCode.Name = "sVendCode"
        Me.sVendCode.Size = New System.Drawing.Size(104, 21)
        Me.sVendCode.TabIndex = 225
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(208, 96)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(24, 21)
        Me.CliControl.TabIndex = 226
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'sCliCode
        '
        Me.sCliCode.AutoCompleteMode = CType(2, Infragistics.Win.AutoCompleteMode)
        Me.sCliCode.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sCliCode.Location = New System.Drawing.Point(96, 96)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(104, 21)
        Me.sCliCode.TabIndex = 223
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(32, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 21)
        Me.Label9.TabIndex = 224
        Me.Label9.Text = "Cliente"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraButton1
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.UltraButton1.Appearance = Appearance1
        Me.UltraButton1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton1.Location = New System.Drawing.Point(328, 296)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(96, 44)
        Me.UltraButton1.TabIndex = 220
        Me.UltraButton1.Text = "Desiste"
        '
        'btnPrint
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnPrint.Appearance = Appearance2
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(176, 296)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 219
        Me.btnPrint.Text = "Imprime"
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(24, 256)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(544, 24)
        Me.UltraProgressBar1.TabIndex = 222
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'UltraLabel1
        '
        Appearance3.BackColor = System.Drawing.Color.Gray
        Appearance3.BackColor2 = System.Drawing.Color.Cornsilk
        Appearance3.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance3
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = CType(7, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel1.BorderStyleOuter = CType(6, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(568, 48)
        Me.UltraLabel1.TabIndex = 221
        Me.UltraLabel1.Text = "Itens de Orçamentos"
        '
        'sDateTo
        '
        Me.sDateTo.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDateTo.DateButtons.Add(DateButton2)
        Me.sDateTo.Location = New System.Drawing.Point(232, 176)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.NonAutoSizeHeight = 16
        Me.sDateTo.Size = New System.Drawing.Size(104, 21)
        Me.sDateTo.TabIndex = 233
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(208, 176)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 21)
        Me.Label2.TabIndex = 234
        Me.Label2.Text = "até"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAlter
        '
        Me.sAlter.Location = New System.Drawing.Point(136, 224)
        Me.sAlter.Name = "sAlter"
        Me.sAlter.Size = New System.Drawing.Size(144, 20)
        Me.sAlter.TabIndex = 235
        Me.sAlter.Text = "Exclui itens alternativos"
        '
        'sOrcNum
        '
        Me.sOrcNum.Location = New System.Drawing.Point(96, 72)
        Me.sOrcNum.Name = "sOrcNum"
        Me.sOrcNum.OcxState = CType(resources.GetObject("sOrcNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sOrcNum.Size = New System.Drawing.Size(104, 22)
        Me.sOrcNum.TabIndex = 246
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(32, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 21)
        Me.Label3.TabIndex = 247
        Me.Label3.Text = "Orçamento"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(32, 144)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(64, 22)
        Me.Label24.TabIndex = 249
        Me.Label24.Text = "Obra"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sObra
        '
        Me.sObra.CausesValidation = False
        Me.sObra.DataSource = Nothing
        Me.sObra.Location = New System.Drawing.Point(96, 144)
        Me.sObra.Name = "sObra"
        Me.sObra.OcxState = CType(resources.GetObject("sObra.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObra.Size = New System.Drawing.Size(104, 21)
        Me.sObra.TabIndex = 248
        '
        'SitA
        '
        Me.SitA.Location = New System.Drawing.Point(16, 24)
        Me.SitA.Name = "SitA"
        Me.SitA.Size = New System.Drawing.Size(144, 20)
        Me.SitA.TabIndex = 250
        Me.SitA.Text = "Situação A (Aberto)"
        '
        'SitB
        '
        Me.SitB.Location = New System.Drawing.Point(16, 48)
        Me.SitB.Name = "SitB"
        Me.SitB.Size = New System.Drawing.Size(192, 20)
        Me.SitB.TabIndex = 251
        Me.SitB.Text = "Situação B (Enviado ao Cliente)"
        '
        'SitC
        '
        Me.SitC.Location = New System.Drawing.Point(16, 72)
        Me.SitC.Name = "SitC"
        Me.SitC.Size = New System.Drawing.Size(192, 20)
        Me.SitC.TabIndex = 252
        Me.SitC.Text = "Situação C (Aceite na Totalidade)"
        '
        'SitD
        '
        Me.SitD.Location = New System.Drawing.Point(16, 96)
        Me.SitD.Name = "SitD"
        Me.SitD.Size = New System.Drawing.Size(192, 20)
        Me.SitD.TabIndex = 253
        Me.SitD.Text = "Situação D (Aceite Parcialmente)"
        '
        'SitX
        '
        Me.SitX.Location = New System.Drawing.Point(16, 120)
        Me.SitX.Name = "SitX"
        Me.SitX.Size = New System.Drawing.Size(192, 20)
        Me.SitX.TabIndex = 254
        Me.SitX.Text = "Situação X (Recusado)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SitA)
        Me.GroupBox1.Controls.Add(Me.SitX)
        Me.GroupBox1.Controls.Add(Me.SitC)
        Me.GroupBox1.Controls.Add(Me.SitB)
        Me.GroupBox1.Controls.Add(Me.SitD)
        Me.GroupBox1.Location = New System.Drawing.Point(360, 64)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 152)
        Me.GroupBox1.TabIndex = 255
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Situações"
        '
        'PCFMAP_K33_Itens_Orçamentos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(585, 355)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.sObra)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sOrcNum)
        Me.Controls.Add(Me.sAlter)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sDateTo)
        Me.Controls.Add(Me.sDateFrom)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.VendControl)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.sVendCode)
        Me.Controls.Add(Me.CliControl)
        Me.Controls.Add(Me.sCliCode)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.UltraButton1)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.lLimit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFMAP_K33_Itens_Orçamentos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista de Itens de Orçamentos"
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAlter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrcNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SitA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SitB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SitC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SitD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SitX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lLimit As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents VendControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sVendCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents CliControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sAlter As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sOrcNum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents sObra As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents SitA As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents SitB As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents SitC As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents SitD As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents SitX As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
