Partial Class PCFMNU_Menu_de_Utilitarios
    Inherits System.Windows.Forms.Form

    'Windows Form Designer generated code

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMNU_Menu_de_Utilitarios))
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim Ajuda As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim Clientes As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim Forn As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim Prod As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Saída As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clientes")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Saída")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Forn")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UltraToolbarsDockArea6)
        Me.Panel1.Controls.Add(Me.UltraToolbarsDockArea7)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1924, 64)
        Me.Panel1.TabIndex = 204
        '
        'Panel1_Fill_Panel
        '
        Me.Panel1_Fill_Panel.Controls.Add(Me.UltraToolbarsDockArea9)
        Me.Panel1_Fill_Panel.Controls.Add(Me.UltraToolbarsDockArea10)
        Me.Panel1_Fill_Panel.Controls.Add(Me.UltraToolbarsDockArea11)
        Me.Panel1_Fill_Panel.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Bottom)
        Me.Panel1_Fill_Panel.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Left)
        Me.Panel1_Fill_Panel.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Right)
        Me.Panel1_Fill_Panel.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Top)
        Me.Panel1_Fill_Panel.Controls.Add(Me.UltraToolbarsDockArea8)
        Me.Panel1_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel1_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1_Fill_Panel.Location = New System.Drawing.Point(0, 0)
        Me.Panel1_Fill_Panel.Name = "Panel1_Fill_Panel"
        Me.Panel1_Fill_Panel.Size = New System.Drawing.Size(1924, 64)
        Me.Panel1_Fill_Panel.TabIndex = 0
        '
        'UltraToolbarsDockArea9
        '
        Me.UltraToolbarsDockArea9.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.UltraToolbarsDockArea9.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UltraToolbarsDockArea9.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me.UltraToolbarsDockArea9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraToolbarsDockArea9.Location = New System.Drawing.Point(0, 64)
        Me.UltraToolbarsDockArea9.Name = "UltraToolbarsDockArea9"
        Me.UltraToolbarsDockArea9.Size = New System.Drawing.Size(1924, 0)
        Me.UltraToolbarsDockArea9.ToolbarsManager = Me.Toolbar1
        '
        'Toolbar1
        '
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.Panel1
        Me.Toolbar1.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar1.LockToolbars = True
        Me.Toolbar1.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Unfold
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2003
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Ajuda, Clientes, Forn, Prod, Saída})
        UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        UltraToolbar1.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.Hidden
        UltraToolbar1.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.None
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndTextOnLeft
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        '
        'ButtonTool1
        '
        ButtonTool1.SharedPropsInternal.AllowMultipleInstances = False
        Appearance18.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        ButtonTool1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance18
        ButtonTool1.SharedPropsInternal.Caption = "Ajuda"
        ButtonTool1.SharedPropsInternal.ToolTipText = "Documentação online"
        '
        'ButtonTool2
        '
        Appearance19.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        ButtonTool2.SharedPropsInternal.AppearancesLarge.Appearance = Appearance19
        ButtonTool2.SharedPropsInternal.Caption = "Cli"
        ButtonTool2.SharedPropsInternal.ToolTipText = "Ficheiro de Clientes"
        '
        'ButtonTool3
        '
        Appearance20.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        ButtonTool3.SharedPropsInternal.AppearancesLarge.Appearance = Appearance20
        ButtonTool3.SharedPropsInternal.Caption = "Saída"
        ButtonTool3.SharedPropsInternal.ToolTipText = "Saída do programa"
        '
        'ButtonTool4
        '
        Appearance21.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        ButtonTool4.SharedPropsInternal.AppearancesLarge.Appearance = Appearance21
        ButtonTool4.SharedPropsInternal.Caption = "Forn"
        ButtonTool4.SharedPropsInternal.ToolTipText = "Ficheiro de Fornecedores"
        '
        'ButtonTool5
        '
        Appearance22.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        ButtonTool5.SharedPropsInternal.AppearancesLarge.Appearance = Appearance22
        ButtonTool5.SharedPropsInternal.Caption = "Prod"
        ButtonTool5.SharedPropsInternal.ToolTipText = "Ficheiro de Produtos"
        '
        'ButtonTool6
        '
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        ButtonTool6.SharedPropsInternal.AppearancesLarge.Appearance = Appearance23
        ButtonTool6.SharedPropsInternal.Caption = "Calc"
        ButtonTool6.SharedPropsInternal.ToolTipText = "Calculadora"
        '
        'ButtonTool7
        '
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        ButtonTool7.SharedPropsInternal.AppearancesLarge.Appearance = Appearance24
        ButtonTool7.SharedPropsInternal.Caption = "Calº"
        ButtonTool7.SharedPropsInternal.ToolTipText = "Calendário"
        '
        'ButtonTool8
        '
        Appearance25.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        ButtonTool8.SharedPropsInternal.AppearancesLarge.Appearance = Appearance25
        ButtonTool8.SharedPropsInternal.Caption = "Menu"
        ButtonTool8.SharedPropsInternal.ToolTipText = "Menu de opções"
        '
        'ButtonTool9
        '
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        ButtonTool9.SharedPropsInternal.AppearancesLarge.Appearance = Appearance26
        ButtonTool9.SharedPropsInternal.Caption = "Mail"
        ButtonTool9.SharedPropsInternal.ToolTipText = "Envio de Email"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
        '
        'UltraToolbarsDockArea10
        '
        Me.UltraToolbarsDockArea10.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.UltraToolbarsDockArea10.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UltraToolbarsDockArea10.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me.UltraToolbarsDockArea10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraToolbarsDockArea10.Location = New System.Drawing.Point(0, 63)
        Me.UltraToolbarsDockArea10.Name = "UltraToolbarsDockArea10"
        Me.UltraToolbarsDockArea10.Size = New System.Drawing.Size(0, 1)
        Me.UltraToolbarsDockArea10.ToolbarsManager = Me.Toolbar1
        '
        'UltraToolbarsDockArea11
        '
        Me.UltraToolbarsDockArea11.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.UltraToolbarsDockArea11.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UltraToolbarsDockArea11.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me.UltraToolbarsDockArea11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraToolbarsDockArea11.Location = New System.Drawing.Point(1924, 63)
        Me.UltraToolbarsDockArea11.Name = "UltraToolbarsDockArea11"
        Me.UltraToolbarsDockArea11.Size = New System.Drawing.Size(0, 1)
        Me.UltraToolbarsDockArea11.ToolbarsManager = Me.Toolbar1
        '
        '_Teste2_Toolbars_Dock_Area_Bottom
        '
        Me._Teste2_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Teste2_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.SystemColors.Control
        Me._Teste2_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Teste2_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Teste2_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 64)
        Me._Teste2_Toolbars_Dock_Area_Bottom.Name = "_Teste2_Toolbars_Dock_Area_Bottom"
        Me._Teste2_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1924, 0)
        '
        '_Teste2_Toolbars_Dock_Area_Left
        '
        Me._Teste2_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Teste2_Toolbars_Dock_Area_Left.BackColor = System.Drawing.SystemColors.Control
        Me._Teste2_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._Teste2_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Teste2_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 63)
        Me._Teste2_Toolbars_Dock_Area_Left.Name = "_Teste2_Toolbars_Dock_Area_Left"
        Me._Teste2_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 1)
        '
        '_Teste2_Toolbars_Dock_Area_Right
        '
        Me._Teste2_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Teste2_Toolbars_Dock_Area_Right.BackColor = System.Drawing.SystemColors.Control
        Me._Teste2_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Teste2_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Teste2_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1924, 63)
        Me._Teste2_Toolbars_Dock_Area_Right.Name = "_Teste2_Toolbars_Dock_Area_Right"
        Me._Teste2_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 1)
        '
        '_Panel1_Toolbars_Dock_Area_Top
        '
        Me._Panel1_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Top.BackColor = System.Drawing.SystemColors.Control
        Me._Panel1_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._Panel1_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 63)
        Me._Panel1_Toolbars_Dock_Area_Top.Name = "_Panel1_Toolbars_Dock_Area_Top"
        Me._Panel1_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1924, 0)
        '
        'UltraToolbarsDockArea8
        '
        Me.UltraToolbarsDockArea8.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.UltraToolbarsDockArea8.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UltraToolbarsDockArea8.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me.UltraToolbarsDockArea8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraToolbarsDockArea8.Location = New System.Drawing.Point(0, 0)
        Me.UltraToolbarsDockArea8.Name = "UltraToolbarsDockArea8"
        Me.UltraToolbarsDockArea8.Size = New System.Drawing.Size(1924, 63)
        Me.UltraToolbarsDockArea8.ToolbarsManager = Me.Toolbar1
        '
        'UltraToolbarsDockArea5
        '
        Me.UltraToolbarsDockArea5.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.UltraToolbarsDockArea5.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UltraToolbarsDockArea5.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me.UltraToolbarsDockArea5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraToolbarsDockArea5.Location = New System.Drawing.Point(0, 0)
        Me.UltraToolbarsDockArea5.Name = "UltraToolbarsDockArea5"
        Me.UltraToolbarsDockArea5.Size = New System.Drawing.Size(0, 64)
        Me.UltraToolbarsDockArea5.ToolbarsManager = Me.Toolbar1
        '
        'UltraToolbarsDockArea6
        '
        Me.UltraToolbarsDockArea6.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.UltraToolbarsDockArea6.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UltraToolbarsDockArea6.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me.UltraToolbarsDockArea6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraToolbarsDockArea6.Location = New System.Drawing.Point(1924, 0)
        Me.UltraToolbarsDockArea6.Name = "UltraToolbarsDockArea6"
        Me.UltraToolbarsDockArea6.Size = New System.Drawing.Size(0, 64)
        Me.UltraToolbarsDockArea6.ToolbarsManager = Me.Toolbar1
        '
        'UltraToolbarsDockArea7
        '
        Me.UltraToolbarsDockArea7.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.UltraToolbarsDockArea7.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UltraToolbarsDockArea7.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me.UltraToolbarsDockArea7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraToolbarsDockArea7.Location = New System.Drawing.Point(0, 64)
        Me.UltraToolbarsDockArea7.Name = "UltraToolbarsDockArea7"
        Me.UltraToolbarsDockArea7.Size = New System.Drawing.Size(1924, 0)
        Me.UltraToolbarsDockArea7.ToolbarsManager = Me.Toolbar1
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(1758, 728)
        '
        'UltraTab1
        '
        Me.UltraTab1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTab1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTab1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTab1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTab1.Controls.Add(Me.UltraTabPageControl6)
        Me.UltraTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTab1.Location = New System.Drawing.Point(162, 90)
        Me.UltraTab1.Name = "UltraTab1"
        Me.UltraTab1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTab1.Size = New System.Drawing.Size(1762, 767)
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance27.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UltraTab1.TabHeaderAreaAppearance = Appearance27
        Me.UltraTab1.TabIndex = 0
        Me.UltraTab1.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.Scrollable
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance28.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraTab1.Appearance = Appearance28
        UltraTab1.Key = "Util"
        UltraTab1.TabPage = Me.UltraTabPageControl6
        UltraTab1.Text = "Utilitários Diversos"
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraTab2.Appearance = Appearance29
        UltraTab2.Key = "Config"
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Configuração do Sistema"
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        UltraTab3.Appearance = Appearance30
        UltraTab3.Key = "Cont"
        UltraTab3.TabPage = Me.UltraTabPageControl2
        UltraTab3.Text = "Contadores"
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraTab4.Appearance = Appearance31
        UltraTab4.Key = "User"
        UltraTab4.TabPage = Me.UltraTabPageControl3
        UltraTab4.Text = "Utilizador"
        Me.UltraTab1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4})
        Me.UltraTab1.TabSize = New System.Drawing.Size(0, 36)
        Me.UltraTab1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2003
        '
        'PCFMNU_Menu_de_Utilitarios
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1924, 885)
        Me.Controls.Add(Me.UltraTab1)
        Me.Controls.Add(Me.eBar)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me.UltraToolbarsDockArea4)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me.UltraToolbarsDockArea3)
        Me.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.UltraToolbarsDockArea2)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Top)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFMNU_Menu_de_Utilitarios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LaserWin - Utilitarios"
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.NicePanel05.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.sComm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sComm2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sComm3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDCarg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTransp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCarg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sBobId, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.sForClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEcovalor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIvaCommon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInicio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.sNib, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.sFamLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProdLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCustoOrc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVendaOrc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sArm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel01.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.sInvFormat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFormFct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.sBobFam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.sStruNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTempNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCorteNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRoloNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrcObraNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTransformNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sReciboProvNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDocContabNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPagamentoNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDocInternoNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLetraNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAutoMedNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObraNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProcessoNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOFNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrdNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNCNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNDNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRecNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProformaNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTrpNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrcNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEncNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVDNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGRNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInvNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel02.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.sReg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCompany2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sReg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scapMoe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCapital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCountry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContrib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSigla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCompany1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTelex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel03.ResumeLayout(False)
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenuOPE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1_Fill_Panel.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTab1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
