<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BAR_Nova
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

    Friend WithEvents btnDesiste As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnConfirma As Infragistics.Win.Misc.UltraButton
    Friend WithEvents LabelB As System.Windows.Forms.Label
    Friend WithEvents LabelP As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sProd As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sNome As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sCor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sEmbala As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sBarras As Infragistics.Win.UltraWinEditors.UltraTextEditor
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BAR_Nova))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnDesiste = New Infragistics.Win.Misc.UltraButton()
        Me.btnConfirma = New Infragistics.Win.Misc.UltraButton()
        Me.sProd = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.sNome = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.LabelB = New System.Windows.Forms.Label()
        Me.LabelP = New System.Windows.Forms.Label()
        Me.sCor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.sEmbala = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sBarras = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.sProd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmbala, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBarras, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDesiste
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnDesiste.Appearance = Appearance1
        Me.btnDesiste.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnDesiste.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnDesiste.Location = New System.Drawing.Point(200, 160)
        Me.btnDesiste.Name = "btnDesiste"
        Me.btnDesiste.Size = New System.Drawing.Size(104, 40)
        Me.btnDesiste.TabIndex = 164
        Me.btnDesiste.Text = "Desiste"
        '
        'btnConfirma
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnConfirma.Appearance = Appearance2
        Me.btnConfirma.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnConfirma.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnConfirma.Location = New System.Drawing.Point(56, 160)
        Me.btnConfirma.Name = "btnConfirma"
        Me.btnConfirma.Size = New System.Drawing.Size(104, 40)
        Me.btnConfirma.TabIndex = 163
        Me.btnConfirma.Text = "Confirma"
        '
        'sProd
        '
        Appearance3.FontData.BoldAsString = "False"
        Appearance3.FontData.ItalicAsString = "False"
        Appearance3.FontData.Name = "Microsoft Sans Serif"
        Appearance3.FontData.SizeInPoints = 8.25!
        Appearance3.FontData.StrikeoutAsString = "False"
        Appearance3.FontData.UnderlineAsString = "False"
        Me.sProd.Appearance = Appearance3
        Me.sProd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sProd.Location = New System.Drawing.Point(128, 24)
        Me.sProd.MaxLength = 8
        Me.sProd.Name = "sProd"
        Me.sProd.Size = New System.Drawing.Size(88, 21)
        Me.sProd.TabIndex = 169
        '
        'sNome
        '
        Appearance4.FontData.BoldAsString = "False"
        Appearance4.FontData.ItalicAsString = "False"
        Appearance4.FontData.Name = "Microsoft Sans Serif"
        Appearance4.FontData.SizeInPoints = 8.25!
        Appearance4.FontData.StrikeoutAsString = "False"
        Appearance4.FontData.UnderlineAsString = "False"
        Me.sNome.Appearance = Appearance4
        Me.sNome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sNome.Location = New System.Drawing.Point(128, 48)
        Me.sNome.MaxLength = 35
        Me.sNome.Name = "sNome"
        Me.sNome.Size = New System.Drawing.Size(224, 21)
        Me.sNome.TabIndex = 170
        '
        'LabelB
        '
        Me.LabelB.BackColor = System.Drawing.Color.Transparent
        Me.LabelB.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelB.Location = New System.Drawing.Point(24, 48)
        Me.LabelB.Name = "LabelB"
        Me.LabelB.Size = New System.Drawing.Size(96, 16)
        Me.LabelB.TabIndex = 172
        Me.LabelB.Text = "Nome"
        Me.LabelB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelP
        '
        Me.LabelP.BackColor = System.Drawing.Color.Transparent
        Me.LabelP.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelP.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelP.Location = New System.Drawing.Point(24, 24)
        Me.LabelP.Name = "LabelP"
        Me.LabelP.Size = New System.Drawing.Size(96, 16)
        Me.LabelP.TabIndex = 171
        Me.LabelP.Text = "Cod Prod"
        Me.LabelP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCor
        '
        Appearance5.FontData.BoldAsString = "False"
        Appearance5.FontData.ItalicAsString = "False"
        Appearance5.FontData.Name = "Microsoft Sans Serif"
        Appearance5.FontData.SizeInPoints = 8.25!
        Appearance5.FontData.StrikeoutAsString = "False"
        Appearance5.FontData.UnderlineAsString = "False"
        Me.sCor.Appearance = Appearance5
        Me.sCor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sCor.Location = New System.Drawing.Point(128, 72)
        Me.sCor.MaxLength = 20
        Me.sCor.Name = "sCor"
        Me.sCor.Size = New System.Drawing.Size(88, 21)
        Me.sCor.TabIndex = 173
        '
        'sEmbala
        '
        Appearance6.FontData.BoldAsString = "False"
        Appearance6.FontData.ItalicAsString = "False"
        Appearance6.FontData.Name = "Microsoft Sans Serif"
        Appearance6.FontData.SizeInPoints = 8.25!
        Appearance6.FontData.StrikeoutAsString = "False"
        Appearance6.FontData.UnderlineAsString = "False"
        Me.sEmbala.Appearance = Appearance6
        Me.sEmbala.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sEmbala.Location = New System.Drawing.Point(128, 96)
        Me.sEmbala.MaxLength = 20
        Me.sEmbala.Name = "sEmbala"
        Me.sEmbala.Size = New System.Drawing.Size(88, 21)
        Me.sEmbala.TabIndex = 174
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(24, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 176
        Me.Label2.Text = "Embalagem"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(24, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 175
        Me.Label3.Text = "Cor"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sBarras
        '
        Appearance7.FontData.BoldAsString = "False"
        Appearance7.FontData.ItalicAsString = "False"
        Appearance7.FontData.Name = "Microsoft Sans Serif"
        Appearance7.FontData.SizeInPoints = 8.25!
        Appearance7.FontData.StrikeoutAsString = "False"
        Appearance7.FontData.UnderlineAsString = "False"
        Me.sBarras.Appearance = Appearance7
        Me.sBarras.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sBarras.Location = New System.Drawing.Point(128, 120)
        Me.sBarras.MaxLength = 13
        Me.sBarras.Name = "sBarras"
        Me.sBarras.Size = New System.Drawing.Size(184, 21)
        Me.sBarras.TabIndex = 177
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(24, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 178
        Me.Label4.Text = "Cód de Barras"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BAR_Nova
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(366, 233)
        Me.Controls.Add(Me.sBarras)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.sCor)
        Me.Controls.Add(Me.sEmbala)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sProd)
        Me.Controls.Add(Me.sNome)
        Me.Controls.Add(Me.LabelB)
        Me.Controls.Add(Me.LabelP)
        Me.Controls.Add(Me.btnDesiste)
        Me.Controls.Add(Me.btnConfirma)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BAR_Nova"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Novo Código de Barras"
        CType(Me.sProd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmbala, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBarras, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
