<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFIMP_Excel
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
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFIMP_Excel))
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Me.lblFormTitle = New Infragistics.Win.Misc.UltraLabel()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnCreate = New Infragistics.Win.Misc.UltraButton()
        Me.btnFileDialog = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.sFicheiro = New System.Windows.Forms.TextBox()
        Me.C1FlexGrid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.btnCriaExcel = New Infragistics.Win.Misc.UltraButton()
        Me.Label2 = New PureComponents.EntrySet.Controls.Label()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblFormTitle
        '
        Appearance3.BackColor = System.Drawing.Color.CornflowerBlue
        Appearance3.BackColor2 = System.Drawing.Color.White
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFormTitle.Appearance = Appearance3
        Me.lblFormTitle.BackColorInternal = System.Drawing.Color.Silver
        Me.lblFormTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.lblFormTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblFormTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormTitle.ImageSize = New System.Drawing.Size(48, 48)
        Me.lblFormTitle.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.lblFormTitle.Location = New System.Drawing.Point(3, 6)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(906, 59)
        Me.lblFormTitle.TabIndex = 245
        Me.lblFormTitle.Text = "Converte Excel em DBF"
        '
        'btnReturn
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Me.btnReturn.Appearance = Appearance5
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(546, 613)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 247
        Me.btnReturn.Text = "Retorna"
        '
        'btnCreate
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnCreate.Appearance = Appearance4
        Me.btnCreate.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCreate.Location = New System.Drawing.Point(24, 613)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(208, 44)
        Me.btnCreate.TabIndex = 246
        Me.btnCreate.Text = "Cria C:\L2000Temp\DOP.dbf"
        '
        'btnFileDialog
        '
        Me.btnFileDialog.Location = New System.Drawing.Point(406, 71)
        Me.btnFileDialog.Name = "btnFileDialog"
        Me.btnFileDialog.Size = New System.Drawing.Size(24, 24)
        Me.btnFileDialog.TabIndex = 251
        Me.btnFileDialog.Text = "..."
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(6, 71)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(56, 24)
        Me.Label51.TabIndex = 250
        Me.Label51.Text = "Ficheiro"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFicheiro
        '
        Me.sFicheiro.Location = New System.Drawing.Point(60, 73)
        Me.sFicheiro.Name = "sFicheiro"
        Me.sFicheiro.Size = New System.Drawing.Size(337, 20)
        Me.sFicheiro.TabIndex = 252
        '
        'C1FlexGrid1
        '
        Me.C1FlexGrid1.ColumnInfo = "10,1,0,0,0,95,Columns:"
        Me.C1FlexGrid1.Location = New System.Drawing.Point(11, 101)
        Me.C1FlexGrid1.Name = "C1FlexGrid1"
        Me.C1FlexGrid1.Rows.DefaultSize = 19
        Me.C1FlexGrid1.Size = New System.Drawing.Size(898, 499)
        Me.C1FlexGrid1.TabIndex = 253
        Me.C1FlexGrid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'btnCriaExcel
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnCriaExcel.Appearance = Appearance2
        Me.btnCriaExcel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCriaExcel.Location = New System.Drawing.Point(248, 613)
        Me.btnCriaExcel.Name = "btnCriaExcel"
        Me.btnCriaExcel.Size = New System.Drawing.Size(203, 44)
        Me.btnCriaExcel.TabIndex = 254
        Me.btnCriaExcel.Text = "Cria C:\L2000Temp\DOP.xls"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(787, 639)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        LabelStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label2.Style = LabelStyle2
        Me.Label2.TabIndex = 289
        Me.Label2.TabStop = False
        Me.Label2.Text = "PCFIMP_Excel"
        '
        'PCFIMP_Excel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(919, 671)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCriaExcel)
        Me.Controls.Add(Me.C1FlexGrid1)
        Me.Controls.Add(Me.sFicheiro)
        Me.Controls.Add(Me.btnFileDialog)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.lblFormTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFIMP_Excel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Converte XLS em DBF"
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblFormTitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCreate As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnFileDialog As Button
    Friend WithEvents Label51 As Label
    Friend WithEvents sFicheiro As TextBox
    Friend WithEvents C1FlexGrid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents btnCriaExcel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label2 As PureComponents.EntrySet.Controls.Label
End Class
