<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF593_Pede_Pagamento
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF593_Pede_Pagamento))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.lDocTypes = New System.Windows.Forms.GroupBox
        Me.sSelType = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.sHeader = New System.Windows.Forms.Label
        Me.sBottom = New System.Windows.Forms.Label
        Me.sFormat = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label2 = New System.Windows.Forms.Label
        Me.sTemplate = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnWord = New Infragistics.Win.Misc.UltraButton
        Me.lFrom = New System.Windows.Forms.Label
        Me.txtHeader = New System.Windows.Forms.TextBox
        Me.txtFooter = New System.Windows.Forms.TextBox
        Me.sDateMin = New AxPOWEREDITLib.AxPowerEdit
        Me.lAtrasado = New Infragistics.Win.Misc.UltraLabel
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lTotal = New Infragistics.Win.Misc.UltraLabel
        Me.lDocTypes.SuspendLayout()
        CType(Me.sSelType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFormat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Label1
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 467)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 425
        Me.Label1.Text = "PCF593"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnCancel
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnCancel.Appearance = Appearance1
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(158, 330)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 424
        Me.btnCancel.Text = "Desiste"
        'btnPrint
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnPrint.Appearance = Appearance2
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(154, 277)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 423
        Me.btnPrint.Text = "Imprime"
        'lDocTypes
        Me.lDocTypes.BackColor = System.Drawing.Color.Transparent
        Me.lDocTypes.Controls.Add(Me.sSelType)
        Me.lDocTypes.Location = New System.Drawing.Point(40, 158)
        Me.lDocTypes.Name = "lDocTypes"
        Me.lDocTypes.Size = New System.Drawing.Size(234, 95)
        Me.lDocTypes.TabIndex = 426
        Me.lDocTypes.TabStop = False
        Me.lDocTypes.Text = "Tipos de Carta"
        'sSelType
        Me.sSelType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "Primeiro Pedido"
        ValueListItem2.DataValue = "ValueListItem2"
        ValueListItem2.DisplayText = "Segundo Pedido"
        ValueListItem3.DataValue = "ValueListItem1"
        ValueListItem3.DisplayText = "Envio para Contencioso"
        Me.sSelType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3})
        Me.sSelType.ItemSpacingHorizontal = 20
        Me.sSelType.ItemSpacingVertical = 4
        Me.sSelType.Location = New System.Drawing.Point(10, 23)
        Me.sSelType.Name = "sSelType"
        Me.sSelType.Size = New System.Drawing.Size(216, 58)
        Me.sSelType.TabIndex = 232
        'UltraLabel1
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.White
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ForeColor = System.Drawing.Color.Black
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance4
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(958, 48)
        Me.UltraLabel1.TabIndex = 427
        Me.UltraLabel1.Text = "Pedido de Pagamento"
        'btnSave
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Me.btnSave.Appearance = Appearance5
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(42, 331)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 430
        Me.btnSave.Text = "Salva"
        'sHeader
        Me.sHeader.Location = New System.Drawing.Point(322, 107)
        Me.sHeader.Name = "sHeader"
        Me.sHeader.Size = New System.Drawing.Size(354, 20)
        Me.sHeader.TabIndex = 431
        Me.sHeader.Text = "\pcf\C1.txt"
        'sBottom
        Me.sBottom.Location = New System.Drawing.Point(322, 287)
        Me.sBottom.Name = "sBottom"
        Me.sBottom.Size = New System.Drawing.Size(354, 20)
        Me.sBottom.TabIndex = 432
        Me.sBottom.Text = "\pcf\C2.txt"
        'sFormat
        Me.sFormat.DataSource = Nothing
        Me.sFormat.Location = New System.Drawing.Point(150, 66)
        Me.sFormat.Name = "sFormat"
        Me.sFormat.OcxState = CType(resources.GetObject("sFormat.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFormat.Size = New System.Drawing.Size(146, 21)
        Me.sFormat.TabIndex = 434
        'Label2
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 21)
        Me.Label2.TabIndex = 433
        Me.Label2.Text = "Formato da Tabela"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'sTemplate
        Me.sTemplate.Location = New System.Drawing.Point(150, 90)
        Me.sTemplate.Name = "sTemplate"
        Me.sTemplate.Size = New System.Drawing.Size(148, 21)
        Me.sTemplate.TabIndex = 436
        'Label3
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 21)
        Me.Label3.TabIndex = 435
        Me.Label3.Text = "Escantilhão do Word"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnWord
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btnWord.Appearance = Appearance6
        Me.btnWord.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnWord.Location = New System.Drawing.Point(43, 277)
        Me.btnWord.Name = "btnWord"
        Me.btnWord.Size = New System.Drawing.Size(96, 44)
        Me.btnWord.TabIndex = 437
        Me.btnWord.Text = "Word"
        'lFrom
        Me.lFrom.BackColor = System.Drawing.Color.Transparent
        Me.lFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFrom.Location = New System.Drawing.Point(8, 115)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(133, 22)
        Me.lFrom.TabIndex = 439
        Me.lFrom.Text = "Não considerar antes de"
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtHeader
        Me.txtHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeader.HideSelection = False
        Me.txtHeader.Location = New System.Drawing.Point(322, 131)
        Me.txtHeader.MaxLength = 0
        Me.txtHeader.Multiline = True
        Me.txtHeader.Name = "txtHeader"
        Me.txtHeader.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtHeader.Size = New System.Drawing.Size(632, 143)
        Me.txtHeader.TabIndex = 440
        'txtFooter
        Me.txtFooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFooter.HideSelection = False
        Me.txtFooter.Location = New System.Drawing.Point(322, 306)
        Me.txtFooter.MaxLength = 0
        Me.txtFooter.Multiline = True
        Me.txtFooter.Name = "txtFooter"
        Me.txtFooter.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtFooter.Size = New System.Drawing.Size(632, 168)
        Me.txtFooter.TabIndex = 441
        'sDateMin
        Me.sDateMin.Location = New System.Drawing.Point(150, 115)
        Me.sDateMin.Name = "sDateMin"
        Me.sDateMin.OcxState = CType(resources.GetObject("sDateMin.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDateMin.Size = New System.Drawing.Size(88, 22)
        Me.sDateMin.TabIndex = 442
        'lAtrasado
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.ForeColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lAtrasado.Appearance = Appearance7
        Me.lAtrasado.BackColorInternal = System.Drawing.Color.Silver
        Me.lAtrasado.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.lAtrasado.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lAtrasado.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAtrasado.ImageSize = New System.Drawing.Size(32, 32)
        Me.lAtrasado.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.lAtrasado.Location = New System.Drawing.Point(815, 56)
        Me.lAtrasado.Name = "lAtrasado"
        Me.lAtrasado.Size = New System.Drawing.Size(139, 32)
        Me.lAtrasado.TabIndex = 443
        Me.lAtrasado.Text = "0.00"
        'btnNext
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        Me.btnNext.Appearance = Appearance8
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(150, 390)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(44, 44)
        Me.btnNext.TabIndex = 445
        'btnPrev
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Appearance9.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance9
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(94, 390)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(44, 44)
        Me.btnPrev.TabIndex = 444
        'Label4
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(717, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 21)
        Me.Label4.TabIndex = 446
        Me.Label4.Text = "Atrasado"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label5
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(392, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 21)
        Me.Label5.TabIndex = 448
        Me.Label5.Text = "Total em dívida"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lTotal
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lTotal.Appearance = Appearance3
        Me.lTotal.BackColorInternal = System.Drawing.Color.Silver
        Me.lTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.lTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lTotal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotal.ImageSize = New System.Drawing.Size(32, 32)
        Me.lTotal.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.lTotal.Location = New System.Drawing.Point(568, 56)
        Me.lTotal.Name = "lTotal"
        Me.lTotal.Size = New System.Drawing.Size(139, 32)
        Me.lTotal.TabIndex = 447
        Me.lTotal.Text = "0.00"
        'PCF593_Pede_Pagamento
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(958, 498)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lTotal)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.lAtrasado)
        Me.Controls.Add(Me.sDateMin)
        Me.Controls.Add(Me.txtFooter)
        Me.Controls.Add(Me.txtHeader)
        Me.Controls.Add(Me.lFrom)
        Me.Controls.Add(Me.btnWord)
        Me.Controls.Add(Me.sTemplate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sFormat)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sBottom)
        Me.Controls.Add(Me.sHeader)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.lDocTypes)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF593_Pede_Pagamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pedido de Pagamento"
        Me.lDocTypes.ResumeLayout(False)
        CType(Me.sSelType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFormat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lDocTypes As System.Windows.Forms.GroupBox
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sSelType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sHeader As System.Windows.Forms.Label
    Friend WithEvents sBottom As System.Windows.Forms.Label
    Friend WithEvents sFormat As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sTemplate As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnWord As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents txtHeader As System.Windows.Forms.TextBox
    Friend WithEvents txtFooter As System.Windows.Forms.TextBox
    Friend WithEvents sDateMin As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lAtrasado As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lTotal As Infragistics.Win.Misc.UltraLabel
End Class
