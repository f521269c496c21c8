<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFACT_New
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFACT_New))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.sNotes = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lName = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sTypeAct = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sCliNm = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sDescr = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sContact = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label6 = New System.Windows.Forms.Label
        Me.sPhone = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label7 = New System.Windows.Forms.Label
        Me.sVend = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.lNumber = New System.Windows.Forms.Label
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit
        Me.sStart = New AxPOWEREDITLib.AxPowerEdit
        Me.sEnd = New AxPOWEREDITLib.AxPowerEdit
        Me.cbPlano = New System.Windows.Forms.CheckBox
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTypeAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSave
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnSave.Appearance = Appearance1
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(411, 552)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(118, 52)
        Me.btnSave.TabIndex = 12
        Me.btnSave.Text = "Salva"
        '
        'btnCancel
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnCancel.Appearance = Appearance2
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnCancel.Location = New System.Drawing.Point(558, 552)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(118, 52)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Retorna"
        '
        'sNotes
        '
        Me.sNotes.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sNotes.Location = New System.Drawing.Point(349, 416)
        Me.sNotes.MaxLength = 4096
        Me.sNotes.Multiline = True
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotes.Size = New System.Drawing.Size(483, 114)
        Me.sNotes.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(190, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(154, 21)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Contacto"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(190, 201)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(154, 21)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Data"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(190, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(154, 21)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Tipo de Actividade"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lName.Location = New System.Drawing.Point(190, 234)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(154, 21)
        Me.lName.TabIndex = 20
        Me.lName.Text = "Descrição"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(27, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 139)
        Me.PictureBox1.TabIndex = 251
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(190, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(154, 21)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Cliente"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(190, 265)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(154, 21)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Técnico"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCliCode
        '
        Me.sCliCode.AllowDrop = True
        Appearance3.FontData.SizeInPoints = 12.0!
        Me.sCliCode.Appearance = Appearance3
        Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.sCliCode.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.sCliCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "Cli"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Nome"
        Me.sCliCode.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sCliCode.Location = New System.Drawing.Point(355, 27)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(371, 28)
        Me.sCliCode.TabIndex = 0
        '
        'sTypeAct
        '
        Me.sTypeAct.AllowDrop = True
        Me.sTypeAct.AlwaysInEditMode = True
        Me.sTypeAct.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.sTypeAct.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.sTypeAct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueListItem3.DataValue = "ValueListItem0"
        ValueListItem3.DisplayText = "Cli"
        ValueListItem4.DataValue = "ValueListItem1"
        ValueListItem4.DisplayText = "Nome"
        Me.sTypeAct.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        Me.sTypeAct.Location = New System.Drawing.Point(355, 165)
        Me.sTypeAct.Name = "sTypeAct"
        Me.sTypeAct.Size = New System.Drawing.Size(374, 24)
        Me.sTypeAct.TabIndex = 4
        '
        'sCliNm
        '
        Me.sCliNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sCliNm.Location = New System.Drawing.Point(355, 66)
        Me.sCliNm.Name = "sCliNm"
        Me.sCliNm.Size = New System.Drawing.Size(372, 24)
        Me.sCliNm.TabIndex = 1
        '
        'sDescr
        '
        Me.sDescr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sDescr.Location = New System.Drawing.Point(355, 230)
        Me.sDescr.Name = "sDescr"
        Me.sDescr.Size = New System.Drawing.Size(482, 24)
        Me.sDescr.TabIndex = 8
        '
        'sContact
        '
        Me.sContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sContact.Location = New System.Drawing.Point(355, 99)
        Me.sContact.Name = "sContact"
        Me.sContact.Size = New System.Drawing.Size(372, 24)
        Me.sContact.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(190, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(154, 21)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Telefone"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPhone
        '
        Me.sPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sPhone.Location = New System.Drawing.Point(355, 132)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.Size = New System.Drawing.Size(193, 24)
        Me.sPhone.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(190, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(154, 21)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Nome"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVend
        '
        Me.sVend.AllowDrop = True
        Me.sVend.AlwaysInEditMode = True
        Me.sVend.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.sVend.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.sVend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueListItem5.DataValue = "ValueListItem0"
        ValueListItem5.DisplayText = "Cli"
        ValueListItem6.DataValue = "ValueListItem1"
        ValueListItem6.DisplayText = "Nome"
        Me.sVend.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem5, ValueListItem6})
        Me.sVend.Location = New System.Drawing.Point(355, 262)
        Me.sVend.Name = "sVend"
        Me.sVend.Size = New System.Drawing.Size(373, 24)
        Me.sVend.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(185, 419)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(154, 21)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Observações"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnPrint
        '
        Appearance11.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Me.btnPrint.Appearance = Appearance11
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(259, 552)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(118, 52)
        Me.btnPrint.TabIndex = 11
        Me.btnPrint.Text = "Imprime"
        '
        'lNumber
        '
        Me.lNumber.BackColor = System.Drawing.Color.Transparent
        Me.lNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lNumber.Location = New System.Drawing.Point(15, 167)
        Me.lNumber.Name = "lNumber"
        Me.lNumber.Size = New System.Drawing.Size(154, 21)
        Me.lNumber.TabIndex = 23
        Me.lNumber.Text = "ACT00001"
        Me.lNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(355, 197)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(177, 24)
        Me.sDate.TabIndex = 5
        '
        'sStart
        '
        Me.sStart.Location = New System.Drawing.Point(543, 198)
        Me.sStart.Name = "sStart"
        Me.sStart.OcxState = CType(resources.GetObject("sStart.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStart.Size = New System.Drawing.Size(83, 24)
        Me.sStart.TabIndex = 6
        '
        'sEnd
        '
        Me.sEnd.Location = New System.Drawing.Point(638, 199)
        Me.sEnd.Name = "sEnd"
        Me.sEnd.OcxState = CType(resources.GetObject("sEnd.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEnd.Size = New System.Drawing.Size(83, 24)
        Me.sEnd.TabIndex = 7
        '
        'cbPlano
        '
        Me.cbPlano.AutoSize = True
        Me.cbPlano.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPlano.Location = New System.Drawing.Point(783, 29)
        Me.cbPlano.Name = "cbPlano"
        Me.cbPlano.Size = New System.Drawing.Size(68, 24)
        Me.cbPlano.TabIndex = 252
        Me.cbPlano.Text = "Plano"
        Me.cbPlano.UseVisualStyleBackColor = True
        '
        'PCFACT_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(893, 622)
        Me.Controls.Add(Me.cbPlano)
        Me.Controls.Add(Me.sEnd)
        Me.Controls.Add(Me.sStart)
        Me.Controls.Add(Me.sDate)
        Me.Controls.Add(Me.lNumber)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.sVend)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.sPhone)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.sContact)
        Me.Controls.Add(Me.sDescr)
        Me.Controls.Add(Me.sCliNm)
        Me.Controls.Add(Me.sTypeAct)
        Me.Controls.Add(Me.sCliCode)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lName)
        Me.Controls.Add(Me.sNotes)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PCFACT_New"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nova Actividade"
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTypeAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEnd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sNotes As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sTypeAct As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sCliNm As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sDescr As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sContact As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sPhone As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sVend As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lNumber As System.Windows.Forms.Label
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStart As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEnd As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents cbPlano As System.Windows.Forms.CheckBox
End Class
