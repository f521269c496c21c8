<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFS40_Reconciliação
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCode As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNumber As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCalendar As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sCalculator As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown
    Friend WithEvents Grid2 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents miPrint As System.Windows.Forms.MenuItem
    Friend WithEvents miSave As System.Windows.Forms.MenuItem
    Friend WithEvents miCancel As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents miAdd As System.Windows.Forms.MenuItem
    Friend WithEvents miDelete As System.Windows.Forms.MenuItem
    Friend WithEvents Gauge2 As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sPayee As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sCheque1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sValor As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTipo As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents lTip As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sDescr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TaskPanelItem6 As PureComponents.EntrySet.Controls.TaskPanelItemSeparator
    Friend WithEvents TaskPanelItem7 As PureComponents.EntrySet.Controls.TaskPanelItemSeparator
    Friend WithEvents TaskPanelItem8 As PureComponents.EntrySet.Controls.TaskPanelItemSeparator
    Friend WithEvents TaskPanel1 As PureComponents.EntrySet.Controls.TaskPanel
    Friend WithEvents TaskPanelItem2 As PureComponents.EntrySet.Controls.TaskPanelItem
    Friend WithEvents TaskPanelItem3 As PureComponents.EntrySet.Controls.TaskPanelItem
    Friend WithEvents TaskPanelItem1 As PureComponents.EntrySet.Controls.TaskPanelItem
    Friend WithEvents TaskPanelItem4 As PureComponents.EntrySet.Controls.TaskPanelItem
    Friend WithEvents TaskPanelItem5 As PureComponents.EntrySet.Controls.TaskPanelItem
    Friend WithEvents sDate1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFS40_Reconciliação))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim CalendarCombo_DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim UltraCalculatorButton1 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(15)
        Dim LinearGauge1 As Dundas.Gauges.WinControl.LinearGauge = New Dundas.Gauges.WinControl.LinearGauge
        Dim LinearPointer1 As Dundas.Gauges.WinControl.LinearPointer = New Dundas.Gauges.WinControl.LinearPointer
        Dim LinearScale1 As Dundas.Gauges.WinControl.LinearScale = New Dundas.Gauges.WinControl.LinearScale
        Dim InputValue1 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue
        Dim TaskPanelStyle1 As PureComponents.EntrySet.Controls.TaskPanelStyle = New PureComponents.EntrySet.Controls.TaskPanelStyle
        Dim TaskPanelHeaderStyle1 As PureComponents.EntrySet.Controls.TaskPanelHeaderStyle = New PureComponents.EntrySet.Controls.TaskPanelHeaderStyle
        Dim TaskPanelPanelStyle1 As PureComponents.EntrySet.Controls.TaskPanelPanelStyle = New PureComponents.EntrySet.Controls.TaskPanelPanelStyle
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.btnCalc = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.sPayee = New AxPOWEREDITLib.AxPowerEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.sCheque1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sValor = New AxPOWEREDITLib.AxPowerEdit
        Me.sTipo = New AxPOWERCOMBOLib.AxPowerCombo
        Me.lTip = New System.Windows.Forms.Label
        Me.sDate1 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.sDescr = New AxPOWEREDITLib.AxPowerEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit
        Me.lDate = New System.Windows.Forms.Label
        Me.sNumber = New AxPOWEREDITLib.AxPowerEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.sName = New AxPOWEREDITLib.AxPowerEdit
        Me.sCode = New AxPOWEREDITLib.AxPowerEdit
        Me.lCli = New System.Windows.Forms.Label
        Me.Grid2 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.miSave = New System.Windows.Forms.MenuItem
        Me.miCancel = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.miPrint = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.miAdd = New System.Windows.Forms.MenuItem
        Me.miDelete = New System.Windows.Forms.MenuItem
        Me.sCalendar = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.sCalculator = New Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculatorDropDown
        Me.Gauge2 = New Dundas.Gauges.WinControl.GaugeContainer
        Me.TaskPanelItem6 = New PureComponents.EntrySet.Controls.TaskPanelItemSeparator
        Me.TaskPanelItem7 = New PureComponents.EntrySet.Controls.TaskPanelItemSeparator
        Me.TaskPanelItem8 = New PureComponents.EntrySet.Controls.TaskPanelItemSeparator
        Me.TaskPanel1 = New PureComponents.EntrySet.Controls.TaskPanel
        Me.TaskPanelItem2 = New PureComponents.EntrySet.Controls.TaskPanelItem
        Me.TaskPanelItem3 = New PureComponents.EntrySet.Controls.TaskPanelItem
        Me.TaskPanelItem1 = New PureComponents.EntrySet.Controls.TaskPanelItem
        Me.TaskPanelItem4 = New PureComponents.EntrySet.Controls.TaskPanelItem
        Me.TaskPanelItem5 = New PureComponents.EntrySet.Controls.TaskPanelItem
        Me.Label7 = New System.Windows.Forms.Label
        Me.NicePanel4.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sPayee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCheque1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sValor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCalendar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCalculator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaskPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel4.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Actual
        ContainerImage1.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage1
        Me.NicePanel4.ContextMenuButton = False
        Me.NicePanel4.Controls.Add(Me.NicePanel1)
        Me.NicePanel4.Controls.Add(Me.sDate)
        Me.NicePanel4.Controls.Add(Me.lDate)
        Me.NicePanel4.Controls.Add(Me.sNumber)
        Me.NicePanel4.Controls.Add(Me.Label1)
        Me.NicePanel4.Controls.Add(Me.sName)
        Me.NicePanel4.Controls.Add(Me.sCode)
        Me.NicePanel4.Controls.Add(Me.lCli)
        Me.NicePanel4.Controls.Add(Me.Grid2)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage3
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Devices_36
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel4.HeaderImage = HeaderImage4
        Me.NicePanel4.HeaderText = "Reconciliação Bancária"
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(152, 8)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(808, 696)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Flat
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Gradient_Vertical
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.RightTriangle
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle2.FooterStyle = PanelHeaderStyle4
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.Gradient_Vertical
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Maximum
        PanelHeaderStyle5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        PanelStyle2.HeaderStyle = PanelHeaderStyle5
        Me.NicePanel4.Style = PanelStyle2
        Me.NicePanel4.TabIndex = 2
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Actual
        ContainerImage2.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage2
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.btnCalc)
        Me.NicePanel1.Controls.Add(Me.btnSave)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.sPayee)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.sCheque1)
        Me.NicePanel1.Controls.Add(Me.sValor)
        Me.NicePanel1.Controls.Add(Me.sTipo)
        Me.NicePanel1.Controls.Add(Me.lTip)
        Me.NicePanel1.Controls.Add(Me.sDate1)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.sDescr)
        Me.NicePanel1.Controls.Add(Me.Label6)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage5
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage6.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage6
        Me.NicePanel1.HeaderText = "Nova Entrada"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(80, 464)
        Me.NicePanel1.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.HeaderText
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(664, 144)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Flat
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Gradient_Vertical
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.RightTriangle
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle3.FooterStyle = PanelHeaderStyle6
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle7.Size = PureComponents.NicePanel.PanelHeaderSize.Maximum
        PanelHeaderStyle7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        PanelStyle3.HeaderStyle = PanelHeaderStyle7
        Me.NicePanel1.Style = PanelStyle3
        Me.NicePanel1.TabIndex = 175
        '
        'btnCalc
        '
        Appearance1.Image = resources.GetObject("Appearance1.Image")
        Me.btnCalc.Appearance = Appearance1
        Me.btnCalc.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnCalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalc.Location = New System.Drawing.Point(608, 48)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(40, 40)
        Me.btnCalc.TabIndex = 4
        Me.btnCalc.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnSave
        '
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Me.btnSave.Appearance = Appearance2
        Me.btnSave.ButtonStyle = Infragistics.Win.UIElementButtonStyle.PopupSoftBorderless
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(568, 96)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(40, 40)
        Me.btnSave.TabIndex = 7
        Me.btnSave.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnReturn
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnReturn.Appearance = Appearance3
        Me.btnReturn.ButtonStyle = Infragistics.Win.UIElementButtonStyle.PopupSoftBorderless
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(608, 96)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(40, 40)
        Me.btnReturn.TabIndex = 8
        Me.btnReturn.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(384, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 21)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Cliente/Forn"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPayee
        '
        Me.sPayee.Location = New System.Drawing.Point(456, 80)
        Me.sPayee.Name = "sPayee"
        Me.sPayee.OcxState = CType(resources.GetObject("sPayee.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPayee.Size = New System.Drawing.Size(88, 22)
        Me.sPayee.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(384, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 21)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Cheque"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCheque1
        '
        Me.sCheque1.Location = New System.Drawing.Point(456, 56)
        Me.sCheque1.Name = "sCheque1"
        Me.sCheque1.OcxState = CType(resources.GetObject("sCheque1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCheque1.Size = New System.Drawing.Size(152, 22)
        Me.sCheque1.TabIndex = 3
        '
        'sValor
        '
        Me.sValor.Location = New System.Drawing.Point(456, 104)
        Me.sValor.Name = "sValor"
        Me.sValor.OcxState = CType(resources.GetObject("sValor.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sValor.Size = New System.Drawing.Size(88, 22)
        Me.sValor.TabIndex = 6
        '
        'sTipo
        '
        Me.sTipo.CausesValidation = False
        Me.sTipo.DataSource = Nothing
        Me.sTipo.Location = New System.Drawing.Point(176, 80)
        Me.sTipo.Name = "sTipo"
        Me.sTipo.OcxState = CType(resources.GetObject("sTipo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipo.Size = New System.Drawing.Size(88, 21)
        Me.sTipo.TabIndex = 1
        '
        'lTip
        '
        Me.lTip.BackColor = System.Drawing.Color.Transparent
        Me.lTip.Location = New System.Drawing.Point(128, 80)
        Me.lTip.Name = "lTip"
        Me.lTip.Size = New System.Drawing.Size(48, 21)
        Me.lTip.TabIndex = 40
        Me.lTip.Text = "Tipo"
        Me.lTip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDate1
        '
        Me.sDate1.Location = New System.Drawing.Point(176, 56)
        Me.sDate1.Name = "sDate1"
        Me.sDate1.OcxState = CType(resources.GetObject("sDate1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate1.Size = New System.Drawing.Size(88, 22)
        Me.sDate1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(128, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 24)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Data"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(16, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 21)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Descrição"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDescr
        '
        Me.sDescr.Location = New System.Drawing.Point(80, 104)
        Me.sDescr.Name = "sDescr"
        Me.sDescr.OcxState = CType(resources.GetObject("sDescr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr.Size = New System.Drawing.Size(288, 22)
        Me.sDescr.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(384, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 21)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Valor"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(704, 56)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(88, 22)
        Me.sDate.TabIndex = 25
        '
        'lDate
        '
        Me.lDate.BackColor = System.Drawing.Color.Transparent
        Me.lDate.Location = New System.Drawing.Point(664, 56)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(40, 22)
        Me.lDate.TabIndex = 26
        Me.lDate.Text = "Data"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNumber
        '
        Me.sNumber.Location = New System.Drawing.Point(560, 56)
        Me.sNumber.Name = "sNumber"
        Me.sNumber.OcxState = CType(resources.GetObject("sNumber.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNumber.Size = New System.Drawing.Size(80, 22)
        Me.sNumber.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(504, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 22)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Número"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(152, 56)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(328, 22)
        Me.sName.TabIndex = 1
        '
        'sCode
        '
        Me.sCode.Location = New System.Drawing.Point(72, 56)
        Me.sCode.Name = "sCode"
        Me.sCode.OcxState = CType(resources.GetObject("sCode.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCode.Size = New System.Drawing.Size(72, 22)
        Me.sCode.TabIndex = 0
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(16, 56)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(56, 22)
        Me.lCli.TabIndex = 22
        Me.lCli.Text = "Banco"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid2
        '
        Me.Grid2.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.Grid2.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.Grid2.BackColor = System.Drawing.Color.White
        Me.Grid2.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid2.ColumnInfo = resources.GetString("Grid2.ColumnInfo")
        Me.Grid2.ContextMenu = Me.ContextMenu1
        Me.Grid2.ExtendLastCol = True
        Me.Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Raised
        Me.Grid2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Grid2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Grid2.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid2.Location = New System.Drawing.Point(8, 96)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Rows.Count = 30
        Me.Grid2.Rows.DefaultSize = 18
        Me.Grid2.Rows.MaxSize = 20
        Me.Grid2.Rows.MinSize = 20
        Me.Grid2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Grid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid2.Size = New System.Drawing.Size(792, 592)
        Me.Grid2.StyleInfo = resources.GetString("Grid2.StyleInfo")
        Me.Grid2.TabIndex = 144
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miSave, Me.miCancel, Me.MenuItem4, Me.miPrint, Me.MenuItem2, Me.miAdd, Me.miDelete})
        '
        'miSave
        '
        Me.miSave.Index = 0
        Me.miSave.Text = "Salva"
        '
        'miCancel
        '
        Me.miCancel.Index = 1
        Me.miCancel.Text = "Desiste"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 2
        Me.MenuItem4.Text = "-"
        '
        'miPrint
        '
        Me.miPrint.Index = 3
        Me.miPrint.Text = "Imprime"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 4
        Me.MenuItem2.Text = "-"
        '
        'miAdd
        '
        Me.miAdd.Index = 5
        Me.miAdd.Text = "Adiciona"
        '
        'miDelete
        '
        Me.miDelete.Index = 6
        Me.miDelete.Text = "Elimina"
        '
        'sCalendar
        '
        Me.sCalendar.DateButtons.Add(CalendarCombo_DateButton1)
        Me.sCalendar.Location = New System.Drawing.Point(24, 656)
        Me.sCalendar.Name = "sCalendar"
        Me.sCalendar.NonAutoSizeHeight = 24
        Me.sCalendar.Size = New System.Drawing.Size(96, 21)
        Me.sCalendar.TabIndex = 304
        Me.sCalendar.Value = New Date(2006, 5, 2, 0, 0, 0, 0)
        '
        'sCalculator
        '
        UltraCalculatorButton1.Key = "."
        UltraCalculatorButton1.KeyCodeAlternateValue = System.Windows.Forms.Keys.OemPeriod
        UltraCalculatorButton1.KeyCodeValue = System.Windows.Forms.Keys.Decimal
        UltraCalculatorButton1.Text = ","
        Me.sCalculator.Buttons.AddRange(New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton() {UltraCalculatorButton1})
        Me.sCalculator.Location = New System.Drawing.Point(24, 624)
        Me.sCalculator.Name = "sCalculator"
        Me.sCalculator.Size = New System.Drawing.Size(96, 21)
        Me.sCalculator.TabIndex = 305
        Me.sCalculator.Text = "UltraCalculatorDropDown1"
        '
        'Gauge2
        '
        Me.Gauge2.BackColor = System.Drawing.Color.Transparent
        Me.Gauge2.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Custom
        Me.Gauge2.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.None
        Me.Gauge2.InternalBackgroundPaint = False
        LinearGauge1.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Custom
        LinearGauge1.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.WithoutPanels
        LinearGauge1.Location.X = 0!
        LinearGauge1.Location.Y = 0!
        LinearGauge1.Name = "Default"
        LinearGauge1.Orientation = Dundas.Gauges.WinControl.GaugeOrientation.Vertical
        LinearPointer1.Name = "Default"
        LinearPointer1.Placement = Dundas.Gauges.WinControl.Placement.Outside
        LinearPointer1.ThermometerBackColor = System.Drawing.Color.Empty
        LinearPointer1.ThermometerBackGradientEndColor = System.Drawing.Color.Empty
        LinearPointer1.Type = Dundas.Gauges.WinControl.LinearPointerType.Thermometer
        LinearGauge1.Pointers.Add(LinearPointer1)
        LinearScale1.Name = "Default"
        LinearScale1.TickMarksOnTop = True
        LinearScale1.Width = 0!
        LinearGauge1.Scales.Add(LinearScale1)
        LinearGauge1.Size.Height = 100.0!
        LinearGauge1.Size.Width = 100.0!
        Me.Gauge2.LinearGauges.Add(LinearGauge1)
        Me.Gauge2.Location = New System.Drawing.Point(40, 384)
        Me.Gauge2.Name = "Gauge2"
        Me.Gauge2.Size = New System.Drawing.Size(64, 232)
        Me.Gauge2.TabIndex = 306
        InputValue1.Name = "Default"
        Me.Gauge2.Values.Add(InputValue1)
        '
        'TaskPanel1
        '
        Me.TaskPanel1.Collapsable = False
        Me.TaskPanel1.HeaderImage = CType(resources.GetObject("TaskPanel1.HeaderImage"), System.Drawing.Image)
        Me.TaskPanel1.Items.AddRange(New PureComponents.EntrySet.Controls.TaskPanelItem() {Me.TaskPanelItem2, Me.TaskPanelItem3, Me.TaskPanelItem6, Me.TaskPanelItem1, Me.TaskPanelItem7, Me.TaskPanelItem4, Me.TaskPanelItem5, Me.TaskPanelItem8})
        Me.TaskPanel1.Location = New System.Drawing.Point(8, 0)
        Me.TaskPanel1.Name = "TaskPanel1"
        Me.TaskPanel1.Size = New System.Drawing.Size(136, 368)
        TaskPanelHeaderStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        TaskPanelHeaderStyle1.TextIndent = 36
        TaskPanelStyle1.HeaderStyle = TaskPanelHeaderStyle1
        TaskPanelPanelStyle1.DescriptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        TaskPanelPanelStyle1.DescriptonColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer))
        TaskPanelPanelStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        TaskPanelPanelStyle1.TextIndent = 36
        TaskPanelStyle1.PanelStyle = TaskPanelPanelStyle1
        Me.TaskPanel1.Style = TaskPanelStyle1
        Me.TaskPanel1.TabIndex = 7
        Me.TaskPanel1.Text = "Opções"
        '
        'TaskPanelItem2
        '
        Me.TaskPanelItem2.Description = "Aplica esta reconciliação ao ficheiro de lançamentos "
        Me.TaskPanelItem2.Image = CType(resources.GetObject("TaskPanelItem2.Image"), System.Drawing.Image)
        Me.TaskPanelItem2.Text = "Salva"
        '
        'TaskPanelItem3
        '
        Me.TaskPanelItem3.Description = "Sai desta reconciliação sem alterar o ficheiro de lançamentos"
        Me.TaskPanelItem3.Image = CType(resources.GetObject("TaskPanelItem3.Image"), System.Drawing.Image)
        Me.TaskPanelItem3.Text = "Desiste"
        '
        'TaskPanelItem1
        '
        Me.TaskPanelItem1.Description = "Imprime esta reconciliação"
        Me.TaskPanelItem1.Image = CType(resources.GetObject("TaskPanelItem1.Image"), System.Drawing.Image)
        Me.TaskPanelItem1.Text = "Imprime"
        '
        'TaskPanelItem4
        '
        Me.TaskPanelItem4.Description = "Adiciona um item que não fazia parte do ficheiro de lançamentos"
        Me.TaskPanelItem4.Image = CType(resources.GetObject("TaskPanelItem4.Image"), System.Drawing.Image)
        Me.TaskPanelItem4.Text = "Adiciona"
        '
        'TaskPanelItem5
        '
        Me.TaskPanelItem5.Description = "Elimina um item adicionado nesta reconciliação"
        Me.TaskPanelItem5.Image = CType(resources.GetObject("TaskPanelItem5.Image"), System.Drawing.Image)
        Me.TaskPanelItem5.Text = "Elimina"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(48, 688)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 16)
        Me.Label7.TabIndex = 307
        Me.Label7.Text = "PCFS40"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PCFS40_Reconciliação
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(967, 711)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Gauge2)
        Me.Controls.Add(Me.sCalculator)
        Me.Controls.Add(Me.sCalendar)
        Me.Controls.Add(Me.TaskPanel1)
        Me.Controls.Add(Me.NicePanel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFS40_Reconciliação"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reconciliação"
        Me.NicePanel4.ResumeLayout(False)
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sPayee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCheque1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sValor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCalculator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gauge2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaskPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
