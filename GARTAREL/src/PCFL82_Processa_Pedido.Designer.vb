<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFL82_Processa_Pedido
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

    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sNivel As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sPrint As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sTransp As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents sObs1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sObs2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sObs3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents sPrintEti As Infragistics.Win.UltraWinEditors.UltraCheckEditor

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFL82_Processa_Pedido))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnOK = New Infragistics.Win.Misc.UltraButton
        Me.sNivel = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sPrint = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sTransp = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.sObs1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sObs2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sObs3 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.sPrintEti = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label22 = New System.Windows.Forms.Label
        CType(Me.sNivel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTransp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sPrintEti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel2
        '
        Appearance1.BackColor = System.Drawing.Color.DarkGray
        Appearance1.BackColor2 = System.Drawing.Color.FloralWhite
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Rectangular
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance1
        Me.UltraLabel2.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel2.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel2.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(408, 56)
        Me.UltraLabel2.TabIndex = 229
        Me.UltraLabel2.Text = "Transfere para Pedidos ao Armazém"
        '
        'btnCancel
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnCancel.Appearance = Appearance2
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(216, 336)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Desiste"
        '
        'btnOK
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnOK.Appearance = Appearance3
        Me.btnOK.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnOK.Location = New System.Drawing.Point(96, 336)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 44)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        '
        'sNivel
        '
        Me.sNivel.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sNivel.BorderStyle = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sNivel.Location = New System.Drawing.Point(112, 72)
        Me.sNivel.Name = "sNivel"
        Me.sNivel.Size = New System.Drawing.Size(184, 21)
        Me.sNivel.TabIndex = 0
        Me.sNivel.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'sPrint
        '
        Me.sPrint.Location = New System.Drawing.Point(136, 272)
        Me.sPrint.Name = "sPrint"
        Me.sPrint.Size = New System.Drawing.Size(184, 32)
        Me.sPrint.TabIndex = 5
        Me.sPrint.Text = "Imprime Pedido ao Armazém"
        '
        'sTransp
        '
        Me.sTransp.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "T"
        ValueListItem1.DisplayText = "Transportadora"
        ValueListItem2.DataValue = "L"
        ValueListItem2.DisplayText = "Vem Levantar"
        Me.sTransp.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sTransp.ItemSpacingVertical = 10
        Me.sTransp.Location = New System.Drawing.Point(24, 16)
        Me.sTransp.Name = "sTransp"
        Me.sTransp.Size = New System.Drawing.Size(144, 48)
        Me.sTransp.TabIndex = 234
        '
        'sObs1
        '
        Me.sObs1.Location = New System.Drawing.Point(56, 192)
        Me.sObs1.Name = "sObs1"
        Me.sObs1.OcxState = CType(resources.GetObject("sObs1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs1.Size = New System.Drawing.Size(288, 22)
        Me.sObs1.TabIndex = 2
        '
        'sObs2
        '
        Me.sObs2.Location = New System.Drawing.Point(56, 216)
        Me.sObs2.Name = "sObs2"
        Me.sObs2.OcxState = CType(resources.GetObject("sObs2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs2.Size = New System.Drawing.Size(288, 22)
        Me.sObs2.TabIndex = 3
        '
        'sObs3
        '
        Me.sObs3.Location = New System.Drawing.Point(56, 240)
        Me.sObs3.Name = "sObs3"
        Me.sObs3.OcxState = CType(resources.GetObject("sObs3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs3.Size = New System.Drawing.Size(288, 22)
        Me.sObs3.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(56, 176)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 16)
        Me.Label1.TabIndex = 238
        Me.Label1.Text = "Observações"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sTransp)
        Me.GroupBox1.Location = New System.Drawing.Point(112, 104)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 72)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'sPrintEti
        '
        Me.sPrintEti.Location = New System.Drawing.Point(136, 304)
        Me.sPrintEti.Name = "sPrintEti"
        Me.sPrintEti.Size = New System.Drawing.Size(184, 16)
        Me.sPrintEti.TabIndex = 239
        Me.sPrintEti.Text = "Imprime Etiquetas"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(344, 360)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 24)
        Me.Label22.TabIndex = 240
        Me.Label22.Text = "PCFL82"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PCFL82_Processa_Pedido
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(423, 389)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.sPrintEti)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sObs3)
        Me.Controls.Add(Me.sObs2)
        Me.Controls.Add(Me.sObs1)
        Me.Controls.Add(Me.sPrint)
        Me.Controls.Add(Me.sNivel)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.UltraLabel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFL82_Processa_Pedido"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Processa Pedido ao Armazém"
        CType(Me.sNivel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTransp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sPrintEti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
