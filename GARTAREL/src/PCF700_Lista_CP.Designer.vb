<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF700_Lista_CP
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF700_Lista_CP))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.lCli = New System.Windows.Forms.Label()
        Me.lFrom = New System.Windows.Forms.Label()
        Me.sDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lDocTypes = New System.Windows.Forms.GroupBox()
        Me.sDiv = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sLet = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sForn = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lStatus = New System.Windows.Forms.GroupBox()
        Me.sNpago = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sPago = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.CliControl = New Infragistics.Win.Misc.UltraButton()
        Me.lExtract = New System.Windows.Forms.Label()
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sMapName = New AxPOWEREDITLib.AxPowerEdit()
        Me.sFornCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lDocTypes.SuspendLayout()
        CType(Me.sDiv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sForn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lStatus.SuspendLayout()
        CType(Me.sNpago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMapName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFornCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance1.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = CType(7, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel1.BorderStyleOuter = CType(6, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(463, 48)
        Me.UltraLabel1.TabIndex = 217
        Me.UltraLabel1.Text = "Lista de Contas a Pagar"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(24, 368)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 228
        Me.Label1.Text = "PCF700"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnCancel.Appearance = Appearance2
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(248, 344)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 227
        Me.btnCancel.Text = "Desiste"
        '
        'btnPrint
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnPrint.Appearance = Appearance3
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(136, 344)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 226
        Me.btnPrint.Text = "Imprime"
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(56, 72)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(72, 21)
        Me.lCli.TabIndex = 236
        Me.lCli.Text = "Fornecedor"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lFrom
        '
        Me.lFrom.BackColor = System.Drawing.Color.Transparent
        Me.lFrom.Location = New System.Drawing.Point(32, 96)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(96, 21)
        Me.lFrom.TabIndex = 241
        Me.lFrom.Text = "Vencimento até"
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDate
        '
        Me.sDate.DateButtons.Add(DateButton1)
        Me.sDate.Location = New System.Drawing.Point(136, 96)
        Me.sDate.Name = "sDate"
        Me.sDate.NonAutoSizeHeight = 16
        Me.sDate.Size = New System.Drawing.Size(104, 21)
        Me.sDate.SpinButtonIncrement = CType(2, Infragistics.Win.UltraWinSchedule.SpinIncrementUnit)
        Me.sDate.TabIndex = 240
        '
        'lDocTypes
        '
        Me.lDocTypes.BackColor = System.Drawing.Color.Transparent
        Me.lDocTypes.Controls.Add(Me.sDiv)
        Me.lDocTypes.Controls.Add(Me.sLet)
        Me.lDocTypes.Controls.Add(Me.sForn)
        Me.lDocTypes.Location = New System.Drawing.Point(24, 168)
        Me.lDocTypes.Name = "lDocTypes"
        Me.lDocTypes.Size = New System.Drawing.Size(192, 104)
        Me.lDocTypes.TabIndex = 242
        Me.lDocTypes.TabStop = False
        Me.lDocTypes.Text = "Contas"
        '
        'sDiv
        '
        Me.sDiv.Location = New System.Drawing.Point(24, 64)
        Me.sDiv.Name = "sDiv"
        Me.sDiv.Size = New System.Drawing.Size(152, 32)
        Me.sDiv.TabIndex = 2
        Me.sDiv.Text = "Diversos"
        '
        'sLet
        '
        Me.sLet.Location = New System.Drawing.Point(24, 40)
        Me.sLet.Name = "sLet"
        Me.sLet.Size = New System.Drawing.Size(152, 32)
        Me.sLet.TabIndex = 1
        Me.sLet.Text = "Letras"
        '
        'sForn
        '
        Me.sForn.Location = New System.Drawing.Point(24, 16)
        Me.sForn.Name = "sForn"
        Me.sForn.Size = New System.Drawing.Size(152, 32)
        Me.sForn.TabIndex = 0
        Me.sForn.Text = "Fornecedores"
        '
        'lStatus
        '
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Controls.Add(Me.sNpago)
        Me.lStatus.Controls.Add(Me.sPago)
        Me.lStatus.Location = New System.Drawing.Point(248, 168)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(192, 104)
        Me.lStatus.TabIndex = 243
        Me.lStatus.TabStop = False
        Me.lStatus.Text = "Situações"
        '
        'sNpago
        '
        Me.sNpago.Location = New System.Drawing.Point(24, 40)
        Me.sNpago.Name = "sNpago"
        Me.sNpago.Size = New System.Drawing.Size(152, 32)
        Me.sNpago.TabIndex = 1
        Me.sNpago.Text = "Por Liquidar"
        '
        'sPago
        '
        Me.sPago.Location = New System.Drawing.Point(24, 16)
        Me.sPago.Name = "sPago"
        Me.sPago.Size = New System.Drawing.Size(152, 32)
        Me.sPago.TabIndex = 0
        Me.sPago.Text = "Pago"
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(248, 72)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(24, 21)
        Me.CliControl.TabIndex = 238
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'lExtract
        '
        Me.lExtract.BackColor = System.Drawing.Color.Transparent
        Me.lExtract.Location = New System.Drawing.Point(24, 280)
        Me.lExtract.Name = "lExtract"
        Me.lExtract.Size = New System.Drawing.Size(224, 16)
        Me.lExtract.TabIndex = 245
        Me.lExtract.Text = "Extracção em Progresso"
        Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(24, 296)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(416, 24)
        Me.UltraProgressBar1.TabIndex = 244
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(48, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 22)
        Me.Label10.TabIndex = 249
        Me.Label10.Text = "Nome do Mapa"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sMapName
        '
        Me.sMapName.Location = New System.Drawing.Point(136, 120)
        Me.sMapName.Name = "sMapName"
        Me.sMapName.OcxState = CType(resources.GetObject("sMapName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMapName.Size = New System.Drawing.Size(288, 22)
        Me.sMapName.TabIndex = 248
        '
        'sFornCode
        '
        Me.sFornCode.AutoCompleteMode = CType(3, Infragistics.Win.AutoCompleteMode)
        Me.sFornCode.DisplayStyle = CType(4, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.sFornCode.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "Cli"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Nome"
        Me.sFornCode.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sFornCode.Location = New System.Drawing.Point(136, 72)
        Me.sFornCode.Name = "sFornCode"
        Me.sFornCode.Size = New System.Drawing.Size(104, 21)
        Me.sFornCode.TabIndex = 250
        '
        'PCF700_Lista_CP
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(463, 402)
        Me.Controls.Add(Me.sFornCode)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.sMapName)
        Me.Controls.Add(Me.lExtract)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.lDocTypes)
        Me.Controls.Add(Me.lFrom)
        Me.Controls.Add(Me.sDate)
        Me.Controls.Add(Me.CliControl)
        Me.Controls.Add(Me.lCli)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.UltraLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF700_Lista_CP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista de Contas a Pagar"
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lDocTypes.ResumeLayout(False)
        CType(Me.sDiv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sForn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lStatus.ResumeLayout(False)
        CType(Me.sNpago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMapName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFornCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents sDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lDocTypes As System.Windows.Forms.GroupBox
    Friend WithEvents lStatus As System.Windows.Forms.GroupBox
    Friend WithEvents CliControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sNpago As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sPago As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sDiv As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sLet As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sForn As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sFornCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sMapName As AxPOWEREDITLib.AxPowerEdit
End Class
