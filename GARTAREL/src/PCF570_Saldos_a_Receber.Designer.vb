<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF570_Saldos_a_Receber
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
        Me.components = New System.ComponentModel.Container()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF570_Saldos_a_Receber))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.lExtract = New System.Windows.Forms.Label()
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        Me.lFrom = New System.Windows.Forms.Label()
        Me.sLimit = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.VendControl = New Infragistics.Win.Misc.UltraButton()
        Me.sVendCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.CliControl = New Infragistics.Win.Misc.UltraButton()
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lVend = New System.Windows.Forms.Label()
        Me.lCli = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sSoAtrazadas = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sDept = New AxPOWEREDITLib.AxPowerEdit()
        Me.sClass = New AxPOWEREDITLib.AxPowerEdit()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.sMapType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.sLetras = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sCPDs = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sFreeze = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sDias = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPrazo = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.sLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSoAtrazadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLetras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCPDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFreeze, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lExtract
        '
        Me.lExtract.BackColor = System.Drawing.Color.Transparent
        Me.lExtract.Location = New System.Drawing.Point(248, 392)
        Me.lExtract.Name = "lExtract"
        Me.lExtract.Size = New System.Drawing.Size(224, 16)
        Me.lExtract.TabIndex = 298
        Me.lExtract.Text = "Extracção em Progresso"
        Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(248, 408)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(456, 24)
        Me.UltraProgressBar1.TabIndex = 297
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'lFrom
        '
        Me.lFrom.BackColor = System.Drawing.Color.Transparent
        Me.lFrom.Location = New System.Drawing.Point(248, 120)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(104, 21)
        Me.lFrom.TabIndex = 295
        Me.lFrom.Text = "Data Limite"
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLimit
        '
        Me.sLimit.DateButtons.Add(DateButton1)
        Me.sLimit.Location = New System.Drawing.Point(360, 120)
        Me.sLimit.Name = "sLimit"
        Me.sLimit.NonAutoSizeHeight = 16
        Me.sLimit.Size = New System.Drawing.Size(104, 21)
        Me.sLimit.TabIndex = 293
        Me.sLimit.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'VendControl
        '
        Me.VendControl.Location = New System.Drawing.Point(472, 96)
        Me.VendControl.Name = "VendControl"
        Me.VendControl.Size = New System.Drawing.Size(24, 21)
        Me.VendControl.TabIndex = 292
        Me.VendControl.TabStop = False
        Me.VendControl.Text = "?"
        '
        'sVendCode
        '
        Me.sVendCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sVendCode.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.sVendCode.Location = New System.Drawing.Point(360, 96)
        Me.sVendCode.Name = "sVendCode"
        Me.sVendCode.Size = New System.Drawing.Size(104, 21)
        Me.sVendCode.TabIndex = 289
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(472, 72)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(24, 21)
        Me.CliControl.TabIndex = 291
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'sCliCode
        '
        Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sCliCode.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.sCliCode.Location = New System.Drawing.Point(360, 72)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(104, 21)
        Me.sCliCode.TabIndex = 288
        '
        'lVend
        '
        Me.lVend.BackColor = System.Drawing.Color.Transparent
        Me.lVend.Location = New System.Drawing.Point(248, 96)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(104, 21)
        Me.lVend.TabIndex = 290
        Me.lVend.Text = "Vendedor"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(248, 72)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(104, 21)
        Me.lCli.TabIndex = 287
        Me.lCli.Text = "Cliente"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(520, 504)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 16)
        Me.Label1.TabIndex = 286
        Me.Label1.Text = "PCF570_Print_Saldos_a_Receber"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSoAtrazadas
        '
        Me.sSoAtrazadas.Location = New System.Drawing.Point(360, 200)
        Me.sSoAtrazadas.Name = "sSoAtrazadas"
        Me.sSoAtrazadas.Size = New System.Drawing.Size(136, 24)
        Me.sSoAtrazadas.TabIndex = 1
        Me.sSoAtrazadas.Text = "Só as Atrazadas"
        '
        'btnCancel
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnCancel.Appearance = Appearance1
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(480, 448)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 283
        Me.btnCancel.Text = "Desiste"
        '
        'btnPrint
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnPrint.Appearance = Appearance2
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(360, 448)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 282
        Me.btnPrint.Text = "Imprime"
        '
        'UltraLabel1
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance3.BackColor2 = System.Drawing.Color.White
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance3
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(224, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(488, 48)
        Me.UltraLabel1.TabIndex = 284
        Me.UltraLabel1.Text = "Lista de Contas a Receber"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(248, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 21)
        Me.Label7.TabIndex = 299
        Me.Label7.Text = "Classe de Faturas"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(248, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 21)
        Me.Label2.TabIndex = 301
        Me.Label2.Text = "Departamento"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDept
        '
        Me.sDept.Location = New System.Drawing.Point(360, 168)
        Me.sDept.Name = "sDept"
        Me.sDept.OcxState = CType(resources.GetObject("sDept.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept.Size = New System.Drawing.Size(48, 24)
        Me.sDept.TabIndex = 302
        '
        'sClass
        '
        Me.sClass.Location = New System.Drawing.Point(360, 144)
        Me.sClass.Name = "sClass"
        Me.sClass.OcxState = CType(resources.GetObject("sClass.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sClass.Size = New System.Drawing.Size(24, 24)
        Me.sClass.TabIndex = 303
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sMapType)
        Me.GroupBox1.Location = New System.Drawing.Point(560, 120)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(152, 80)
        Me.GroupBox1.TabIndex = 304
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo de Mapa"
        '
        'sMapType
        '
        Me.sMapType.BackColor = System.Drawing.Color.Transparent
        Me.sMapType.BackColorInternal = System.Drawing.Color.Transparent
        Me.sMapType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "Default Item"
        ValueListItem1.DisplayText = "Listagem simples"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Por Períodos"
        Me.sMapType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sMapType.ItemSpacingVertical = 5
        Me.sMapType.Location = New System.Drawing.Point(20, 24)
        Me.sMapType.Name = "sMapType"
        Me.sMapType.Size = New System.Drawing.Size(124, 48)
        Me.sMapType.TabIndex = 191
        '
        'sLetras
        '
        Me.sLetras.Location = New System.Drawing.Point(360, 224)
        Me.sLetras.Name = "sLetras"
        Me.sLetras.Size = New System.Drawing.Size(136, 24)
        Me.sLetras.TabIndex = 305
        Me.sLetras.Text = "Incluí Letras"
        '
        'sCPDs
        '
        Me.sCPDs.Location = New System.Drawing.Point(360, 248)
        Me.sCPDs.Name = "sCPDs"
        Me.sCPDs.Size = New System.Drawing.Size(184, 24)
        Me.sCPDs.TabIndex = 306
        Me.sCPDs.Text = "Incluí Cheques Pré-datados"
        '
        'sFreeze
        '
        Me.sFreeze.Location = New System.Drawing.Point(304, 352)
        Me.sFreeze.Name = "sFreeze"
        Me.sFreeze.Size = New System.Drawing.Size(264, 21)
        Me.sFreeze.TabIndex = 307
        Me.sFreeze.Text = "Congela clientes com atrasos superiores a"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(632, 352)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 21)
        Me.Label3.TabIndex = 308
        Me.Label3.Text = "dias"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDias
        '
        Me.sDias.Location = New System.Drawing.Point(568, 352)
        Me.sDias.Name = "sDias"
        Me.sDias.OcxState = CType(resources.GetObject("sDias.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDias.Size = New System.Drawing.Size(48, 22)
        Me.sDias.TabIndex = 309
        '
        'sPrazo
        '
        Me.sPrazo.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sPrazo.ItemOrigin = New System.Drawing.Point(6, 0)
        ValueListItem3.DataValue = "S"
        ValueListItem3.DisplayText = "Prazo acordado"
        ValueListItem4.DataValue = "ValueListItem4"
        ValueListItem4.DisplayText = "Prazo constante"
        Me.sPrazo.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        Me.sPrazo.ItemSpacingHorizontal = 30
        Me.sPrazo.ItemSpacingVertical = 6
        Me.sPrazo.Location = New System.Drawing.Point(16, 24)
        Me.sPrazo.Name = "sPrazo"
        Me.sPrazo.Size = New System.Drawing.Size(128, 48)
        Me.sPrazo.TabIndex = 310
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.sPrazo)
        Me.GroupBox2.Location = New System.Drawing.Point(560, 208)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(152, 80)
        Me.GroupBox2.TabIndex = 311
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tipo de Prazo"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(272, 296)
        Me.TrackBar1.Maximum = 180
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(424, 45)
        Me.TrackBar1.SmallChange = 5
        Me.TrackBar1.TabIndex = 312
        Me.TrackBar1.TickFrequency = 5
        Me.TrackBar1.Value = 60
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        Me.NicePanel1.HeaderText = "Sumário"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(208, 504)
        Me.NicePanel1.TabIndex = 413
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(192, 432)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Label6"
        '
        'PCF570_Saldos_a_Receber
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(868, 608)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.sDias)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sFreeze)
        Me.Controls.Add(Me.sCPDs)
        Me.Controls.Add(Me.sLetras)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.sClass)
        Me.Controls.Add(Me.sDept)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lExtract)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.lFrom)
        Me.Controls.Add(Me.sLimit)
        Me.Controls.Add(Me.VendControl)
        Me.Controls.Add(Me.sVendCode)
        Me.Controls.Add(Me.CliControl)
        Me.Controls.Add(Me.sCliCode)
        Me.Controls.Add(Me.lVend)
        Me.Controls.Add(Me.lCli)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.sSoAtrazadas)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF570_Saldos_a_Receber"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contas a Receber"
        CType(Me.sLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSoAtrazadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLetras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCPDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFreeze, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents VendControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sVendCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents CliControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sLimit As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDept As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sClass As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sSoAtrazadas As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sMapType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents sLetras As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sFreeze As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sDias As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPrazo As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents sCPDs As Infragistics.Win.UltraWinEditors.UltraCheckEditor
End Class
