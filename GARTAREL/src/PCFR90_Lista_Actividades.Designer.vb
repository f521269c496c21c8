<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFR90_Lista_Actividades
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents miAdd As System.Windows.Forms.MenuItem
    Friend WithEvents miView As System.Windows.Forms.MenuItem
    Friend WithEvents miModify As System.Windows.Forms.MenuItem
    Friend WithEvents miDelete As System.Windows.Forms.MenuItem
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents miPrintList As System.Windows.Forms.MenuItem
    Friend WithEvents miPrintFicha As System.Windows.Forms.MenuItem
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Grid4 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents miFind As System.Windows.Forms.MenuItem
    Friend WithEvents miMemoriza As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents miRecalc As System.Windows.Forms.MenuItem
    Friend WithEvents miRecalcOne As System.Windows.Forms.MenuItem
    Friend WithEvents miRecalcAll As System.Windows.Forms.MenuItem
    Friend WithEvents miActRapida As System.Windows.Forms.MenuItem
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents C1Sizer2 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents sFind As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFR90_Lista_Actividades))
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Me.miAdd = New System.Windows.Forms.MenuItem
        Me.miView = New System.Windows.Forms.MenuItem
        Me.miModify = New System.Windows.Forms.MenuItem
        Me.miDelete = New System.Windows.Forms.MenuItem
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.miPrintList = New System.Windows.Forms.MenuItem
        Me.miPrintFicha = New System.Windows.Forms.MenuItem
        Me.miRecalc = New System.Windows.Forms.MenuItem
        Me.miRecalcOne = New System.Windows.Forms.MenuItem
        Me.miRecalcAll = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.miFind = New System.Windows.Forms.MenuItem
        Me.miMemoriza = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.miActRapida = New System.Windows.Forms.MenuItem
        Me.Grid4 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer
        Me.C1Sizer2 = New C1.Win.C1Sizer.C1Sizer
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.sFind = New AxPOWEREDITLib.AxPowerEdit
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.Grid4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer2.SuspendLayout()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFind, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'miAdd
        '
        Me.miAdd.Index = 0
        Me.miAdd.Text = "Adiciona"
        '
        'miView
        '
        Me.miView.Index = 2
        Me.miView.Text = "Visualiza"
        '
        'miModify
        '
        Me.miModify.Index = 1
        Me.miModify.Text = "Modifica"
        '
        'miDelete
        '
        Me.miDelete.Index = 3
        Me.miDelete.Text = "Elimina"
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miAdd, Me.miModify, Me.miView, Me.miDelete, Me.MenuItem1, Me.MenuItem5, Me.miRecalc, Me.MenuItem4, Me.miFind, Me.miMemoriza, Me.MenuItem3, Me.miActRapida})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 4
        Me.MenuItem1.Text = "-"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 5
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miPrintList, Me.miPrintFicha})
        Me.MenuItem5.Text = "Imprime"
        '
        'miPrintList
        '
        Me.miPrintList.Index = 0
        Me.miPrintList.Text = "Lista de Actividades"
        '
        'miPrintFicha
        '
        Me.miPrintFicha.Index = 1
        Me.miPrintFicha.Text = "Ficha de Actividade"
        '
        'miRecalc
        '
        Me.miRecalc.Index = 6
        Me.miRecalc.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miRecalcOne, Me.miRecalcAll})
        Me.miRecalc.Text = "Recalcula"
        '
        'miRecalcOne
        '
        Me.miRecalcOne.Index = 0
        Me.miRecalcOne.Text = "Uma Actividade"
        '
        'miRecalcAll
        '
        Me.miRecalcAll.Index = 1
        Me.miRecalcAll.Text = "Todas as Actividades"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 7
        Me.MenuItem4.Text = "-"
        '
        'miFind
        '
        Me.miFind.Index = 8
        Me.miFind.Text = "Pesquisa"
        '
        'miMemoriza
        '
        Me.miMemoriza.Index = 9
        Me.miMemoriza.Text = "Memoriza"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 10
        Me.MenuItem3.Text = "-"
        '
        'miActRapida
        '
        Me.miActRapida.Index = 11
        Me.miActRapida.Text = "Actividade Rápida"
        '
        'Grid4
        '
        Me.Grid4.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.Grid4.AllowEditing = False
        Me.Grid4.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.Grid4.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid4.ColumnInfo = resources.GetString("Grid4.ColumnInfo")
        Me.Grid4.ContextMenu = Me.ContextMenu1
        Me.Grid4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid4.ExtendLastCol = True
        Me.Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Raised
        Me.Grid4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Grid4.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid4.Location = New System.Drawing.Point(0, 0)
        Me.Grid4.Name = "Grid4"
        Me.Grid4.Rows.Count = 32
        Me.Grid4.Rows.DefaultSize = 18
        Me.Grid4.Rows.MaxSize = 20
        Me.Grid4.Rows.MinSize = 20
        Me.Grid4.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid4.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid4.Size = New System.Drawing.Size(1171, 638)
        Me.Grid4.StyleInfo = resources.GetString("Grid4.StyleInfo")
        Me.Grid4.TabIndex = 0
        Me.Grid4.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Blue
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.C1Sizer2)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "98.7460815047022:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.327731092437:False:Fals" & _
            "e;"
        Me.C1Sizer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1190, 638)
        Me.C1Sizer1.TabIndex = 299
        Me.C1Sizer1.TabStop = False
        '
        'C1Sizer2
        '
        Me.C1Sizer2.AutoSizeMode = C1.Win.C1Sizer.AutoSizeEnum.None
        Me.C1Sizer2.Controls.Add(Me.Grid4)
        Me.C1Sizer2.Controls.Add(Me.VScroll1)
        Me.C1Sizer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer2.GridDefinition = "98.7460815047022:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.327731092437:False:Fals" & _
            "e;"
        Me.C1Sizer2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer2.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer2.Name = "C1Sizer2"
        Me.C1Sizer2.Size = New System.Drawing.Size(1190, 638)
        Me.C1Sizer2.TabIndex = 299
        Me.C1Sizer2.TabStop = False
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.Location = New System.Drawing.Point(1171, 0)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(19, 638)
        Me.VScroll1.TabIndex = 303
        '
        'sFind
        '
        Me.sFind.Location = New System.Drawing.Point(81, 63)
        Me.sFind.Name = "sFind"
        Me.sFind.OcxState = CType(resources.GetObject("sFind.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFind.Size = New System.Drawing.Size(120, 22)
        Me.sFind.TabIndex = 1
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 638)
        Me.StatusBar1.Name = "StatusBar1"
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Date
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Time
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.KeyStateImage
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.KeyStateImage
        UltraStatusPanel4.KeyStateInfo.Key = Infragistics.Win.UltraWinStatusBar.KeyState.CapsLock
        UltraStatusPanel4.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel4.Width = 40
        UltraStatusPanel5.Key = "SysName"
        UltraStatusPanel5.Text = "LaserWin"
        UltraStatusPanel6.Key = "Version"
        UltraStatusPanel6.Text = "Ver 1.0 (25/12/2003)"
        UltraStatusPanel6.Width = 120
        UltraStatusPanel7.Key = "Licence"
        UltraStatusPanel7.Text = "Licenciado a:"
        UltraStatusPanel7.Width = 370
        UltraStatusPanel8.Key = "Copyright"
        UltraStatusPanel8.Text = "Copyright Beldavel, Lda. 2012"
        UltraStatusPanel8.Width = 180
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, UltraStatusPanel3, UltraStatusPanel4, UltraStatusPanel5, UltraStatusPanel6, UltraStatusPanel7, UltraStatusPanel8})
        Me.StatusBar1.Size = New System.Drawing.Size(1190, 22)
        Me.StatusBar1.TabIndex = 300
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        'PCFR90_Lista_Actividades
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1190, 660)
        Me.Controls.Add(Me.C1Sizer1)
        Me.Controls.Add(Me.StatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1200, 788)
        Me.Name = "PCFR90_Lista_Actividades"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lista de Actividades / Produtos Compostos"
        CType(Me.Grid4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer2.ResumeLayout(False)
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFind, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
