<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFUTL_Inventario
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

    Friend WithEvents sClassLen As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents sZeros As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblInv As System.Windows.Forms.Label
    Friend WithEvents lMapType As System.Windows.Forms.GroupBox
    Friend WithEvents sMapType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents lFam1 As System.Windows.Forms.Label
    Friend WithEvents lblAjusta As System.Windows.Forms.Label
    Friend WithEvents sExclude As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sTitulo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sFamily As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sAjusta As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sInventario As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sBonus As Infragistics.Win.UltraWinEditors.UltraCheckEditor

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFUTL_Inventario))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.sClassLen = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sBonus = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sInventario = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sAjusta = New AxPOWEREDITLib.AxPowerEdit()
        Me.sFamily = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sTitulo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sZeros = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lblInv = New System.Windows.Forms.Label()
        Me.lMapType = New System.Windows.Forms.GroupBox()
        Me.sMapType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.lFam1 = New System.Windows.Forms.Label()
        Me.lblAjusta = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.sExclude = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.sClassLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBonus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInventario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAjusta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFamily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTitulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sZeros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lMapType.SuspendLayout()
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.Gold
        Appearance1.BackColor2 = System.Drawing.Color.GhostWhite
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Etched
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(536, 48)
        Me.UltraLabel1.TabIndex = 134
        Me.UltraLabel1.Text = "Lista de Inventário"
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(80, 296)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(416, 24)
        Me.UltraProgressBar1.TabIndex = 168
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'btnCancel
        '
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Me.btnCancel.Appearance = Appearance2
        Me.btnCancel.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnCancel.Location = New System.Drawing.Point(312, 328)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Desiste"
        '
        'btnPrint
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnPrint.Appearance = Appearance3
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(160, 328)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "Imprime"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 64)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(536, 216)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.sClassLen)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.sBonus)
        Me.TabPage1.Controls.Add(Me.sInventario)
        Me.TabPage1.Controls.Add(Me.sAjusta)
        Me.TabPage1.Controls.Add(Me.sFamily)
        Me.TabPage1.Controls.Add(Me.sTitulo)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.sZeros)
        Me.TabPage1.Controls.Add(Me.lblInv)
        Me.TabPage1.Controls.Add(Me.lMapType)
        Me.TabPage1.Controls.Add(Me.lFam1)
        Me.TabPage1.Controls.Add(Me.lblAjusta)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(528, 190)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Critério de Selecção"
        '
        'sClassLen
        '
        Me.sClassLen.Location = New System.Drawing.Point(424, 112)
        Me.sClassLen.Name = "sClassLen"
        Me.sClassLen.OcxState = CType(resources.GetObject("sClassLen.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sClassLen.Size = New System.Drawing.Size(56, 22)
        Me.sClassLen.TabIndex = 235
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(256, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 24)
        Me.Label3.TabIndex = 236
        Me.Label3.Text = "Comprimento da Família"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sBonus
        '
        Me.sBonus.Location = New System.Drawing.Point(64, 96)
        Me.sBonus.Name = "sBonus"
        Me.sBonus.Size = New System.Drawing.Size(136, 24)
        Me.sBonus.TabIndex = 234
        Me.sBonus.Text = "Considera Bónus"
        '
        'sInventario
        '
        Me.sInventario.DataSource = Nothing
        Me.sInventario.Location = New System.Drawing.Point(96, 64)
        Me.sInventario.Name = "sInventario"
        Me.sInventario.OcxState = CType(resources.GetObject("sInventario.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sInventario.Size = New System.Drawing.Size(160, 21)
        Me.sInventario.TabIndex = 233
        '
        'sAjusta
        '
        Me.sAjusta.Location = New System.Drawing.Point(96, 40)
        Me.sAjusta.Name = "sAjusta"
        Me.sAjusta.OcxState = CType(resources.GetObject("sAjusta.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAjusta.Size = New System.Drawing.Size(56, 22)
        Me.sAjusta.TabIndex = 1
        '
        'sFamily
        '
        Me.sFamily.CausesValidation = False
        Me.sFamily.DataSource = Nothing
        Me.sFamily.Location = New System.Drawing.Point(96, 16)
        Me.sFamily.Name = "sFamily"
        Me.sFamily.OcxState = CType(resources.GetObject("sFamily.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFamily.Size = New System.Drawing.Size(104, 21)
        Me.sFamily.TabIndex = 0
        '
        'sTitulo
        '
        Me.sTitulo.Location = New System.Drawing.Point(144, 152)
        Me.sTitulo.Name = "sTitulo"
        Me.sTitulo.Size = New System.Drawing.Size(352, 21)
        Me.sTitulo.TabIndex = 4
        Me.sTitulo.Text = "Inventário de "
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(24, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 21)
        Me.Label1.TabIndex = 232
        Me.Label1.Text = "Título do Inventário"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sZeros
        '
        Me.sZeros.Location = New System.Drawing.Point(64, 120)
        Me.sZeros.Name = "sZeros"
        Me.sZeros.Size = New System.Drawing.Size(136, 24)
        Me.sZeros.TabIndex = 3
        Me.sZeros.Text = "Exclui Stocks a zero"
        '
        'lblInv
        '
        Me.lblInv.BackColor = System.Drawing.Color.Transparent
        Me.lblInv.Location = New System.Drawing.Point(8, 64)
        Me.lblInv.Name = "lblInv"
        Me.lblInv.Size = New System.Drawing.Size(80, 21)
        Me.lblInv.TabIndex = 230
        Me.lblInv.Text = "Inventário"
        Me.lblInv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lMapType
        '
        Me.lMapType.BackColor = System.Drawing.Color.Transparent
        Me.lMapType.Controls.Add(Me.sMapType)
        Me.lMapType.Location = New System.Drawing.Point(304, 16)
        Me.lMapType.Name = "lMapType"
        Me.lMapType.Size = New System.Drawing.Size(208, 80)
        Me.lMapType.TabIndex = 5
        Me.lMapType.TabStop = False
        Me.lMapType.Text = "Tipo de Mapa"
        '
        'sMapType
        '
        Me.sMapType.BackColor = System.Drawing.Color.Transparent
        Me.sMapType.BackColorInternal = System.Drawing.Color.Transparent
        Me.sMapType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "Preço Médio de Custo actual"
        ValueListItem2.DataValue = "ValueListItem2"
        ValueListItem2.DisplayText = "Preço que consta do Inventário"
        Me.sMapType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sMapType.ItemSpacingHorizontal = 40
        Me.sMapType.ItemSpacingVertical = 6
        Me.sMapType.Location = New System.Drawing.Point(16, 24)
        Me.sMapType.Name = "sMapType"
        Me.sMapType.Size = New System.Drawing.Size(184, 48)
        Me.sMapType.TabIndex = 0
        '
        'lFam1
        '
        Me.lFam1.BackColor = System.Drawing.Color.Transparent
        Me.lFam1.Location = New System.Drawing.Point(8, 16)
        Me.lFam1.Name = "lFam1"
        Me.lFam1.Size = New System.Drawing.Size(80, 21)
        Me.lFam1.TabIndex = 229
        Me.lFam1.Text = "Família"
        Me.lFam1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAjusta
        '
        Me.lblAjusta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAjusta.Location = New System.Drawing.Point(8, 40)
        Me.lblAjusta.Name = "lblAjusta"
        Me.lblAjusta.Size = New System.Drawing.Size(80, 24)
        Me.lblAjusta.TabIndex = 228
        Me.lblAjusta.Text = "Ajustamento"
        Me.lblAjusta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.sExclude)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(528, 190)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Exclusões"
        '
        'sExclude
        '
        Me.sExclude.AcceptsReturn = True
        Me.sExclude.Location = New System.Drawing.Point(108, 59)
        Me.sExclude.Multiline = True
        Me.sExclude.Name = "sExclude"
        Me.sExclude.Size = New System.Drawing.Size(312, 64)
        Me.sExclude.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(108, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 16)
        Me.Label2.TabIndex = 226
        Me.Label2.Text = "Excluir as seguintes Familiías"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PCFUTL_Inventario
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(554, 383)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.UltraLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFUTL_Inventario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista de Inventário"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.sClassLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBonus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInventario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAjusta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFamily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTitulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sZeros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lMapType.ResumeLayout(False)
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
