<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRO_Armazens
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents group1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDescr As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA1d As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA2d As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA3d As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA4d As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA5d As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA10d As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA9d As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA8d As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA7d As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA6d As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sI1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sI2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sI3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sI4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sI5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sI10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sI9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sI8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sI7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sI6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sIx As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sMx As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sM10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sM9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sM8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sM7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sM6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sM5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sM4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sM3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sM2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sM1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sAx As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sA1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sArmTot As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sInvDt As Infragistics.Win.Misc.UltraLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRO_Armazens))
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Me.group1 = New System.Windows.Forms.GroupBox
        Me.sInvDt = New Infragistics.Win.Misc.UltraLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.sArmTot = New Infragistics.Win.Misc.UltraLabel
        Me.sAx = New Infragistics.Win.Misc.UltraLabel
        Me.sA10 = New Infragistics.Win.Misc.UltraLabel
        Me.sA9 = New Infragistics.Win.Misc.UltraLabel
        Me.sA8 = New Infragistics.Win.Misc.UltraLabel
        Me.sA7 = New Infragistics.Win.Misc.UltraLabel
        Me.sA6 = New Infragistics.Win.Misc.UltraLabel
        Me.sA5 = New Infragistics.Win.Misc.UltraLabel
        Me.sA4 = New Infragistics.Win.Misc.UltraLabel
        Me.sA3 = New Infragistics.Win.Misc.UltraLabel
        Me.sA2 = New Infragistics.Win.Misc.UltraLabel
        Me.sA1 = New Infragistics.Win.Misc.UltraLabel
        Me.sMx = New Infragistics.Win.Misc.UltraLabel
        Me.sM10 = New Infragistics.Win.Misc.UltraLabel
        Me.sM9 = New Infragistics.Win.Misc.UltraLabel
        Me.sM8 = New Infragistics.Win.Misc.UltraLabel
        Me.sM7 = New Infragistics.Win.Misc.UltraLabel
        Me.sM6 = New Infragistics.Win.Misc.UltraLabel
        Me.sM5 = New Infragistics.Win.Misc.UltraLabel
        Me.sM4 = New Infragistics.Win.Misc.UltraLabel
        Me.sM3 = New Infragistics.Win.Misc.UltraLabel
        Me.sM2 = New Infragistics.Win.Misc.UltraLabel
        Me.sM1 = New Infragistics.Win.Misc.UltraLabel
        Me.sIx = New Infragistics.Win.Misc.UltraLabel
        Me.sI10 = New Infragistics.Win.Misc.UltraLabel
        Me.sI9 = New Infragistics.Win.Misc.UltraLabel
        Me.sI8 = New Infragistics.Win.Misc.UltraLabel
        Me.sI7 = New Infragistics.Win.Misc.UltraLabel
        Me.sI6 = New Infragistics.Win.Misc.UltraLabel
        Me.sI5 = New Infragistics.Win.Misc.UltraLabel
        Me.sI4 = New Infragistics.Win.Misc.UltraLabel
        Me.sI3 = New Infragistics.Win.Misc.UltraLabel
        Me.sI2 = New Infragistics.Win.Misc.UltraLabel
        Me.sI1 = New Infragistics.Win.Misc.UltraLabel
        Me.sA10d = New Infragistics.Win.Misc.UltraLabel
        Me.sA9d = New Infragistics.Win.Misc.UltraLabel
        Me.sA8d = New Infragistics.Win.Misc.UltraLabel
        Me.sA7d = New Infragistics.Win.Misc.UltraLabel
        Me.sA6d = New Infragistics.Win.Misc.UltraLabel
        Me.sA5d = New Infragistics.Win.Misc.UltraLabel
        Me.sA4d = New Infragistics.Win.Misc.UltraLabel
        Me.sA3d = New Infragistics.Win.Misc.UltraLabel
        Me.sA2d = New Infragistics.Win.Misc.UltraLabel
        Me.sA1d = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.lblDescr = New Infragistics.Win.Misc.UltraLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.Label6 = New System.Windows.Forms.Label
        Me.group1.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        Me.NicePanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'group1
        '
        Me.group1.BackColor = System.Drawing.Color.Transparent
        Me.group1.Controls.Add(Me.sInvDt)
        Me.group1.Controls.Add(Me.Label2)
        Me.group1.Controls.Add(Me.sArmTot)
        Me.group1.Controls.Add(Me.sAx)
        Me.group1.Controls.Add(Me.sA10)
        Me.group1.Controls.Add(Me.sA9)
        Me.group1.Controls.Add(Me.sA8)
        Me.group1.Controls.Add(Me.sA7)
        Me.group1.Controls.Add(Me.sA6)
        Me.group1.Controls.Add(Me.sA5)
        Me.group1.Controls.Add(Me.sA4)
        Me.group1.Controls.Add(Me.sA3)
        Me.group1.Controls.Add(Me.sA2)
        Me.group1.Controls.Add(Me.sA1)
        Me.group1.Controls.Add(Me.sMx)
        Me.group1.Controls.Add(Me.sM10)
        Me.group1.Controls.Add(Me.sM9)
        Me.group1.Controls.Add(Me.sM8)
        Me.group1.Controls.Add(Me.sM7)
        Me.group1.Controls.Add(Me.sM6)
        Me.group1.Controls.Add(Me.sM5)
        Me.group1.Controls.Add(Me.sM4)
        Me.group1.Controls.Add(Me.sM3)
        Me.group1.Controls.Add(Me.sM2)
        Me.group1.Controls.Add(Me.sM1)
        Me.group1.Controls.Add(Me.sIx)
        Me.group1.Controls.Add(Me.sI10)
        Me.group1.Controls.Add(Me.sI9)
        Me.group1.Controls.Add(Me.sI8)
        Me.group1.Controls.Add(Me.sI7)
        Me.group1.Controls.Add(Me.sI6)
        Me.group1.Controls.Add(Me.sI5)
        Me.group1.Controls.Add(Me.sI4)
        Me.group1.Controls.Add(Me.sI3)
        Me.group1.Controls.Add(Me.sI2)
        Me.group1.Controls.Add(Me.sI1)
        Me.group1.Controls.Add(Me.sA10d)
        Me.group1.Controls.Add(Me.sA9d)
        Me.group1.Controls.Add(Me.sA8d)
        Me.group1.Controls.Add(Me.sA7d)
        Me.group1.Controls.Add(Me.sA6d)
        Me.group1.Controls.Add(Me.sA5d)
        Me.group1.Controls.Add(Me.sA4d)
        Me.group1.Controls.Add(Me.sA3d)
        Me.group1.Controls.Add(Me.sA2d)
        Me.group1.Controls.Add(Me.sA1d)
        Me.group1.Controls.Add(Me.UltraLabel3)
        Me.group1.Controls.Add(Me.UltraLabel2)
        Me.group1.Controls.Add(Me.UltraLabel1)
        Me.group1.Controls.Add(Me.lblDescr)
        Me.group1.Controls.Add(Me.Label1)
        Me.group1.Controls.Add(Me.Label62)
        Me.group1.Controls.Add(Me.Label61)
        Me.group1.Controls.Add(Me.Label60)
        Me.group1.Controls.Add(Me.Label56)
        Me.group1.Controls.Add(Me.Label57)
        Me.group1.Controls.Add(Me.Label58)
        Me.group1.Controls.Add(Me.Label59)
        Me.group1.Controls.Add(Me.Label52)
        Me.group1.Controls.Add(Me.Label53)
        Me.group1.Controls.Add(Me.Label54)
        Me.group1.Controls.Add(Me.Label55)
        Me.group1.Location = New System.Drawing.Point(8, 48)
        Me.group1.Name = "group1"
        Me.group1.Size = New System.Drawing.Size(704, 368)
        Me.group1.TabIndex = 14
        Me.group1.TabStop = False
        Me.group1.Text = "Distribuição de Stocks"
        '
        'sInvDt
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.sInvDt.Appearance = Appearance2
        Me.sInvDt.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sInvDt.Location = New System.Drawing.Point(128, 336)
        Me.sInvDt.Name = "sInvDt"
        Me.sInvDt.Size = New System.Drawing.Size(96, 20)
        Me.sInvDt.TabIndex = 194
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 336)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 21)
        Me.Label2.TabIndex = 193
        Me.Label2.Text = "Data do Inventário"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sArmTot
        '
        Appearance3.BackColor = System.Drawing.Color.MistyRose
        Appearance3.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.sArmTot.Appearance = Appearance3
        Me.sArmTot.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sArmTot.Location = New System.Drawing.Point(568, 328)
        Me.sArmTot.Name = "sArmTot"
        Me.sArmTot.Size = New System.Drawing.Size(96, 20)
        Me.sArmTot.TabIndex = 192
        '
        'sAx
        '
        Appearance4.BackColor = System.Drawing.Color.Honeydew
        Appearance4.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.sAx.Appearance = Appearance4
        Me.sAx.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sAx.Location = New System.Drawing.Point(568, 304)
        Me.sAx.Name = "sAx"
        Me.sAx.Size = New System.Drawing.Size(96, 20)
        Me.sAx.TabIndex = 191
        '
        'sA10
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.sA10.Appearance = Appearance5
        Me.sA10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA10.Location = New System.Drawing.Point(568, 272)
        Me.sA10.Name = "sA10"
        Me.sA10.Size = New System.Drawing.Size(96, 20)
        Me.sA10.TabIndex = 190
        '
        'sA9
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.sA9.Appearance = Appearance6
        Me.sA9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA9.Location = New System.Drawing.Point(568, 248)
        Me.sA9.Name = "sA9"
        Me.sA9.Size = New System.Drawing.Size(96, 20)
        Me.sA9.TabIndex = 189
        '
        'sA8
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.sA8.Appearance = Appearance7
        Me.sA8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA8.Location = New System.Drawing.Point(568, 224)
        Me.sA8.Name = "sA8"
        Me.sA8.Size = New System.Drawing.Size(96, 20)
        Me.sA8.TabIndex = 188
        '
        'sA7
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.sA7.Appearance = Appearance8
        Me.sA7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA7.Location = New System.Drawing.Point(568, 200)
        Me.sA7.Name = "sA7"
        Me.sA7.Size = New System.Drawing.Size(96, 20)
        Me.sA7.TabIndex = 187
        '
        'sA6
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.sA6.Appearance = Appearance9
        Me.sA6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA6.Location = New System.Drawing.Point(568, 176)
        Me.sA6.Name = "sA6"
        Me.sA6.Size = New System.Drawing.Size(96, 20)
        Me.sA6.TabIndex = 186
        '
        'sA5
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.sA5.Appearance = Appearance10
        Me.sA5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA5.Location = New System.Drawing.Point(568, 152)
        Me.sA5.Name = "sA5"
        Me.sA5.Size = New System.Drawing.Size(96, 20)
        Me.sA5.TabIndex = 185
        '
        'sA4
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.sA4.Appearance = Appearance11
        Me.sA4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA4.Location = New System.Drawing.Point(568, 128)
        Me.sA4.Name = "sA4"
        Me.sA4.Size = New System.Drawing.Size(96, 20)
        Me.sA4.TabIndex = 184
        '
        'sA3
        '
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance12.TextHAlignAsString = "Right"
        Appearance12.TextVAlignAsString = "Middle"
        Me.sA3.Appearance = Appearance12
        Me.sA3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA3.Location = New System.Drawing.Point(568, 104)
        Me.sA3.Name = "sA3"
        Me.sA3.Size = New System.Drawing.Size(96, 20)
        Me.sA3.TabIndex = 183
        '
        'sA2
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Middle"
        Me.sA2.Appearance = Appearance13
        Me.sA2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA2.Location = New System.Drawing.Point(568, 80)
        Me.sA2.Name = "sA2"
        Me.sA2.Size = New System.Drawing.Size(96, 20)
        Me.sA2.TabIndex = 182
        '
        'sA1
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.sA1.Appearance = Appearance14
        Me.sA1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA1.Location = New System.Drawing.Point(568, 56)
        Me.sA1.Name = "sA1"
        Me.sA1.Size = New System.Drawing.Size(96, 20)
        Me.sA1.TabIndex = 181
        '
        'sMx
        '
        Appearance15.BackColor = System.Drawing.Color.Honeydew
        Appearance15.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Middle"
        Me.sMx.Appearance = Appearance15
        Me.sMx.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sMx.Location = New System.Drawing.Point(464, 304)
        Me.sMx.Name = "sMx"
        Me.sMx.Size = New System.Drawing.Size(96, 20)
        Me.sMx.TabIndex = 180
        '
        'sM10
        '
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Middle"
        Me.sM10.Appearance = Appearance16
        Me.sM10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sM10.Location = New System.Drawing.Point(464, 272)
        Me.sM10.Name = "sM10"
        Me.sM10.Size = New System.Drawing.Size(96, 20)
        Me.sM10.TabIndex = 179
        '
        'sM9
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.sM9.Appearance = Appearance17
        Me.sM9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sM9.Location = New System.Drawing.Point(464, 248)
        Me.sM9.Name = "sM9"
        Me.sM9.Size = New System.Drawing.Size(96, 20)
        Me.sM9.TabIndex = 178
        '
        'sM8
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.sM8.Appearance = Appearance18
        Me.sM8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sM8.Location = New System.Drawing.Point(464, 224)
        Me.sM8.Name = "sM8"
        Me.sM8.Size = New System.Drawing.Size(96, 20)
        Me.sM8.TabIndex = 177
        '
        'sM7
        '
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.sM7.Appearance = Appearance19
        Me.sM7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sM7.Location = New System.Drawing.Point(464, 200)
        Me.sM7.Name = "sM7"
        Me.sM7.Size = New System.Drawing.Size(96, 20)
        Me.sM7.TabIndex = 176
        '
        'sM6
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.sM6.Appearance = Appearance20
        Me.sM6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sM6.Location = New System.Drawing.Point(464, 176)
        Me.sM6.Name = "sM6"
        Me.sM6.Size = New System.Drawing.Size(96, 20)
        Me.sM6.TabIndex = 175
        '
        'sM5
        '
        Appearance21.BackColor = System.Drawing.Color.White
        Appearance21.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.sM5.Appearance = Appearance21
        Me.sM5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sM5.Location = New System.Drawing.Point(464, 152)
        Me.sM5.Name = "sM5"
        Me.sM5.Size = New System.Drawing.Size(96, 20)
        Me.sM5.TabIndex = 174
        '
        'sM4
        '
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Middle"
        Me.sM4.Appearance = Appearance22
        Me.sM4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sM4.Location = New System.Drawing.Point(464, 128)
        Me.sM4.Name = "sM4"
        Me.sM4.Size = New System.Drawing.Size(96, 20)
        Me.sM4.TabIndex = 173
        '
        'sM3
        '
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Middle"
        Me.sM3.Appearance = Appearance23
        Me.sM3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sM3.Location = New System.Drawing.Point(464, 104)
        Me.sM3.Name = "sM3"
        Me.sM3.Size = New System.Drawing.Size(96, 20)
        Me.sM3.TabIndex = 172
        '
        'sM2
        '
        Appearance24.BackColor = System.Drawing.Color.White
        Appearance24.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance24.TextHAlignAsString = "Right"
        Appearance24.TextVAlignAsString = "Middle"
        Me.sM2.Appearance = Appearance24
        Me.sM2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sM2.Location = New System.Drawing.Point(464, 80)
        Me.sM2.Name = "sM2"
        Me.sM2.Size = New System.Drawing.Size(96, 20)
        Me.sM2.TabIndex = 171
        '
        'sM1
        '
        Appearance25.BackColor = System.Drawing.Color.White
        Appearance25.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance25.TextHAlignAsString = "Right"
        Appearance25.TextVAlignAsString = "Middle"
        Me.sM1.Appearance = Appearance25
        Me.sM1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sM1.Location = New System.Drawing.Point(464, 56)
        Me.sM1.Name = "sM1"
        Me.sM1.Size = New System.Drawing.Size(96, 20)
        Me.sM1.TabIndex = 170
        '
        'sIx
        '
        Appearance26.BackColor = System.Drawing.Color.Honeydew
        Appearance26.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance26.TextHAlignAsString = "Right"
        Appearance26.TextVAlignAsString = "Middle"
        Me.sIx.Appearance = Appearance26
        Me.sIx.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sIx.Location = New System.Drawing.Point(360, 304)
        Me.sIx.Name = "sIx"
        Me.sIx.Size = New System.Drawing.Size(96, 20)
        Me.sIx.TabIndex = 169
        '
        'sI10
        '
        Appearance27.BackColor = System.Drawing.Color.White
        Appearance27.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance27.TextHAlignAsString = "Right"
        Appearance27.TextVAlignAsString = "Middle"
        Me.sI10.Appearance = Appearance27
        Me.sI10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sI10.Location = New System.Drawing.Point(360, 272)
        Me.sI10.Name = "sI10"
        Me.sI10.Size = New System.Drawing.Size(96, 20)
        Me.sI10.TabIndex = 168
        '
        'sI9
        '
        Appearance28.BackColor = System.Drawing.Color.White
        Appearance28.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance28.TextHAlignAsString = "Right"
        Appearance28.TextVAlignAsString = "Middle"
        Me.sI9.Appearance = Appearance28
        Me.sI9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sI9.Location = New System.Drawing.Point(360, 248)
        Me.sI9.Name = "sI9"
        Me.sI9.Size = New System.Drawing.Size(96, 20)
        Me.sI9.TabIndex = 167
        '
        'sI8
        '
        Appearance29.BackColor = System.Drawing.Color.White
        Appearance29.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance29.TextHAlignAsString = "Right"
        Appearance29.TextVAlignAsString = "Middle"
        Me.sI8.Appearance = Appearance29
        Me.sI8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sI8.Location = New System.Drawing.Point(360, 224)
        Me.sI8.Name = "sI8"
        Me.sI8.Size = New System.Drawing.Size(96, 20)
        Me.sI8.TabIndex = 166
        '
        'sI7
        '
        Appearance30.BackColor = System.Drawing.Color.White
        Appearance30.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance30.TextHAlignAsString = "Right"
        Appearance30.TextVAlignAsString = "Middle"
        Me.sI7.Appearance = Appearance30
        Me.sI7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sI7.Location = New System.Drawing.Point(360, 200)
        Me.sI7.Name = "sI7"
        Me.sI7.Size = New System.Drawing.Size(96, 20)
        Me.sI7.TabIndex = 165
        '
        'sI6
        '
        Appearance31.BackColor = System.Drawing.Color.White
        Appearance31.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance31.TextHAlignAsString = "Right"
        Appearance31.TextVAlignAsString = "Middle"
        Me.sI6.Appearance = Appearance31
        Me.sI6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sI6.Location = New System.Drawing.Point(360, 176)
        Me.sI6.Name = "sI6"
        Me.sI6.Size = New System.Drawing.Size(96, 20)
        Me.sI6.TabIndex = 164
        '
        'sI5
        '
        Appearance32.BackColor = System.Drawing.Color.White
        Appearance32.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance32.TextHAlignAsString = "Right"
        Appearance32.TextVAlignAsString = "Middle"
        Me.sI5.Appearance = Appearance32
        Me.sI5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sI5.Location = New System.Drawing.Point(360, 152)
        Me.sI5.Name = "sI5"
        Me.sI5.Size = New System.Drawing.Size(96, 20)
        Me.sI5.TabIndex = 163
        '
        'sI4
        '
        Appearance33.BackColor = System.Drawing.Color.White
        Appearance33.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance33.TextHAlignAsString = "Right"
        Appearance33.TextVAlignAsString = "Middle"
        Me.sI4.Appearance = Appearance33
        Me.sI4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sI4.Location = New System.Drawing.Point(360, 128)
        Me.sI4.Name = "sI4"
        Me.sI4.Size = New System.Drawing.Size(96, 20)
        Me.sI4.TabIndex = 162
        '
        'sI3
        '
        Appearance34.BackColor = System.Drawing.Color.White
        Appearance34.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance34.TextHAlignAsString = "Right"
        Appearance34.TextVAlignAsString = "Middle"
        Me.sI3.Appearance = Appearance34
        Me.sI3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sI3.Location = New System.Drawing.Point(360, 104)
        Me.sI3.Name = "sI3"
        Me.sI3.Size = New System.Drawing.Size(96, 20)
        Me.sI3.TabIndex = 161
        '
        'sI2
        '
        Appearance35.BackColor = System.Drawing.Color.White
        Appearance35.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance35.TextHAlignAsString = "Right"
        Appearance35.TextVAlignAsString = "Middle"
        Me.sI2.Appearance = Appearance35
        Me.sI2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sI2.Location = New System.Drawing.Point(360, 80)
        Me.sI2.Name = "sI2"
        Me.sI2.Size = New System.Drawing.Size(96, 20)
        Me.sI2.TabIndex = 160
        '
        'sI1
        '
        Appearance36.BackColor = System.Drawing.Color.White
        Appearance36.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance36.TextHAlignAsString = "Right"
        Appearance36.TextVAlignAsString = "Middle"
        Me.sI1.Appearance = Appearance36
        Me.sI1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sI1.Location = New System.Drawing.Point(360, 56)
        Me.sI1.Name = "sI1"
        Me.sI1.Size = New System.Drawing.Size(96, 20)
        Me.sI1.TabIndex = 159
        '
        'sA10d
        '
        Appearance37.BackColor = System.Drawing.Color.White
        Appearance37.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance37.TextHAlignAsString = "Left"
        Appearance37.TextVAlignAsString = "Middle"
        Me.sA10d.Appearance = Appearance37
        Me.sA10d.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA10d.Location = New System.Drawing.Point(184, 272)
        Me.sA10d.Name = "sA10d"
        Me.sA10d.Size = New System.Drawing.Size(168, 20)
        Me.sA10d.TabIndex = 158
        '
        'sA9d
        '
        Appearance38.BackColor = System.Drawing.Color.White
        Appearance38.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance38.TextHAlignAsString = "Left"
        Appearance38.TextVAlignAsString = "Middle"
        Me.sA9d.Appearance = Appearance38
        Me.sA9d.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA9d.Location = New System.Drawing.Point(184, 248)
        Me.sA9d.Name = "sA9d"
        Me.sA9d.Size = New System.Drawing.Size(168, 20)
        Me.sA9d.TabIndex = 157
        '
        'sA8d
        '
        Appearance39.BackColor = System.Drawing.Color.White
        Appearance39.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance39.TextHAlignAsString = "Left"
        Appearance39.TextVAlignAsString = "Middle"
        Me.sA8d.Appearance = Appearance39
        Me.sA8d.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA8d.Location = New System.Drawing.Point(184, 224)
        Me.sA8d.Name = "sA8d"
        Me.sA8d.Size = New System.Drawing.Size(168, 20)
        Me.sA8d.TabIndex = 156
        '
        'sA7d
        '
        Appearance40.BackColor = System.Drawing.Color.White
        Appearance40.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance40.TextHAlignAsString = "Left"
        Appearance40.TextVAlignAsString = "Middle"
        Me.sA7d.Appearance = Appearance40
        Me.sA7d.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA7d.Location = New System.Drawing.Point(184, 200)
        Me.sA7d.Name = "sA7d"
        Me.sA7d.Size = New System.Drawing.Size(168, 20)
        Me.sA7d.TabIndex = 155
        '
        'sA6d
        '
        Appearance41.BackColor = System.Drawing.Color.White
        Appearance41.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance41.TextHAlignAsString = "Left"
        Appearance41.TextVAlignAsString = "Middle"
        Me.sA6d.Appearance = Appearance41
        Me.sA6d.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA6d.Location = New System.Drawing.Point(184, 176)
        Me.sA6d.Name = "sA6d"
        Me.sA6d.Size = New System.Drawing.Size(168, 20)
        Me.sA6d.TabIndex = 154
        '
        'sA5d
        '
        Appearance42.BackColor = System.Drawing.Color.White
        Appearance42.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance42.TextHAlignAsString = "Left"
        Appearance42.TextVAlignAsString = "Middle"
        Me.sA5d.Appearance = Appearance42
        Me.sA5d.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA5d.Location = New System.Drawing.Point(184, 152)
        Me.sA5d.Name = "sA5d"
        Me.sA5d.Size = New System.Drawing.Size(168, 20)
        Me.sA5d.TabIndex = 153
        '
        'sA4d
        '
        Appearance43.BackColor = System.Drawing.Color.White
        Appearance43.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance43.TextHAlignAsString = "Left"
        Appearance43.TextVAlignAsString = "Middle"
        Me.sA4d.Appearance = Appearance43
        Me.sA4d.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA4d.Location = New System.Drawing.Point(184, 128)
        Me.sA4d.Name = "sA4d"
        Me.sA4d.Size = New System.Drawing.Size(168, 20)
        Me.sA4d.TabIndex = 152
        '
        'sA3d
        '
        Appearance44.BackColor = System.Drawing.Color.White
        Appearance44.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance44.TextHAlignAsString = "Left"
        Appearance44.TextVAlignAsString = "Middle"
        Me.sA3d.Appearance = Appearance44
        Me.sA3d.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA3d.Location = New System.Drawing.Point(184, 104)
        Me.sA3d.Name = "sA3d"
        Me.sA3d.Size = New System.Drawing.Size(168, 20)
        Me.sA3d.TabIndex = 151
        '
        'sA2d
        '
        Appearance45.BackColor = System.Drawing.Color.White
        Appearance45.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance45.TextHAlignAsString = "Left"
        Appearance45.TextVAlignAsString = "Middle"
        Me.sA2d.Appearance = Appearance45
        Me.sA2d.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA2d.Location = New System.Drawing.Point(184, 80)
        Me.sA2d.Name = "sA2d"
        Me.sA2d.Size = New System.Drawing.Size(168, 20)
        Me.sA2d.TabIndex = 150
        '
        'sA1d
        '
        Appearance46.BackColor = System.Drawing.Color.White
        Appearance46.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance46.TextHAlignAsString = "Left"
        Appearance46.TextVAlignAsString = "Middle"
        Me.sA1d.Appearance = Appearance46
        Me.sA1d.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sA1d.Location = New System.Drawing.Point(184, 56)
        Me.sA1d.Name = "sA1d"
        Me.sA1d.Size = New System.Drawing.Size(168, 20)
        Me.sA1d.TabIndex = 149
        '
        'UltraLabel3
        '
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Appearance47.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance47
        Me.UltraLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraLabel3.Location = New System.Drawing.Point(568, 32)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(96, 20)
        Me.UltraLabel3.TabIndex = 148
        Me.UltraLabel3.Text = "Stock Actual"
        '
        'UltraLabel2
        '
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Appearance48.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance48
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraLabel2.Location = New System.Drawing.Point(464, 32)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(96, 20)
        Me.UltraLabel2.TabIndex = 147
        Me.UltraLabel2.Text = "Entradas/Saídas"
        '
        'UltraLabel1
        '
        Appearance49.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Appearance49.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance49
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraLabel1.Location = New System.Drawing.Point(360, 32)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(96, 20)
        Me.UltraLabel1.TabIndex = 146
        Me.UltraLabel1.Text = "Stock Inicial"
        '
        'lblDescr
        '
        Appearance50.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Appearance50.BorderColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblDescr.Appearance = Appearance50
        Me.lblDescr.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.lblDescr.Location = New System.Drawing.Point(184, 32)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(168, 20)
        Me.lblDescr.TabIndex = 145
        Me.lblDescr.Text = "Descrição"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(48, 272)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 21)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "Armazém 10"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(504, 328)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(56, 21)
        Me.Label62.TabIndex = 85
        Me.Label62.Text = "Total"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(200, 304)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(152, 21)
        Me.Label61.TabIndex = 82
        Me.Label61.Text = "Sem Código de Armazém"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(48, 248)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(120, 21)
        Me.Label60.TabIndex = 77
        Me.Label60.Text = "Armazém 9"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(48, 224)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(120, 21)
        Me.Label56.TabIndex = 69
        Me.Label56.Text = "Armazém 8"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(48, 200)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(120, 21)
        Me.Label57.TabIndex = 68
        Me.Label57.Text = "Armazém 7"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(48, 176)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(120, 21)
        Me.Label58.TabIndex = 67
        Me.Label58.Text = "Armazém 6"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(48, 152)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(120, 21)
        Me.Label59.TabIndex = 66
        Me.Label59.Text = "Armazém 5"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(48, 128)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(120, 21)
        Me.Label52.TabIndex = 37
        Me.Label52.Text = "Armazém 4"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(48, 104)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(120, 21)
        Me.Label53.TabIndex = 35
        Me.Label53.Text = "Armazém 3"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(48, 80)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(120, 21)
        Me.Label54.TabIndex = 33
        Me.Label54.Text = "Armazém 2"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(48, 56)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(120, 21)
        Me.Label55.TabIndex = 31
        Me.Label55.Text = "Armazém 1"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnReturn
        '
        Appearance51.Image = resources.GetObject("Appearance51.Image")
        Me.btnReturn.Appearance = Appearance51
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(48, 312)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(104, 44)
        Me.btnReturn.TabIndex = 138
        Me.btnReturn.Text = "Retorna"
        Me.btnReturn.UseMnemonic = False
        '
        'btnNext
        '
        Appearance52.Image = resources.GetObject("Appearance52.Image")
        Appearance52.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance52
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(104, 360)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 140
        '
        'btnPrev
        '
        Appearance53.Image = resources.GetObject("Appearance53.Image")
        Appearance53.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance53
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(48, 360)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 139
        '
        'NicePanel1
        '
        Me.NicePanel1.AllowDrop = True
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.group1)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Encomendas"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(232, 8)
        Me.NicePanel1.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Form
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(736, 432)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(142, Byte), CType(179, Byte), CType(231, Byte))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(1, Byte), CType(45, Byte), CType(150, Byte))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(217, Byte), CType(232, Byte), CType(252, Byte))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(9, Byte), CType(42, Byte), CType(127, Byte))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(172, Byte), CType(191, Byte), CType(227, Byte))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(102, Byte), CType(145, Byte), CType(215, Byte))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(243, Byte), CType(122, Byte), CType(1, Byte))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(215, Byte), CType(159, Byte))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(169, Byte), CType(198, Byte), CType(237, Byte))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(102, Byte), CType(145, Byte), CType(215, Byte))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(172, Byte), CType(191, Byte), CType(227, Byte))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(9, Byte), CType(42, Byte), CType(127, Byte))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(243, Byte), CType(122, Byte), CType(1, Byte))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(215, Byte), CType(159, Byte))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(215, Byte), CType(230, Byte), CType(251, Byte))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 257
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage2.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage2
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Label6)
        Me.NicePanel2.Controls.Add(Me.btnReturn)
        Me.NicePanel2.Controls.Add(Me.btnNext)
        Me.NicePanel2.Controls.Add(Me.btnPrev)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage3
        Me.NicePanel2.FooterText = "PCFPRO_Armazéns"
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = CType(17, PureComponents.NicePanel.ImageClipArt)
        HeaderImage4.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage4
        Me.NicePanel2.HeaderText = "Sumário"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = True
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(216, 432)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(142, Byte), CType(179, Byte), CType(231, Byte))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(1, Byte), CType(45, Byte), CType(150, Byte))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(217, Byte), CType(232, Byte), CType(252, Byte))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(9, Byte), CType(42, Byte), CType(127, Byte))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(172, Byte), CType(191, Byte), CType(227, Byte))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(102, Byte), CType(145, Byte), CType(215, Byte))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(243, Byte), CType(122, Byte), CType(1, Byte))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(215, Byte), CType(159, Byte))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(169, Byte), CType(198, Byte), CType(237, Byte))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(102, Byte), CType(145, Byte), CType(215, Byte))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(172, Byte), CType(191, Byte), CType(227, Byte))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(9, Byte), CType(42, Byte), CType(127, Byte))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(243, Byte), CType(122, Byte), CType(1, Byte))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(215, Byte), CType(159, Byte))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(215, Byte), CType(230, Byte), CType(251, Byte))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel2.Style = PanelStyle2
        Me.NicePanel2.TabIndex = 415
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 200)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Label6"
        '
        'PCFPRO_Armazens
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(975, 446)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFPRO_Armazens"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stocks por Armazém"
        Me.group1.ResumeLayout(False)
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
