<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRO_Leon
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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRO_Leon))
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Grid3 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.btnTodos = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.s8 = New System.Windows.Forms.TextBox
        Me.s7 = New System.Windows.Forms.TextBox
        Me.cb8 = New System.Windows.Forms.CheckBox
        Me.cb7 = New System.Windows.Forms.CheckBox
        Me.s6 = New System.Windows.Forms.TextBox
        Me.s5 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.s4 = New System.Windows.Forms.TextBox
        Me.sTotFab = New System.Windows.Forms.TextBox
        Me.s3 = New System.Windows.Forms.TextBox
        Me.s2 = New System.Windows.Forms.TextBox
        Me.s1 = New System.Windows.Forms.TextBox
        Me.cb6 = New System.Windows.Forms.CheckBox
        Me.cb5 = New System.Windows.Forms.CheckBox
        Me.cb4 = New System.Windows.Forms.CheckBox
        Me.cb3 = New System.Windows.Forms.CheckBox
        Me.cb2 = New System.Windows.Forms.CheckBox
        Me.cb1 = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.sRefForn = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.sProduct = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.sProdName = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.cbProd = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sGen = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.Label43 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.btnGetData = New Infragistics.Win.Misc.UltraButton
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.btnTodos.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.cbProd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grid3
        '
        Me.Grid3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid3.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Me.Grid3.DisplayLayout.Appearance = Appearance1
        Me.Grid3.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Appearance2.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand1.Override.ActiveRowAppearance = Appearance2
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.Grid3.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid3.DisplayLayout.InterBandSpacing = 10
        Me.Grid3.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Me.Grid3.DisplayLayout.Override.CardAreaAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(208, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ForeColor = System.Drawing.Color.White
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid3.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.Grid3.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid3.DisplayLayout.Override.NullText = ""
        Appearance5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Grid3.DisplayLayout.Override.RowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(208, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid3.DisplayLayout.Override.RowSelectorAppearance = Appearance6
        Me.Grid3.DisplayLayout.Override.RowSelectorWidth = 12
        Me.Grid3.DisplayLayout.Override.RowSpacingBefore = 2
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(254, Byte), Integer))
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.Grid3.DisplayLayout.Override.SelectedRowAppearance = Appearance7
        Me.Grid3.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid3.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid3.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid3.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid3.DisplayLayout.RowConnectorColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Grid3.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.Solid
        Me.Grid3.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid3.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.Grid3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid3.Location = New System.Drawing.Point(553, 14)
        Me.Grid3.Name = "Grid3"
        Me.Grid3.Size = New System.Drawing.Size(506, 749)
        Me.Grid3.TabIndex = 230
        Me.Grid3.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'btnTodos
        '
        Me.btnTodos.Controls.Add(Me.Button1)
        Me.btnTodos.Controls.Add(Me.s8)
        Me.btnTodos.Controls.Add(Me.s7)
        Me.btnTodos.Controls.Add(Me.cb8)
        Me.btnTodos.Controls.Add(Me.cb7)
        Me.btnTodos.Controls.Add(Me.s6)
        Me.btnTodos.Controls.Add(Me.s5)
        Me.btnTodos.Controls.Add(Me.Label18)
        Me.btnTodos.Controls.Add(Me.s4)
        Me.btnTodos.Controls.Add(Me.sTotFab)
        Me.btnTodos.Controls.Add(Me.s3)
        Me.btnTodos.Controls.Add(Me.s2)
        Me.btnTodos.Controls.Add(Me.s1)
        Me.btnTodos.Controls.Add(Me.cb6)
        Me.btnTodos.Controls.Add(Me.cb5)
        Me.btnTodos.Controls.Add(Me.cb4)
        Me.btnTodos.Controls.Add(Me.cb3)
        Me.btnTodos.Controls.Add(Me.cb2)
        Me.btnTodos.Controls.Add(Me.cb1)
        Me.btnTodos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTodos.Location = New System.Drawing.Point(17, 346)
        Me.btnTodos.Name = "btnTodos"
        Me.btnTodos.Size = New System.Drawing.Size(510, 339)
        Me.btnTodos.TabIndex = 260
        Me.btnTodos.TabStop = False
        Me.btnTodos.Text = "Tipo de Embalagem"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(432, 297)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 33)
        Me.Button1.TabIndex = 293
        Me.Button1.Text = "Todos"
        Me.Button1.UseVisualStyleBackColor = True
        '
        's8
        '
        Me.s8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.s8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s8.Location = New System.Drawing.Point(265, 249)
        Me.s8.Name = "s8"
        Me.s8.ReadOnly = True
        Me.s8.Size = New System.Drawing.Size(114, 22)
        Me.s8.TabIndex = 292
        Me.s8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's7
        '
        Me.s7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.s7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s7.Location = New System.Drawing.Point(265, 218)
        Me.s7.Name = "s7"
        Me.s7.ReadOnly = True
        Me.s7.Size = New System.Drawing.Size(114, 22)
        Me.s7.TabIndex = 291
        Me.s7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cb8
        '
        Me.cb8.AutoSize = True
        Me.cb8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb8.Location = New System.Drawing.Point(103, 250)
        Me.cb8.Name = "cb8"
        Me.cb8.Size = New System.Drawing.Size(134, 20)
        Me.cb8.TabIndex = 290
        Me.cb8.Text = "4 - Terranax 25 Kg"
        Me.cb8.UseVisualStyleBackColor = True
        '
        'cb7
        '
        Me.cb7.AutoSize = True
        Me.cb7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb7.Location = New System.Drawing.Point(103, 219)
        Me.cb7.Name = "cb7"
        Me.cb7.Size = New System.Drawing.Size(98, 20)
        Me.cb7.TabIndex = 289
        Me.cb7.Text = "6 - Terranax"
        Me.cb7.UseVisualStyleBackColor = True
        '
        's6
        '
        Me.s6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.s6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s6.Location = New System.Drawing.Point(265, 188)
        Me.s6.Name = "s6"
        Me.s6.ReadOnly = True
        Me.s6.Size = New System.Drawing.Size(114, 22)
        Me.s6.TabIndex = 288
        Me.s6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's5
        '
        Me.s5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.s5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s5.Location = New System.Drawing.Point(265, 157)
        Me.s5.Name = "s5"
        Me.s5.ReadOnly = True
        Me.s5.Size = New System.Drawing.Size(114, 22)
        Me.s5.TabIndex = 287
        Me.s5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(133, 294)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(118, 20)
        Me.Label18.TabIndex = 265
        Me.Label18.Text = "Total em Stock"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        's4
        '
        Me.s4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.s4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s4.Location = New System.Drawing.Point(265, 125)
        Me.s4.Name = "s4"
        Me.s4.ReadOnly = True
        Me.s4.Size = New System.Drawing.Size(114, 22)
        Me.s4.TabIndex = 286
        Me.s4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sTotFab
        '
        Me.sTotFab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sTotFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sTotFab.Location = New System.Drawing.Point(265, 291)
        Me.sTotFab.Name = "sTotFab"
        Me.sTotFab.ReadOnly = True
        Me.sTotFab.Size = New System.Drawing.Size(112, 26)
        Me.sTotFab.TabIndex = 264
        Me.sTotFab.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's3
        '
        Me.s3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.s3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s3.Location = New System.Drawing.Point(265, 94)
        Me.s3.Name = "s3"
        Me.s3.ReadOnly = True
        Me.s3.Size = New System.Drawing.Size(114, 22)
        Me.s3.TabIndex = 285
        Me.s3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's2
        '
        Me.s2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.s2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s2.Location = New System.Drawing.Point(265, 61)
        Me.s2.Name = "s2"
        Me.s2.ReadOnly = True
        Me.s2.Size = New System.Drawing.Size(114, 22)
        Me.s2.TabIndex = 284
        Me.s2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's1
        '
        Me.s1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.s1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s1.Location = New System.Drawing.Point(265, 30)
        Me.s1.Name = "s1"
        Me.s1.ReadOnly = True
        Me.s1.Size = New System.Drawing.Size(114, 22)
        Me.s1.TabIndex = 283
        Me.s1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cb6
        '
        Me.cb6.AutoSize = True
        Me.cb6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb6.Location = New System.Drawing.Point(104, 189)
        Me.cb6.Name = "cb6"
        Me.cb6.Size = New System.Drawing.Size(140, 20)
        Me.cb6.TabIndex = 282
        Me.cb6.Text = "9 - Carretas 1000 m"
        Me.cb6.UseVisualStyleBackColor = True
        '
        'cb5
        '
        Me.cb5.AutoSize = True
        Me.cb5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb5.Location = New System.Drawing.Point(104, 158)
        Me.cb5.Name = "cb5"
        Me.cb5.Size = New System.Drawing.Size(133, 20)
        Me.cb5.TabIndex = 281
        Me.cb5.Text = "7 - Carretas 500 m"
        Me.cb5.UseVisualStyleBackColor = True
        '
        'cb4
        '
        Me.cb4.AutoSize = True
        Me.cb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb4.Location = New System.Drawing.Point(104, 126)
        Me.cb4.Name = "cb4"
        Me.cb4.Size = New System.Drawing.Size(118, 20)
        Me.cb4.TabIndex = 280
        Me.cb4.Text = "8 - Rolos 200 m"
        Me.cb4.UseVisualStyleBackColor = True
        '
        'cb3
        '
        Me.cb3.AutoSize = True
        Me.cb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb3.Location = New System.Drawing.Point(104, 95)
        Me.cb3.Name = "cb3"
        Me.cb3.Size = New System.Drawing.Size(118, 20)
        Me.cb3.TabIndex = 279
        Me.cb3.Text = "0 - Rolos 100 m"
        Me.cb3.UseVisualStyleBackColor = True
        '
        'cb2
        '
        Me.cb2.AutoSize = True
        Me.cb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2.Location = New System.Drawing.Point(104, 62)
        Me.cb2.Name = "cb2"
        Me.cb2.Size = New System.Drawing.Size(111, 20)
        Me.cb2.TabIndex = 278
        Me.cb2.Text = "5 - Rolos 50 m"
        Me.cb2.UseVisualStyleBackColor = True
        '
        'cb1
        '
        Me.cb1.AutoSize = True
        Me.cb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb1.Location = New System.Drawing.Point(104, 31)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(94, 20)
        Me.cb1.TabIndex = 277
        Me.cb1.Text = "3 - Bobines"
        Me.cb1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(421, 737)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(111, 20)
        Me.Label17.TabIndex = 276
        Me.Label17.Text = "PCFPRO_Leon"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.sRefForn)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.sProduct)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.sProdName)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(19, 204)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(507, 130)
        Me.GroupBox3.TabIndex = 261
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "PCFPRO"
        '
        'sRefForn
        '
        Me.sRefForn.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sRefForn.Location = New System.Drawing.Point(135, 89)
        Me.sRefForn.Name = "sRefForn"
        Me.sRefForn.Size = New System.Drawing.Size(120, 24)
        Me.sRefForn.TabIndex = 267
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(18, 89)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 20)
        Me.Label11.TabIndex = 266
        Me.Label11.Text = "Ref Fornecedor"
        '
        'sProduct
        '
        Me.sProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sProduct.Location = New System.Drawing.Point(135, 29)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.Size = New System.Drawing.Size(120, 24)
        Me.sProduct.TabIndex = 265
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(18, 29)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 20)
        Me.Label10.TabIndex = 264
        Me.Label10.Text = "Código"
        '
        'sProdName
        '
        Me.sProdName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sProdName.Location = New System.Drawing.Point(135, 59)
        Me.sProdName.Name = "sProdName"
        Me.sProdName.Size = New System.Drawing.Size(283, 24)
        Me.sProdName.TabIndex = 263
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(18, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 20)
        Me.Label9.TabIndex = 262
        Me.Label9.Text = "Nome"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(14, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(220, 56)
        Me.Label12.TabIndex = 262
        Me.Label12.Text = "Stocks de Leon"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbProd
        '
        Me.cbProd.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.cbProd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cbProd.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.cbProd.DropDownListWidth = 600
        Me.cbProd.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.cbProd.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbProd.Location = New System.Drawing.Point(36, 156)
        Me.cbProd.MaxMRUItems = 30
        Me.cbProd.Name = "cbProd"
        Me.cbProd.Size = New System.Drawing.Size(477, 24)
        Me.cbProd.TabIndex = 263
        '
        'sGen
        '
        Me.sGen.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.sGen.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.sGen.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sGen.Location = New System.Drawing.Point(36, 93)
        Me.sGen.MaxMRUItems = 30
        Me.sGen.Name = "sGen"
        Me.sGen.Size = New System.Drawing.Size(115, 24)
        Me.sGen.TabIndex = 266
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(36, 70)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(110, 21)
        Me.Label43.TabIndex = 267
        Me.Label43.Text = "Genérico"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(357, -11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(164, 142)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 268
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(36, 135)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 21)
        Me.Label1.TabIndex = 269
        Me.Label1.Text = "Produto"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReturn
        '
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        Me.btnReturn.Appearance = Appearance8
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(135, 705)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 277
        Me.btnReturn.Text = "Retorna"
        '
        'btnGetData
        '
        Me.btnGetData.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance68.Image = CType(resources.GetObject("Appearance68.Image"), Object)
        Me.btnGetData.Appearance = Appearance68
        Me.btnGetData.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnGetData.Location = New System.Drawing.Point(27, 705)
        Me.btnGetData.Name = "btnGetData"
        Me.btnGetData.Size = New System.Drawing.Size(96, 44)
        Me.btnGetData.TabIndex = 278
        Me.btnGetData.Text = "Stocks"
        '
        'btnNext
        '
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        Appearance23.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance23
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(307, 705)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 280
        '
        'btnPrev
        '
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        Appearance24.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance24
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(248, 705)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 279
        '
        'PCFPRO_Leon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1074, 775)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnGetData)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Grid3)
        Me.Controls.Add(Me.sGen)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.cbProd)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnTodos)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFPRO_Leon"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stocks do Lawson"
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.btnTodos.ResumeLayout(False)
        Me.btnTodos.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.cbProd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Grid3 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnTodos As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents sProduct As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sProdName As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sRefForn As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cbProd As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sTotFab As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cb6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb1 As System.Windows.Forms.CheckBox
    Friend WithEvents sGen As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents s6 As System.Windows.Forms.TextBox
    Friend WithEvents s5 As System.Windows.Forms.TextBox
    Friend WithEvents s4 As System.Windows.Forms.TextBox
    Friend WithEvents s3 As System.Windows.Forms.TextBox
    Friend WithEvents s2 As System.Windows.Forms.TextBox
    Friend WithEvents s1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGetData As Infragistics.Win.Misc.UltraButton
    Friend WithEvents s8 As System.Windows.Forms.TextBox
    Friend WithEvents s7 As System.Windows.Forms.TextBox
    Friend WithEvents cb8 As System.Windows.Forms.CheckBox
    Friend WithEvents cb7 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
End Class
