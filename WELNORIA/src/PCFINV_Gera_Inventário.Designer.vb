<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFINV_Gera_Inventário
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

    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sFamily As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents lFam1 As System.Windows.Forms.Label
    Friend WithEvents lMapType As System.Windows.Forms.GroupBox
    Friend WithEvents sCustoType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGera As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sZeros As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sExclude As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sArm As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sNegativos As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sMO As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFINV_Gera_Inventário))
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.sFamily = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.lFam1 = New System.Windows.Forms.Label()
        Me.lMapType = New System.Windows.Forms.GroupBox()
        Me.sCustoType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnGera = New Infragistics.Win.Misc.UltraButton()
        Me.sZeros = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sExclude = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.sArm = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sNegativos = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sMO = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        CType(Me.sFamily, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lMapType.SuspendLayout()
        CType(Me.sCustoType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sZeros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sArm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNegativos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Appearance2.BackColor = System.Drawing.Color.DarkGoldenrod
        Appearance2.BackColor2 = System.Drawing.Color.GhostWhite
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance2
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(472, 48)
        Me.UltraLabel1.TabIndex = 135
        Me.UltraLabel1.Text = "Gera Inventário"
        '
        'sFamily
        '
        Me.sFamily.CausesValidation = False
        Me.sFamily.DataSource = Nothing
        Me.sFamily.Location = New System.Drawing.Point(144, 72)
        Me.sFamily.Name = "sFamily"
        Me.sFamily.OcxState = CType(resources.GetObject("sFamily.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFamily.Size = New System.Drawing.Size(88, 21)
        Me.sFamily.TabIndex = 230
        '
        'lFam1
        '
        Me.lFam1.BackColor = System.Drawing.Color.Transparent
        Me.lFam1.Location = New System.Drawing.Point(64, 72)
        Me.lFam1.Name = "lFam1"
        Me.lFam1.Size = New System.Drawing.Size(80, 21)
        Me.lFam1.TabIndex = 231
        Me.lFam1.Text = "Família"
        Me.lFam1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lMapType
        '
        Me.lMapType.BackColor = System.Drawing.Color.Transparent
        Me.lMapType.Controls.Add(Me.sCustoType)
        Me.lMapType.Location = New System.Drawing.Point(40, 184)
        Me.lMapType.Name = "lMapType"
        Me.lMapType.Size = New System.Drawing.Size(256, 96)
        Me.lMapType.TabIndex = 232
        Me.lMapType.TabStop = False
        Me.lMapType.Text = "Tipo de Preços"
        '
        'sCustoType
        '
        Me.sCustoType.BackColor = System.Drawing.Color.Transparent
        Me.sCustoType.BackColorInternal = System.Drawing.Color.Transparent
        Me.sCustoType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sCustoType.ItemOrigin = New System.Drawing.Point(6, 0)
        ValueListItem1.DataValue = "ValueListItem3"
        ValueListItem1.DisplayText = "Usa o Preço Médio de Custo"
        ValueListItem2.DataValue = "ValueListItem2"
        ValueListItem2.DisplayText = "Usa o Preço de Venda 1"
        ValueListItem3.DataValue = "ValueListItem2"
        ValueListItem3.DisplayText = "Deixa os Preços a zero"
        Me.sCustoType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3})
        Me.sCustoType.ItemSpacingHorizontal = 40
        Me.sCustoType.ItemSpacingVertical = 6
        Me.sCustoType.Location = New System.Drawing.Point(16, 24)
        Me.sCustoType.Name = "sCustoType"
        Me.sCustoType.Size = New System.Drawing.Size(224, 64)
        Me.sCustoType.TabIndex = 0
        '
        'btnCancel
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnCancel.Appearance = Appearance3
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(192, 368)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 234
        Me.btnCancel.Text = "Desiste"
        '
        'btnGera
        '
        Appearance4.Image = resources.GetObject("Appearance4.Image")
        Me.btnGera.Appearance = Appearance4
        Me.btnGera.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnGera.Location = New System.Drawing.Point(56, 368)
        Me.btnGera.Name = "btnGera"
        Me.btnGera.Size = New System.Drawing.Size(96, 44)
        Me.btnGera.TabIndex = 233
        Me.btnGera.Text = "Gera"
        '
        'sZeros
        '
        Me.sZeros.Location = New System.Drawing.Point(72, 280)
        Me.sZeros.Name = "sZeros"
        Me.sZeros.Size = New System.Drawing.Size(200, 24)
        Me.sZeros.TabIndex = 235
        Me.sZeros.Text = "Exclui Stocks a zero"
        '
        'sExclude
        '
        Me.sExclude.AcceptsReturn = True
        Me.sExclude.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sExclude.Location = New System.Drawing.Point(24, 144)
        Me.sExclude.Multiline = True
        Me.sExclude.Name = "sExclude"
        Me.sExclude.Size = New System.Drawing.Size(288, 24)
        Me.sExclude.TabIndex = 236
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(24, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 16)
        Me.Label2.TabIndex = 237
        Me.Label2.Text = "Excluir as seguintes Familiías"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(64, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 21)
        Me.Label1.TabIndex = 238
        Me.Label1.Text = "Data"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(144, 96)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(88, 22)
        Me.sDate.TabIndex = 239
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.sArm)
        Me.GroupBox1.Location = New System.Drawing.Point(344, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(120, 256)
        Me.GroupBox1.TabIndex = 240
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Armazéns"
        '
        'sArm
        '
        Me.sArm.BackColor = System.Drawing.Color.Transparent
        Me.sArm.BackColorInternal = System.Drawing.Color.Transparent
        Me.sArm.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sArm.ItemOrigin = New System.Drawing.Point(6, 0)
        ValueListItem4.DataValue = "ValueListItem3"
        ValueListItem4.DisplayText = "Todos"
        ValueListItem5.DataValue = "ValueListItem2"
        ValueListItem5.DisplayText = "Armazém A"
        ValueListItem6.DataValue = "ValueListItem2"
        ValueListItem6.DisplayText = "Armazém B"
        ValueListItem7.DataValue = "ValueListItem3"
        ValueListItem7.DisplayText = "Armazém C"
        ValueListItem8.DataValue = "ValueListItem4"
        ValueListItem8.DisplayText = "Armazém D"
        ValueListItem9.DataValue = "ValueListItem5"
        ValueListItem9.DisplayText = "Armazém E"
        ValueListItem10.DataValue = "ValueListItem6"
        ValueListItem10.DisplayText = "Armazém F"
        ValueListItem11.DataValue = "ValueListItem7"
        ValueListItem11.DisplayText = "Armazém G"
        ValueListItem12.DataValue = "ValueListItem8"
        ValueListItem12.DisplayText = "Armazém H"
        ValueListItem13.DataValue = "ValueListItem9"
        ValueListItem13.DisplayText = "Armazém I"
        ValueListItem14.DataValue = "ValueListItem10"
        ValueListItem14.DisplayText = "Armazém J"
        Me.sArm.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8, ValueListItem9, ValueListItem10, ValueListItem11, ValueListItem12, ValueListItem13, ValueListItem14})
        Me.sArm.ItemSpacingHorizontal = 40
        Me.sArm.ItemSpacingVertical = 6
        Me.sArm.Location = New System.Drawing.Point(16, 24)
        Me.sArm.Name = "sArm"
        Me.sArm.Size = New System.Drawing.Size(96, 232)
        Me.sArm.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(344, 376)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 21)
        Me.Label3.TabIndex = 241
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNegativos
        '
        Me.sNegativos.Location = New System.Drawing.Point(72, 304)
        Me.sNegativos.Name = "sNegativos"
        Me.sNegativos.Size = New System.Drawing.Size(200, 24)
        Me.sNegativos.TabIndex = 242
        Me.sNegativos.Text = "Exclui Stocks negativos"
        '
        'sMO
        '
        Me.sMO.Location = New System.Drawing.Point(72, 328)
        Me.sMO.Name = "sMO"
        Me.sMO.Size = New System.Drawing.Size(200, 24)
        Me.sMO.TabIndex = 243
        Me.sMO.Text = "Exclui seleccionados"
        '
        'PCFINV_Gera_Inventário
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(490, 435)
        Me.Controls.Add(Me.sMO)
        Me.Controls.Add(Me.sNegativos)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.sDate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sExclude)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sZeros)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnGera)
        Me.Controls.Add(Me.lMapType)
        Me.Controls.Add(Me.sFamily)
        Me.Controls.Add(Me.lFam1)
        Me.Controls.Add(Me.UltraLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFINV_Gera_Inventário"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventário"
        CType(Me.sFamily, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lMapType.ResumeLayout(False)
        CType(Me.sCustoType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sZeros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sArm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNegativos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
