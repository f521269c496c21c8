Partial Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFN01_Main_Ver4))
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim MarkStyle1 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle2 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip1 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel1 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle1 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle1 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle3 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle4 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip2 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel2 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle2 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle2 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim Mark1 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle5 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark2 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle6 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip3 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel3 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim ComboBoxStyle1 As PureComponents.EntrySet.Controls.ComboBoxStyle = New PureComponents.EntrySet.Controls.ComboBoxStyle
        Dim ComboBoxStyleList1 As PureComponents.EntrySet.Controls.ComboBoxStyleList = New PureComponents.EntrySet.Controls.ComboBoxStyleList
        Dim ComboBoxStyleListItem1 As PureComponents.EntrySet.Controls.ComboBoxStyleListItem = New PureComponents.EntrySet.Controls.ComboBoxStyleListItem
        Dim ControlProgressStyle3 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Mark3 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle7 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark4 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle8 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip4 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel4 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim ComboBoxStyle2 As PureComponents.EntrySet.Controls.ComboBoxStyle = New PureComponents.EntrySet.Controls.ComboBoxStyle
        Dim ComboBoxStyleList2 As PureComponents.EntrySet.Controls.ComboBoxStyleList = New PureComponents.EntrySet.Controls.ComboBoxStyleList
        Dim ComboBoxStyleListItem2 As PureComponents.EntrySet.Controls.ComboBoxStyleListItem = New PureComponents.EntrySet.Controls.ComboBoxStyleListItem
        Dim ControlProgressStyle4 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle9 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle10 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip5 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel5 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle3 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle5 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle11 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle12 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip6 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel6 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle4 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle6 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle13 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle14 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip7 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel7 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle5 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle7 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle15 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle16 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip8 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel8 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle6 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle8 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle17 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle18 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip9 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel9 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle7 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle9 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim Mark5 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle19 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark6 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle20 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip10 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel10 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim ComboBoxStyle3 As PureComponents.EntrySet.Controls.ComboBoxStyle = New PureComponents.EntrySet.Controls.ComboBoxStyle
        Dim ComboBoxStyleList3 As PureComponents.EntrySet.Controls.ComboBoxStyleList = New PureComponents.EntrySet.Controls.ComboBoxStyleList
        Dim ComboBoxStyleListItem3 As PureComponents.EntrySet.Controls.ComboBoxStyleListItem = New PureComponents.EntrySet.Controls.ComboBoxStyleListItem
        Dim ControlProgressStyle10 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim Mark7 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle21 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark8 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle22 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip11 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel11 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim DatePickerStyle1 As PureComponents.EntrySet.Controls.DatePickerStyle = New PureComponents.EntrySet.Controls.DatePickerStyle
        Dim DatePickerCalendarStyle1 As PureComponents.EntrySet.Controls.DatePickerCalendarStyle = New PureComponents.EntrySet.Controls.DatePickerCalendarStyle
        Dim ControlProgressStyle11 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim Mark9 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle23 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark10 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle24 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip12 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel12 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim DatePickerStyle2 As PureComponents.EntrySet.Controls.DatePickerStyle = New PureComponents.EntrySet.Controls.DatePickerStyle
        Dim DatePickerCalendarStyle2 As PureComponents.EntrySet.Controls.DatePickerCalendarStyle = New PureComponents.EntrySet.Controls.DatePickerCalendarStyle
        Dim ControlProgressStyle12 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle25 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle26 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip13 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel13 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle8 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle13 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle27 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle28 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip14 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel14 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle9 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle14 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle29 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle30 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip15 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel15 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle10 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle15 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle31 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle32 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip16 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel16 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle11 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle16 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle33 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle34 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip17 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel17 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle12 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle17 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle35 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle36 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip18 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel18 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle13 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle18 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle37 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle38 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip19 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel19 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle14 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle19 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle39 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle40 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip20 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel20 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle15 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle20 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle41 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle42 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip21 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel21 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle16 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle21 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle43 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle44 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip22 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel22 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle17 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle22 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle45 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle46 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip23 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel23 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle18 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle23 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle47 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle48 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip24 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel24 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle19 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle24 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle49 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle50 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip25 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel25 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle20 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle25 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle51 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle52 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip26 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel26 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle21 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle26 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle53 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle54 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip27 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel27 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle22 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle27 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim MarkStyle55 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle56 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip28 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel28 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle23 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle28 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle57 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle58 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip29 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel29 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle24 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle29 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle59 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle60 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip30 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel30 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle25 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle30 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle61 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle62 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip31 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel31 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle26 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle31 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle63 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle64 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip32 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel32 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle27 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle32 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle65 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle66 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip33 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel33 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle28 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle33 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle67 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle68 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip34 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel34 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle29 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle34 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle69 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle70 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip35 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel35 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle30 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle35 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle71 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle72 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip36 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel36 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle31 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle36 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle73 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle74 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip37 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel37 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle32 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle37 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.sLog = New System.Windows.Forms.RichTextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.miPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.miPreview = New System.Windows.Forms.ToolStripMenuItem
        Me.LimpaVisualizaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnCancelInv = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.btnGeraInv = New System.Windows.Forms.Button
        Me.rbPCFPRO = New System.Windows.Forms.RadioButton
        Me.RBInventario = New System.Windows.Forms.RadioButton
        Me.btnFechar = New System.Windows.Forms.Button
        Me.rbValorizado = New System.Windows.Forms.RadioButton
        Me.rbNaoVa = New System.Windows.Forms.RadioButton
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.miPrint2 = New System.Windows.Forms.ToolStripMenuItem
        Me.miExpandAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ColapsarTodosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.fg = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.sSelectInv = New System.Windows.Forms.ComboBox
        Me.sInvFileName = New PureComponents.EntrySet.Controls.EditBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.sExclude = New PureComponents.EntrySet.Controls.EditBox
        Me.sYearInv = New PureComponents.EntrySet.Controls.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.sRound = New PureComponents.EntrySet.Controls.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.TestScreenbtn = New System.Windows.Forms.Button
        Me.cbMensal = New System.Windows.Forms.CheckBox
        Me.sWebsite = New PureComponents.EntrySet.Controls.EditBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.sSaftId = New PureComponents.EntrySet.Controls.EditBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.sLabel25 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.sPostal = New PureComponents.EntrySet.Controls.EditBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.sCity = New PureComponents.EntrySet.Controls.EditBox
        Me.sPath = New PureComponents.EntrySet.Controls.EditBox
        Me.sSelect = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.pBar1 = New PureComponents.EntrySet.Controls.SystemProgressBar
        Me.sAno = New PureComponents.EntrySet.Controls.ComboBox
        Me.sDt2 = New PureComponents.EntrySet.Controls.DatePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.sDt1 = New PureComponents.EntrySet.Controls.DatePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.lVAT = New System.Windows.Forms.Label
        Me.sFich = New PureComponents.EntrySet.Controls.EditBox
        Me.lCont = New System.Windows.Forms.Label
        Me.sReg2 = New PureComponents.EntrySet.Controls.EditBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.sReg1 = New PureComponents.EntrySet.Controls.EditBox
        Me.lName = New System.Windows.Forms.Label
        Me.sCapMoe = New PureComponents.EntrySet.Controls.EditBox
        Me.lEnd = New System.Windows.Forms.Label
        Me.sCapital = New PureComponents.EntrySet.Controls.EditBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.sEmail = New PureComponents.EntrySet.Controls.EditBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.sFax = New PureComponents.EntrySet.Controls.EditBox
        Me.sPhones = New PureComponents.EntrySet.Controls.EditBox
        Me.sAddr3 = New PureComponents.EntrySet.Controls.EditBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.sAddr2 = New PureComponents.EntrySet.Controls.EditBox
        Me.sAddr1 = New PureComponents.EntrySet.Controls.EditBox
        Me.sContrib = New PureComponents.EntrySet.Controls.EditBox
        Me.sSigla = New PureComponents.EntrySet.Controls.EditBox
        Me.sCompany1 = New PureComponents.EntrySet.Controls.EditBox
        Me.sCompany2 = New PureComponents.EntrySet.Controls.EditBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnVerify = New System.Windows.Forms.ToolStripButton
        Me.btnExtract = New System.Windows.Forms.ToolStripButton
        Me.btnValida = New System.Windows.Forms.ToolStripButton
        Me.btnView = New System.Windows.Forms.ToolStripButton
        Me.btnInventory = New System.Windows.Forms.ToolStripButton
        Me.btneFactura = New System.Windows.Forms.ToolStripButton
        Me.btnRecalc = New System.Windows.Forms.ToolStripButton
        Me.btnMyDocuments = New System.Windows.Forms.ToolStripButton
        Me.btnExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.Label20 = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.sNumDoc_Rec = New PureComponents.EntrySet.Controls.EditBox
        Me.sNumDoc_Conf = New PureComponents.EntrySet.Controls.EditBox
        Me.sNumDoc_Inv = New PureComponents.EntrySet.Controls.EditBox
        Me.sTotCredit_Rec = New PureComponents.EntrySet.Controls.EditBox
        Me.sTotDebit_Rec = New PureComponents.EntrySet.Controls.EditBox
        Me.sTotCredit_Conf = New PureComponents.EntrySet.Controls.EditBox
        Me.sTotDebit_Conf = New PureComponents.EntrySet.Controls.EditBox
        Me.sTotCredit_Inv = New PureComponents.EntrySet.Controls.EditBox
        Me.sTotDebit_Inv = New PureComponents.EntrySet.Controls.EditBox
        Me.sDiff = New PureComponents.EntrySet.Controls.EditBox
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.fg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sInvFileName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sYearInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sRound, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sWebsite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSaftId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFich, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sReg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sReg1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCapMoe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCapital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContrib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSigla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCompany1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCompany2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.NicePanel2.SuspendLayout()
        CType(Me.sNumDoc_Rec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNumDoc_Conf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNumDoc_Inv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotCredit_Rec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotDebit_Rec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotCredit_Conf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotDebit_Conf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotCredit_Inv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotDebit_Inv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDiff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'sLog
        '
        Me.sLog.BackColor = System.Drawing.Color.LightCyan
        Me.sLog.ContextMenuStrip = Me.ContextMenuStrip1
        Me.sLog.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sLog.Location = New System.Drawing.Point(432, 83)
        Me.sLog.Name = "sLog"
        Me.sLog.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.sLog.Size = New System.Drawing.Size(567, 619)
        Me.sLog.TabIndex = 1
        Me.sLog.Text = ""
        Me.ToolTip1.SetToolTip(Me.sLog, "Clique com o botão direito" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "do rato para visualizar o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "menu de opções")
        Me.sLog.WordWrap = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(18, 18)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miPrint, Me.miPreview, Me.LimpaVisualizaçãoToolStripMenuItem, Me.CopyToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(191, 156)
        '
        'miPrint
        '
        Me.miPrint.Image = CType(resources.GetObject("miPrint.Image"), System.Drawing.Image)
        Me.miPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miPrint.Name = "miPrint"
        Me.miPrint.Size = New System.Drawing.Size(190, 38)
        Me.miPrint.Text = "Imprime"
        '
        'miPreview
        '
        Me.miPreview.Image = CType(resources.GetObject("miPreview.Image"), System.Drawing.Image)
        Me.miPreview.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miPreview.Name = "miPreview"
        Me.miPreview.Size = New System.Drawing.Size(190, 38)
        Me.miPreview.Text = "Preview"
        '
        'LimpaVisualizaçãoToolStripMenuItem
        '
        Me.LimpaVisualizaçãoToolStripMenuItem.Image = CType(resources.GetObject("LimpaVisualizaçãoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LimpaVisualizaçãoToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LimpaVisualizaçãoToolStripMenuItem.Name = "LimpaVisualizaçãoToolStripMenuItem"
        Me.LimpaVisualizaçãoToolStripMenuItem.Size = New System.Drawing.Size(190, 38)
        Me.LimpaVisualizaçãoToolStripMenuItem.Text = "Limpa Visualização"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(190, 38)
        Me.CopyToolStripMenuItem.Text = "Copy p/Clipboard"
        '
        'btnCancelInv
        '
        Me.btnCancelInv.FlatAppearance.BorderSize = 0
        Me.btnCancelInv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelInv.Image = CType(resources.GetObject("btnCancelInv.Image"), System.Drawing.Image)
        Me.btnCancelInv.Location = New System.Drawing.Point(297, 336)
        Me.btnCancelInv.Name = "btnCancelInv"
        Me.btnCancelInv.Size = New System.Drawing.Size(48, 45)
        Me.btnCancelInv.TabIndex = 48
        Me.ToolTip1.SetToolTip(Me.btnCancelInv, "Interrompe a extracção do Inventário")
        Me.btnCancelInv.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Location = New System.Drawing.Point(10, 285)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(198, 20)
        Me.Label35.TabIndex = 46
        Me.Label35.Text = "Nome do Ficheiro a enviar à A.T."
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label35, "Este é o nome do ficheiro de Inventário" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a enviar à Autoridade Tributária que é" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "colocado na pasta ""Os Meus Docum" & _
                "entos""")
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(10, 238)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 20)
        Me.Label33.TabIndex = 41
        Me.Label33.Text = "Famílias a Excluir"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label33, resources.GetString("Label33.ToolTip"))
        '
        'btnGeraInv
        '
        Me.btnGeraInv.FlatAppearance.BorderSize = 0
        Me.btnGeraInv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGeraInv.Image = CType(resources.GetObject("btnGeraInv.Image"), System.Drawing.Image)
        Me.btnGeraInv.Location = New System.Drawing.Point(232, 336)
        Me.btnGeraInv.Name = "btnGeraInv"
        Me.btnGeraInv.Size = New System.Drawing.Size(48, 45)
        Me.btnGeraInv.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.btnGeraInv, "Começa a Extração do Inventário")
        Me.btnGeraInv.UseVisualStyleBackColor = True
        '
        'rbPCFPRO
        '
        Me.rbPCFPRO.AutoSize = True
        Me.rbPCFPRO.Location = New System.Drawing.Point(10, 22)
        Me.rbPCFPRO.Name = "rbPCFPRO"
        Me.rbPCFPRO.Size = New System.Drawing.Size(248, 17)
        Me.rbPCFPRO.TabIndex = 49
        Me.rbPCFPRO.Text = "Extrai Inventário a partir do ficheiro de Produtos"
        Me.ToolTip1.SetToolTip(Me.rbPCFPRO, resources.GetString("rbPCFPRO.ToolTip"))
        Me.rbPCFPRO.UseVisualStyleBackColor = True
        '
        'RBInventario
        '
        Me.RBInventario.AutoSize = True
        Me.RBInventario.Checked = True
        Me.RBInventario.Location = New System.Drawing.Point(10, 42)
        Me.RBInventario.Name = "RBInventario"
        Me.RBInventario.Size = New System.Drawing.Size(270, 17)
        Me.RBInventario.TabIndex = 50
        Me.RBInventario.TabStop = True
        Me.RBInventario.Text = "Extrai Inventário a partir de um ficheiro de Inventário"
        Me.ToolTip1.SetToolTip(Me.RBInventario, "A extracção do inventário é feita a partir de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "um ficheiro de inventário seleccionado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pelo Operador.")
        Me.RBInventario.UseVisualStyleBackColor = True
        '
        'btnFechar
        '
        Me.btnFechar.FlatAppearance.BorderSize = 0
        Me.btnFechar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFechar.Image = CType(resources.GetObject("btnFechar.Image"), System.Drawing.Image)
        Me.btnFechar.Location = New System.Drawing.Point(357, 336)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(48, 45)
        Me.btnFechar.TabIndex = 54
        Me.ToolTip1.SetToolTip(Me.btnFechar, "Fecha esta janela")
        Me.btnFechar.UseVisualStyleBackColor = True
        '
        'rbValorizado
        '
        Me.rbValorizado.AutoSize = True
        Me.rbValorizado.Location = New System.Drawing.Point(10, 22)
        Me.rbValorizado.Name = "rbValorizado"
        Me.rbValorizado.Size = New System.Drawing.Size(151, 17)
        Me.rbValorizado.TabIndex = 49
        Me.rbValorizado.Text = "Inventário Valorizado 2_01"
        Me.ToolTip1.SetToolTip(Me.rbValorizado, resources.GetString("rbValorizado.ToolTip"))
        Me.rbValorizado.UseVisualStyleBackColor = True
        '
        'rbNaoVa
        '
        Me.rbNaoVa.AutoSize = True
        Me.rbNaoVa.Checked = True
        Me.rbNaoVa.Location = New System.Drawing.Point(10, 42)
        Me.rbNaoVa.Name = "rbNaoVa"
        Me.rbNaoVa.Size = New System.Drawing.Size(172, 17)
        Me.rbNaoVa.TabIndex = 50
        Me.rbNaoVa.TabStop = True
        Me.rbNaoVa.Text = "Inventário não Valorizado 1_02"
        Me.ToolTip1.SetToolTip(Me.rbNaoVa, "A extracção do inventário é feita a partir de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "um ficheiro de inventário seleccionado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pelo Operador.")
        Me.rbNaoVa.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.ImageScalingSize = New System.Drawing.Size(18, 18)
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miPrint2, Me.miExpandAll, Me.ColapsarTodosToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(170, 118)
        '
        'miPrint2
        '
        Me.miPrint2.Image = CType(resources.GetObject("miPrint2.Image"), System.Drawing.Image)
        Me.miPrint2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miPrint2.Name = "miPrint2"
        Me.miPrint2.Size = New System.Drawing.Size(169, 38)
        Me.miPrint2.Text = "Imprime"
        '
        'miExpandAll
        '
        Me.miExpandAll.Image = CType(resources.GetObject("miExpandAll.Image"), System.Drawing.Image)
        Me.miExpandAll.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miExpandAll.Name = "miExpandAll"
        Me.miExpandAll.Size = New System.Drawing.Size(169, 38)
        Me.miExpandAll.Text = "Expandir todos"
        '
        'ColapsarTodosToolStripMenuItem
        '
        Me.ColapsarTodosToolStripMenuItem.Image = CType(resources.GetObject("ColapsarTodosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ColapsarTodosToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ColapsarTodosToolStripMenuItem.Name = "ColapsarTodosToolStripMenuItem"
        Me.ColapsarTodosToolStripMenuItem.Size = New System.Drawing.Size(169, 38)
        Me.ColapsarTodosToolStripMenuItem.Text = "Encolher todos"
        '
        'fg
        '
        Me.fg.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.fg.ColumnInfo = "10,1,0,0,0,85,Columns:1{Width:138;}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:146;}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:151;}" & Global.Microsoft.VisualBasic.ChrW(9) & "4{Width" & _
            ":116;}" & Global.Microsoft.VisualBasic.ChrW(9) & ""
        Me.fg.ContextMenuStrip = Me.ContextMenuStrip2
        Me.fg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.fg.Location = New System.Drawing.Point(455, 95)
        Me.fg.Name = "fg"
        Me.fg.Rows.DefaultSize = 17
        Me.fg.Size = New System.Drawing.Size(525, 580)
        Me.fg.StyleInfo = resources.GetString("fg.StyleInfo")
        Me.fg.TabIndex = 3
        Me.fg.Tree.LineColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.fg.Tree.NodeImageCollapsed = CType(resources.GetObject("fg.Tree.NodeImageCollapsed"), System.Drawing.Image)
        Me.fg.Tree.NodeImageExpanded = CType(resources.GetObject("fg.Tree.NodeImageExpanded"), System.Drawing.Image)
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage1
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.GroupBox2)
        Me.NicePanel3.Controls.Add(Me.btnFechar)
        Me.NicePanel3.Controls.Add(Me.GroupBox1)
        Me.NicePanel3.Controls.Add(Me.Label36)
        Me.NicePanel3.Controls.Add(Me.sSelectInv)
        Me.NicePanel3.Controls.Add(Me.btnCancelInv)
        Me.NicePanel3.Controls.Add(Me.Label35)
        Me.NicePanel3.Controls.Add(Me.sInvFileName)
        Me.NicePanel3.Controls.Add(Me.Label34)
        Me.NicePanel3.Controls.Add(Me.Label33)
        Me.NicePanel3.Controls.Add(Me.sExclude)
        Me.NicePanel3.Controls.Add(Me.sYearInv)
        Me.NicePanel3.Controls.Add(Me.Label32)
        Me.NicePanel3.Controls.Add(Me.btnGeraInv)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage1
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel3.HeaderImage = HeaderImage2
        Me.NicePanel3.HeaderText = "Extracção do Inventário de Fim do Ano"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(491, 101)
        Me.NicePanel3.MouseMoveTarget = CType(1, PureComponents.NicePanel.MouseMoveTarget)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(417, 403)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(0, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel3.Style = PanelStyle1
        Me.NicePanel3.TabIndex = 34
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbValorizado)
        Me.GroupBox2.Controls.Add(Me.rbNaoVa)
        Me.GroupBox2.Location = New System.Drawing.Point(45, 60)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(307, 70)
        Me.GroupBox2.TabIndex = 55
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Origem dos dados"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbPCFPRO)
        Me.GroupBox1.Controls.Add(Me.RBInventario)
        Me.GroupBox1.Location = New System.Drawing.Point(45, 136)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(307, 70)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Origem dos dados"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Location = New System.Drawing.Point(42, 214)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(64, 20)
        Me.Label36.TabIndex = 52
        Me.Label36.Text = "Inventário"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSelectInv
        '
        Me.sSelectInv.FormattingEnabled = True
        Me.sSelectInv.Items.AddRange(New Object() {"Inventário A", "Inventário B", "Inventário C", "Inventário D", "Inventário E", "Inventário F", "Inventário G", "Inventário H", "Inventário I"})
        Me.sSelectInv.Location = New System.Drawing.Point(110, 214)
        Me.sSelectInv.Name = "sSelectInv"
        Me.sSelectInv.Size = New System.Drawing.Size(242, 21)
        Me.sSelectInv.TabIndex = 51
        '
        'sInvFileName
        '
        Me.sInvFileName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sInvFileName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sInvFileName.Description = Nothing
        Me.sInvFileName.HintText = ""
        Me.sInvFileName.LeftMark.Style = MarkStyle1
        Me.sInvFileName.Location = New System.Drawing.Point(10, 307)
        Me.sInvFileName.MaxLength = 35
        Me.sInvFileName.Name = "sInvFileName"
        Me.sInvFileName.ReadOnly = True
        Me.sInvFileName.RightMark.Style = MarkStyle2
        ScreenTip1.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip1.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip1.FadeColor = System.Drawing.Color.White
        ScreenTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip1.ForeColor = System.Drawing.Color.Black
        Me.sInvFileName.ScreenTip = ScreenTip1
        Me.sInvFileName.Size = New System.Drawing.Size(387, 20)
        Me.sInvFileName.StickyLabel = StickyLabel1
        EditBoxStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle1.FadeColor = System.Drawing.Color.White
        EditBoxStyle1.ProgressStyle = ControlProgressStyle1
        Me.sInvFileName.Style = EditBoxStyle1
        Me.sInvFileName.TabIndex = 45
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(10, 343)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(155, 28)
        Me.Label34.TabIndex = 44
        '
        'sExclude
        '
        Me.sExclude.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sExclude.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sExclude.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sExclude.Description = Nothing
        Me.sExclude.HintText = ""
        Me.sExclude.LeftMark.Style = MarkStyle3
        Me.sExclude.Location = New System.Drawing.Point(10, 260)
        Me.sExclude.MaxLength = 35
        Me.sExclude.Name = "sExclude"
        Me.sExclude.RightMark.Style = MarkStyle4
        ScreenTip2.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip2.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip2.FadeColor = System.Drawing.Color.White
        ScreenTip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip2.ForeColor = System.Drawing.Color.Black
        Me.sExclude.ScreenTip = ScreenTip2
        Me.sExclude.Size = New System.Drawing.Size(387, 20)
        Me.sExclude.StickyLabel = StickyLabel2
        EditBoxStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle2.FadeColor = System.Drawing.Color.White
        EditBoxStyle2.ProgressStyle = ControlProgressStyle2
        Me.sExclude.Style = EditBoxStyle2
        Me.sExclude.TabIndex = 40
        '
        'sYearInv
        '
        Me.sYearInv.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sYearInv.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sYearInv.Description = Nothing
        Me.sYearInv.Items.Add("2014")
        Me.sYearInv.Items.Add("2015")
        Me.sYearInv.Items.Add("2016")
        Me.sYearInv.Items.Add("2017")
        Me.sYearInv.Items.Add("2018")
        Me.sYearInv.Items.Add("2019")
        Me.sYearInv.Items.Add("2020")
        Mark1.Style = MarkStyle5
        Me.sYearInv.LeftMark = Mark1
        Me.sYearInv.Location = New System.Drawing.Point(186, 34)
        Me.sYearInv.Name = "sYearInv"
        Mark2.Style = MarkStyle6
        Me.sYearInv.RightMark = Mark2
        ScreenTip3.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip3.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip3.FadeColor = System.Drawing.Color.White
        ScreenTip3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip3.ForeColor = System.Drawing.Color.Black
        Me.sYearInv.ScreenTip = ScreenTip3
        Me.sYearInv.Size = New System.Drawing.Size(78, 20)
        Me.sYearInv.StickyLabel = StickyLabel3
        ComboBoxStyleList1.ItemStyle = ComboBoxStyleListItem1
        ComboBoxStyle1.ListStyle = ComboBoxStyleList1
        ControlProgressStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle3.FadeColor = System.Drawing.Color.White
        ComboBoxStyle1.ProgressStyle = ControlProgressStyle3
        Me.sYearInv.Style = ComboBoxStyle1
        Me.sYearInv.TabIndex = 38
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(119, 34)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 20)
        Me.Label32.TabIndex = 39
        Me.Label32.Text = "Ano Fiscal"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage2.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage2
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sRound)
        Me.NicePanel1.Controls.Add(Me.Label40)
        Me.NicePanel1.Controls.Add(Me.Label37)
        Me.NicePanel1.Controls.Add(Me.TestScreenbtn)
        Me.NicePanel1.Controls.Add(Me.cbMensal)
        Me.NicePanel1.Controls.Add(Me.sWebsite)
        Me.NicePanel1.Controls.Add(Me.Label26)
        Me.NicePanel1.Controls.Add(Me.sSaftId)
        Me.NicePanel1.Controls.Add(Me.Label25)
        Me.NicePanel1.Controls.Add(Me.sLabel25)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        Me.NicePanel1.Controls.Add(Me.sPostal)
        Me.NicePanel1.Controls.Add(Me.Label24)
        Me.NicePanel1.Controls.Add(Me.sCity)
        Me.NicePanel1.Controls.Add(Me.sPath)
        Me.NicePanel1.Controls.Add(Me.sSelect)
        Me.NicePanel1.Controls.Add(Me.Label23)
        Me.NicePanel1.Controls.Add(Me.pBar1)
        Me.NicePanel1.Controls.Add(Me.sAno)
        Me.NicePanel1.Controls.Add(Me.sDt2)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.sDt1)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.lVAT)
        Me.NicePanel1.Controls.Add(Me.sFich)
        Me.NicePanel1.Controls.Add(Me.lCont)
        Me.NicePanel1.Controls.Add(Me.sReg2)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.sReg1)
        Me.NicePanel1.Controls.Add(Me.lName)
        Me.NicePanel1.Controls.Add(Me.sCapMoe)
        Me.NicePanel1.Controls.Add(Me.lEnd)
        Me.NicePanel1.Controls.Add(Me.sCapital)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.sEmail)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sFax)
        Me.NicePanel1.Controls.Add(Me.sPhones)
        Me.NicePanel1.Controls.Add(Me.sAddr3)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.sAddr2)
        Me.NicePanel1.Controls.Add(Me.sAddr1)
        Me.NicePanel1.Controls.Add(Me.sContrib)
        Me.NicePanel1.Controls.Add(Me.sSigla)
        Me.NicePanel1.Controls.Add(Me.sCompany1)
        Me.NicePanel1.Controls.Add(Me.sCompany2)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage3
        Me.NicePanel1.FooterText = ""
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage4.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage4
        Me.NicePanel1.HeaderText = "Dados da Empresa"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 83)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(426, 619)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle2.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = CType(0, PureComponents.NicePanel.Shape)
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel1.Style = PanelStyle2
        Me.NicePanel1.TabIndex = 0
        '
        'sRound
        '
        Me.sRound.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sRound.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sRound.Description = Nothing
        Me.sRound.DropDownVisibleItems = 2
        Me.sRound.Items.Add("2")
        Me.sRound.Items.Add("5")
        Mark3.Style = MarkStyle7
        Me.sRound.LeftMark = Mark3
        Me.sRound.Location = New System.Drawing.Point(119, 518)
        Me.sRound.Name = "sRound"
        Mark4.Style = MarkStyle8
        Me.sRound.RightMark = Mark4
        ScreenTip4.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip4.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip4.FadeColor = System.Drawing.Color.White
        ScreenTip4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip4.ForeColor = System.Drawing.Color.Black
        Me.sRound.ScreenTip = ScreenTip4
        Me.sRound.Size = New System.Drawing.Size(40, 20)
        Me.sRound.StickyLabel = StickyLabel4
        ComboBoxStyleList2.ItemStyle = ComboBoxStyleListItem2
        ComboBoxStyle2.ListStyle = ComboBoxStyleList2
        ControlProgressStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle4.FadeColor = System.Drawing.Color.White
        ComboBoxStyle2.ProgressStyle = ControlProgressStyle4
        Me.sRound.Style = ComboBoxStyle2
        Me.sRound.TabIndex = 49
        Me.sRound.Text = "5"
        Me.sRound.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(26, 518)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(87, 20)
        Me.Label40.TabIndex = 50
        Me.Label40.Text = "Arredondamento"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(15, 547)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(190, 20)
        Me.Label37.TabIndex = 48
        Me.Label37.Text = "Nome do Ficheiro SAF-T extraído"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestScreenbtn
        '
        Me.TestScreenbtn.Location = New System.Drawing.Point(313, 537)
        Me.TestScreenbtn.Name = "TestScreenbtn"
        Me.TestScreenbtn.Size = New System.Drawing.Size(95, 22)
        Me.TestScreenbtn.TabIndex = 47
        Me.TestScreenbtn.Text = "Test Screen"
        Me.TestScreenbtn.UseVisualStyleBackColor = True
        Me.TestScreenbtn.Visible = False
        '
        'cbMensal
        '
        Me.cbMensal.AutoSize = True
        Me.cbMensal.Checked = True
        Me.cbMensal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbMensal.Location = New System.Drawing.Point(232, 521)
        Me.cbMensal.Name = "cbMensal"
        Me.cbMensal.Size = New System.Drawing.Size(111, 17)
        Me.cbMensal.TabIndex = 46
        Me.cbMensal.Text = "Extracção Mensal"
        Me.cbMensal.UseVisualStyleBackColor = True
        '
        'sWebsite
        '
        Me.sWebsite.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sWebsite.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sWebsite.Description = Nothing
        Me.sWebsite.HintText = ""
        Me.sWebsite.LeftMark.Style = MarkStyle9
        Me.sWebsite.Location = New System.Drawing.Point(119, 333)
        Me.sWebsite.MaxLength = 50
        Me.sWebsite.Name = "sWebsite"
        Me.sWebsite.ReadOnly = True
        Me.sWebsite.RightMark.Style = MarkStyle10
        ScreenTip5.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip5.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip5.FadeColor = System.Drawing.Color.White
        ScreenTip5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip5.ForeColor = System.Drawing.Color.Black
        Me.sWebsite.ScreenTip = ScreenTip5
        Me.sWebsite.Size = New System.Drawing.Size(290, 20)
        Me.sWebsite.StickyLabel = StickyLabel5
        EditBoxStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle5.FadeColor = System.Drawing.Color.White
        EditBoxStyle3.ProgressStyle = ControlProgressStyle5
        Me.sWebsite.Style = EditBoxStyle3
        Me.sWebsite.TabIndex = 12
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(16, 333)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 20)
        Me.Label26.TabIndex = 45
        Me.Label26.Text = "Website"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSaftId
        '
        Me.sSaftId.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sSaftId.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sSaftId.Description = Nothing
        Me.sSaftId.HintText = ""
        Me.sSaftId.LeftMark.Style = MarkStyle11
        Me.sSaftId.Location = New System.Drawing.Point(119, 358)
        Me.sSaftId.MaxLength = 40
        Me.sSaftId.Name = "sSaftId"
        Me.sSaftId.ReadOnly = True
        Me.sSaftId.RightMark.Style = MarkStyle12
        ScreenTip6.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip6.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip6.FadeColor = System.Drawing.Color.White
        ScreenTip6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip6.ForeColor = System.Drawing.Color.Black
        Me.sSaftId.ScreenTip = ScreenTip6
        Me.sSaftId.Size = New System.Drawing.Size(150, 20)
        Me.sSaftId.StickyLabel = StickyLabel6
        EditBoxStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle6.FadeColor = System.Drawing.Color.White
        EditBoxStyle4.ProgressStyle = ControlProgressStyle6
        Me.sSaftId.Style = EditBoxStyle4
        Me.sSaftId.TabIndex = 13
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(16, 358)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 20)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = "Registo"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sLabel25
        '
        Me.sLabel25.BackColor = System.Drawing.Color.Transparent
        Me.sLabel25.Location = New System.Drawing.Point(16, 239)
        Me.sLabel25.Name = "sLabel25"
        Me.sLabel25.Size = New System.Drawing.Size(100, 20)
        Me.sLabel25.TabIndex = 29
        Me.sLabel25.Text = "Códº Postal"
        Me.sLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.AllowDrop = True
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(349, 481)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(60, 50)
        Me.btnCancel.TabIndex = 24
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'sPostal
        '
        Me.sPostal.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sPostal.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sPostal.Description = Nothing
        Me.sPostal.HintText = ""
        Me.sPostal.LeftMark.Style = MarkStyle13
        Me.sPostal.Location = New System.Drawing.Point(119, 239)
        Me.sPostal.MaxLength = 8
        Me.sPostal.Name = "sPostal"
        Me.sPostal.ReadOnly = True
        Me.sPostal.RightMark.Style = MarkStyle14
        ScreenTip7.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip7.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip7.FadeColor = System.Drawing.Color.White
        ScreenTip7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip7.ForeColor = System.Drawing.Color.Black
        Me.sPostal.ScreenTip = ScreenTip7
        Me.sPostal.Size = New System.Drawing.Size(87, 20)
        Me.sPostal.StickyLabel = StickyLabel7
        EditBoxStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle7.FadeColor = System.Drawing.Color.White
        EditBoxStyle5.ProgressStyle = ControlProgressStyle7
        Me.sPostal.Style = EditBoxStyle5
        Me.sPostal.TabIndex = 8
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(16, 215)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 20)
        Me.Label24.TabIndex = 28
        Me.Label24.Text = "Localidade"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCity
        '
        Me.sCity.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sCity.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sCity.Description = Nothing
        Me.sCity.HintText = ""
        Me.sCity.LeftMark.Style = MarkStyle15
        Me.sCity.Location = New System.Drawing.Point(119, 215)
        Me.sCity.MaxLength = 40
        Me.sCity.Name = "sCity"
        Me.sCity.ReadOnly = True
        Me.sCity.RightMark.Style = MarkStyle16
        ScreenTip8.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip8.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip8.FadeColor = System.Drawing.Color.White
        ScreenTip8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip8.ForeColor = System.Drawing.Color.Black
        Me.sCity.ScreenTip = ScreenTip8
        Me.sCity.Size = New System.Drawing.Size(290, 20)
        Me.sCity.StickyLabel = StickyLabel8
        EditBoxStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle8.FadeColor = System.Drawing.Color.White
        EditBoxStyle6.ProgressStyle = ControlProgressStyle8
        Me.sCity.Style = EditBoxStyle6
        Me.sCity.TabIndex = 7
        '
        'sPath
        '
        Me.sPath.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sPath.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sPath.Description = Nothing
        Me.sPath.HintText = ""
        Me.sPath.LeftMark.Style = MarkStyle17
        Me.sPath.Location = New System.Drawing.Point(119, 449)
        Me.sPath.MaxLength = 80
        Me.sPath.Name = "sPath"
        Me.sPath.RightMark.Style = MarkStyle18
        ScreenTip9.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip9.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip9.FadeColor = System.Drawing.Color.White
        ScreenTip9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip9.ForeColor = System.Drawing.Color.Black
        Me.sPath.ScreenTip = ScreenTip9
        Me.sPath.Size = New System.Drawing.Size(267, 20)
        Me.sPath.StickyLabel = StickyLabel9
        EditBoxStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle9.FadeColor = System.Drawing.Color.White
        EditBoxStyle7.ProgressStyle = ControlProgressStyle9
        Me.sPath.Style = EditBoxStyle7
        Me.sPath.TabIndex = 18
        '
        'sSelect
        '
        Me.sSelect.Location = New System.Drawing.Point(388, 449)
        Me.sSelect.Name = "sSelect"
        Me.sSelect.Size = New System.Drawing.Size(21, 22)
        Me.sSelect.TabIndex = 19
        Me.sSelect.Text = "..."
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(16, 449)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 21)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "Base de Dados"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pBar1
        '
        Me.pBar1.BackColor = System.Drawing.Color.Transparent
        Me.pBar1.Location = New System.Drawing.Point(18, 590)
        Me.pBar1.Name = "pBar1"
        Me.pBar1.Size = New System.Drawing.Size(391, 19)
        Me.pBar1.TabIndex = 41
        Me.pBar1.Text = "SystemProgressBar1"
        '
        'sAno
        '
        Me.sAno.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sAno.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sAno.Description = Nothing
        Me.sAno.DropDownVisibleItems = 8
        Me.sAno.Items.Add("2027")
        Me.sAno.Items.Add("2026")
        Me.sAno.Items.Add("2025")
        Me.sAno.Items.Add("2024")
        Me.sAno.Items.Add("2023")
        Me.sAno.Items.Add("2022")
        Me.sAno.Items.Add("2021")
        Me.sAno.Items.Add("2020")
        Mark5.Style = MarkStyle19
        Me.sAno.LeftMark = Mark5
        Me.sAno.Location = New System.Drawing.Point(119, 470)
        Me.sAno.Name = "sAno"
        Mark6.Style = MarkStyle20
        Me.sAno.RightMark = Mark6
        ScreenTip10.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip10.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip10.FadeColor = System.Drawing.Color.White
        ScreenTip10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip10.ForeColor = System.Drawing.Color.Black
        Me.sAno.ScreenTip = ScreenTip10
        Me.sAno.Size = New System.Drawing.Size(87, 20)
        Me.sAno.StickyLabel = StickyLabel10
        ComboBoxStyleList3.ItemStyle = ComboBoxStyleListItem3
        ComboBoxStyle3.ListStyle = ComboBoxStyleList3
        ControlProgressStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle10.FadeColor = System.Drawing.Color.White
        ComboBoxStyle3.ProgressStyle = ControlProgressStyle10
        Me.sAno.Style = ComboBoxStyle3
        Me.sAno.TabIndex = 20
        '
        'sDt2
        '
        Me.sDt2.Description = Nothing
        Mark7.Style = MarkStyle21
        Me.sDt2.LeftMark = Mark7
        Me.sDt2.Location = New System.Drawing.Point(233, 495)
        Me.sDt2.Name = "sDt2"
        Me.sDt2.ReadOnly = True
        Mark8.Style = MarkStyle22
        Me.sDt2.RightMark = Mark8
        ScreenTip11.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip11.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip11.FadeColor = System.Drawing.Color.White
        ScreenTip11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip11.ForeColor = System.Drawing.Color.Black
        Me.sDt2.ScreenTip = ScreenTip11
        Me.sDt2.Size = New System.Drawing.Size(110, 20)
        Me.sDt2.StickyLabel = StickyLabel11
        DatePickerCalendarStyle1.BackColor = System.Drawing.SystemColors.Window
        DatePickerCalendarStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DatePickerStyle1.CalendarStyle = DatePickerCalendarStyle1
        ControlProgressStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle11.FadeColor = System.Drawing.Color.White
        DatePickerStyle1.ProgressStyle = ControlProgressStyle11
        Me.sDt2.Style = DatePickerStyle1
        Me.sDt2.TabIndex = 22
        Me.sDt2.Value = New Date(2007, 12, 5, 0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(16, 382)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Capital Social"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDt1
        '
        Me.sDt1.Description = Nothing
        Mark9.Style = MarkStyle23
        Me.sDt1.LeftMark = Mark9
        Me.sDt1.Location = New System.Drawing.Point(120, 495)
        Me.sDt1.Name = "sDt1"
        Me.sDt1.ReadOnly = True
        Mark10.Style = MarkStyle24
        Me.sDt1.RightMark = Mark10
        ScreenTip12.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip12.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip12.FadeColor = System.Drawing.Color.White
        ScreenTip12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip12.ForeColor = System.Drawing.Color.Black
        Me.sDt1.ScreenTip = ScreenTip12
        Me.sDt1.Size = New System.Drawing.Size(110, 20)
        Me.sDt1.StickyLabel = StickyLabel12
        DatePickerCalendarStyle2.BackColor = System.Drawing.SystemColors.Window
        DatePickerCalendarStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DatePickerStyle2.CalendarStyle = DatePickerCalendarStyle2
        ControlProgressStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle12.FadeColor = System.Drawing.Color.White
        DatePickerStyle2.ProgressStyle = ControlProgressStyle12
        Me.sDt1.Style = DatePickerStyle2
        Me.sDt1.TabIndex = 21
        Me.sDt1.Value = New Date(2007, 12, 5, 0, 0, 0, 0)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(16, 404)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 19)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Registo Comercial"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lVAT
        '
        Me.lVAT.BackColor = System.Drawing.Color.Transparent
        Me.lVAT.Location = New System.Drawing.Point(16, 120)
        Me.lVAT.Name = "lVAT"
        Me.lVAT.Size = New System.Drawing.Size(100, 21)
        Me.lVAT.TabIndex = 26
        Me.lVAT.Text = "Nº de Contribuinte"
        Me.lVAT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFich
        '
        Me.sFich.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sFich.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sFich.Description = Nothing
        Me.sFich.HintText = ""
        Me.sFich.LeftMark.Style = MarkStyle25
        Me.sFich.Location = New System.Drawing.Point(18, 565)
        Me.sFich.Name = "sFich"
        Me.sFich.RightMark.Style = MarkStyle26
        ScreenTip13.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip13.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip13.FadeColor = System.Drawing.Color.White
        ScreenTip13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip13.ForeColor = System.Drawing.Color.Black
        Me.sFich.ScreenTip = ScreenTip13
        Me.sFich.Size = New System.Drawing.Size(390, 20)
        Me.sFich.StickyLabel = StickyLabel13
        EditBoxStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle13.FadeColor = System.Drawing.Color.White
        EditBoxStyle8.ProgressStyle = ControlProgressStyle13
        Me.sFich.Style = EditBoxStyle8
        Me.sFich.TabIndex = 23
        '
        'lCont
        '
        Me.lCont.BackColor = System.Drawing.Color.Transparent
        Me.lCont.Location = New System.Drawing.Point(16, 97)
        Me.lCont.Name = "lCont"
        Me.lCont.Size = New System.Drawing.Size(100, 20)
        Me.lCont.TabIndex = 25
        Me.lCont.Text = "Sigla"
        Me.lCont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sReg2
        '
        Me.sReg2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sReg2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sReg2.Description = Nothing
        Me.sReg2.HintText = ""
        Me.sReg2.LeftMark.Style = MarkStyle27
        Me.sReg2.Location = New System.Drawing.Point(119, 427)
        Me.sReg2.MaxLength = 35
        Me.sReg2.Name = "sReg2"
        Me.sReg2.ReadOnly = True
        Me.sReg2.RightMark.Style = MarkStyle28
        ScreenTip14.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip14.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip14.FadeColor = System.Drawing.Color.White
        ScreenTip14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip14.ForeColor = System.Drawing.Color.Black
        Me.sReg2.ScreenTip = ScreenTip14
        Me.sReg2.Size = New System.Drawing.Size(290, 20)
        Me.sReg2.StickyLabel = StickyLabel14
        EditBoxStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle14.FadeColor = System.Drawing.Color.White
        EditBoxStyle9.ProgressStyle = ControlProgressStyle14
        Me.sReg2.Style = EditBoxStyle9
        Me.sReg2.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(16, 286)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Fax"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sReg1
        '
        Me.sReg1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sReg1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sReg1.Description = Nothing
        Me.sReg1.HintText = ""
        Me.sReg1.LeftMark.Style = MarkStyle29
        Me.sReg1.Location = New System.Drawing.Point(119, 404)
        Me.sReg1.MaxLength = 35
        Me.sReg1.Name = "sReg1"
        Me.sReg1.ReadOnly = True
        Me.sReg1.RightMark.Style = MarkStyle30
        ScreenTip15.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip15.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip15.FadeColor = System.Drawing.Color.White
        ScreenTip15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip15.ForeColor = System.Drawing.Color.Black
        Me.sReg1.ScreenTip = ScreenTip15
        Me.sReg1.Size = New System.Drawing.Size(290, 20)
        Me.sReg1.StickyLabel = StickyLabel15
        EditBoxStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle15.FadeColor = System.Drawing.Color.White
        EditBoxStyle10.ProgressStyle = ControlProgressStyle15
        Me.sReg1.Style = EditBoxStyle10
        Me.sReg1.TabIndex = 16
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(13, 51)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(100, 20)
        Me.lName.TabIndex = 24
        Me.lName.Text = "Nome da Empresa"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCapMoe
        '
        Me.sCapMoe.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sCapMoe.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sCapMoe.Description = Nothing
        Me.sCapMoe.HintText = ""
        Me.sCapMoe.LeftMark.Style = MarkStyle31
        Me.sCapMoe.Location = New System.Drawing.Point(221, 382)
        Me.sCapMoe.Name = "sCapMoe"
        Me.sCapMoe.ReadOnly = True
        Me.sCapMoe.RightMark.Style = MarkStyle32
        ScreenTip16.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip16.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip16.FadeColor = System.Drawing.Color.White
        ScreenTip16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip16.ForeColor = System.Drawing.Color.Black
        Me.sCapMoe.ScreenTip = ScreenTip16
        Me.sCapMoe.Size = New System.Drawing.Size(48, 20)
        Me.sCapMoe.StickyLabel = StickyLabel16
        EditBoxStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle16.FadeColor = System.Drawing.Color.White
        EditBoxStyle11.ProgressStyle = ControlProgressStyle16
        Me.sCapMoe.Style = EditBoxStyle11
        Me.sCapMoe.TabIndex = 15
        '
        'lEnd
        '
        Me.lEnd.BackColor = System.Drawing.Color.Transparent
        Me.lEnd.Location = New System.Drawing.Point(16, 144)
        Me.lEnd.Name = "lEnd"
        Me.lEnd.Size = New System.Drawing.Size(100, 19)
        Me.lEnd.TabIndex = 27
        Me.lEnd.Text = "Endereço"
        Me.lEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCapital
        '
        Me.sCapital.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sCapital.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sCapital.Description = Nothing
        Me.sCapital.HintText = ""
        Me.sCapital.LeftMark.Style = MarkStyle33
        Me.sCapital.Location = New System.Drawing.Point(119, 382)
        Me.sCapital.Name = "sCapital"
        Me.sCapital.ReadOnly = True
        Me.sCapital.RightMark.Style = MarkStyle34
        ScreenTip17.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip17.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip17.FadeColor = System.Drawing.Color.White
        ScreenTip17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip17.ForeColor = System.Drawing.Color.Black
        Me.sCapital.ScreenTip = ScreenTip17
        Me.sCapital.Size = New System.Drawing.Size(92, 20)
        Me.sCapital.StickyLabel = StickyLabel17
        EditBoxStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle17.FadeColor = System.Drawing.Color.White
        EditBoxStyle12.ProgressStyle = ControlProgressStyle17
        Me.sCapital.Style = EditBoxStyle12
        Me.sCapital.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(16, 470)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Ano Fiscal"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEmail
        '
        Me.sEmail.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sEmail.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sEmail.Description = Nothing
        Me.sEmail.HintText = ""
        Me.sEmail.LeftMark.Style = MarkStyle35
        Me.sEmail.Location = New System.Drawing.Point(119, 310)
        Me.sEmail.MaxLength = 50
        Me.sEmail.Name = "sEmail"
        Me.sEmail.ReadOnly = True
        Me.sEmail.RightMark.Style = MarkStyle36
        ScreenTip18.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip18.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip18.FadeColor = System.Drawing.Color.White
        ScreenTip18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip18.ForeColor = System.Drawing.Color.Black
        Me.sEmail.ScreenTip = ScreenTip18
        Me.sEmail.Size = New System.Drawing.Size(290, 20)
        Me.sEmail.StickyLabel = StickyLabel18
        EditBoxStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle18.FadeColor = System.Drawing.Color.White
        EditBoxStyle13.ProgressStyle = ControlProgressStyle18
        Me.sEmail.Style = EditBoxStyle13
        Me.sEmail.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 262)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Telefones"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFax
        '
        Me.sFax.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sFax.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sFax.Description = Nothing
        Me.sFax.HintText = ""
        Me.sFax.LeftMark.Style = MarkStyle37
        Me.sFax.Location = New System.Drawing.Point(119, 286)
        Me.sFax.MaxLength = 35
        Me.sFax.Name = "sFax"
        Me.sFax.ReadOnly = True
        Me.sFax.RightMark.Style = MarkStyle38
        ScreenTip19.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip19.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip19.FadeColor = System.Drawing.Color.White
        ScreenTip19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip19.ForeColor = System.Drawing.Color.Black
        Me.sFax.ScreenTip = ScreenTip19
        Me.sFax.Size = New System.Drawing.Size(290, 20)
        Me.sFax.StickyLabel = StickyLabel19
        EditBoxStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle19.FadeColor = System.Drawing.Color.White
        EditBoxStyle14.ProgressStyle = ControlProgressStyle19
        Me.sFax.Style = EditBoxStyle14
        Me.sFax.TabIndex = 10
        '
        'sPhones
        '
        Me.sPhones.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sPhones.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sPhones.Description = Nothing
        Me.sPhones.HintText = ""
        Me.sPhones.LeftMark.Style = MarkStyle39
        Me.sPhones.Location = New System.Drawing.Point(119, 262)
        Me.sPhones.MaxLength = 35
        Me.sPhones.Name = "sPhones"
        Me.sPhones.ReadOnly = True
        Me.sPhones.RightMark.Style = MarkStyle40
        ScreenTip20.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip20.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip20.FadeColor = System.Drawing.Color.White
        ScreenTip20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip20.ForeColor = System.Drawing.Color.Black
        Me.sPhones.ScreenTip = ScreenTip20
        Me.sPhones.Size = New System.Drawing.Size(290, 20)
        Me.sPhones.StickyLabel = StickyLabel20
        EditBoxStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle20.FadeColor = System.Drawing.Color.White
        EditBoxStyle15.ProgressStyle = ControlProgressStyle20
        Me.sPhones.Style = EditBoxStyle15
        Me.sPhones.TabIndex = 9
        '
        'sAddr3
        '
        Me.sAddr3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sAddr3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sAddr3.Description = Nothing
        Me.sAddr3.HintText = ""
        Me.sAddr3.LeftMark.Style = MarkStyle41
        Me.sAddr3.Location = New System.Drawing.Point(119, 191)
        Me.sAddr3.MaxLength = 35
        Me.sAddr3.Name = "sAddr3"
        Me.sAddr3.ReadOnly = True
        Me.sAddr3.RightMark.Style = MarkStyle42
        ScreenTip21.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip21.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip21.FadeColor = System.Drawing.Color.White
        ScreenTip21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip21.ForeColor = System.Drawing.Color.Black
        Me.sAddr3.ScreenTip = ScreenTip21
        Me.sAddr3.Size = New System.Drawing.Size(290, 20)
        Me.sAddr3.StickyLabel = StickyLabel21
        EditBoxStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle21.FadeColor = System.Drawing.Color.White
        EditBoxStyle16.ProgressStyle = ControlProgressStyle21
        Me.sAddr3.Style = EditBoxStyle16
        Me.sAddr3.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(16, 310)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Email"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAddr2
        '
        Me.sAddr2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sAddr2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sAddr2.Description = Nothing
        Me.sAddr2.HintText = ""
        Me.sAddr2.LeftMark.Style = MarkStyle43
        Me.sAddr2.Location = New System.Drawing.Point(119, 168)
        Me.sAddr2.MaxLength = 35
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.ReadOnly = True
        Me.sAddr2.RightMark.Style = MarkStyle44
        ScreenTip22.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip22.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip22.FadeColor = System.Drawing.Color.White
        ScreenTip22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip22.ForeColor = System.Drawing.Color.Black
        Me.sAddr2.ScreenTip = ScreenTip22
        Me.sAddr2.Size = New System.Drawing.Size(290, 20)
        Me.sAddr2.StickyLabel = StickyLabel22
        EditBoxStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle22.FadeColor = System.Drawing.Color.White
        EditBoxStyle17.ProgressStyle = ControlProgressStyle22
        Me.sAddr2.Style = EditBoxStyle17
        Me.sAddr2.TabIndex = 5
        '
        'sAddr1
        '
        Me.sAddr1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sAddr1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sAddr1.Description = Nothing
        Me.sAddr1.HintText = ""
        Me.sAddr1.LeftMark.Style = MarkStyle45
        Me.sAddr1.Location = New System.Drawing.Point(119, 144)
        Me.sAddr1.MaxLength = 35
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.ReadOnly = True
        Me.sAddr1.RightMark.Style = MarkStyle46
        ScreenTip23.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip23.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip23.FadeColor = System.Drawing.Color.White
        ScreenTip23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip23.ForeColor = System.Drawing.Color.Black
        Me.sAddr1.ScreenTip = ScreenTip23
        Me.sAddr1.Size = New System.Drawing.Size(290, 20)
        Me.sAddr1.StickyLabel = StickyLabel23
        EditBoxStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle23.FadeColor = System.Drawing.Color.White
        EditBoxStyle18.ProgressStyle = ControlProgressStyle23
        Me.sAddr1.Style = EditBoxStyle18
        Me.sAddr1.TabIndex = 4
        '
        'sContrib
        '
        Me.sContrib.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sContrib.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sContrib.Description = Nothing
        Me.sContrib.HintText = ""
        Me.sContrib.LeftMark.Style = MarkStyle47
        Me.sContrib.Location = New System.Drawing.Point(119, 120)
        Me.sContrib.MaxLength = 9
        Me.sContrib.Name = "sContrib"
        Me.sContrib.ReadOnly = True
        Me.sContrib.RightMark.Style = MarkStyle48
        ScreenTip24.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip24.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip24.FadeColor = System.Drawing.Color.White
        ScreenTip24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip24.ForeColor = System.Drawing.Color.Black
        Me.sContrib.ScreenTip = ScreenTip24
        Me.sContrib.Size = New System.Drawing.Size(89, 20)
        Me.sContrib.StickyLabel = StickyLabel24
        EditBoxStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle24.FadeColor = System.Drawing.Color.White
        EditBoxStyle19.ProgressStyle = ControlProgressStyle24
        Me.sContrib.Style = EditBoxStyle19
        Me.sContrib.TabIndex = 3
        '
        'sSigla
        '
        Me.sSigla.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sSigla.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sSigla.Description = Nothing
        Me.sSigla.HintText = ""
        Me.sSigla.LeftMark.Style = MarkStyle49
        Me.sSigla.Location = New System.Drawing.Point(119, 97)
        Me.sSigla.MaxLength = 35
        Me.sSigla.Name = "sSigla"
        Me.sSigla.ReadOnly = True
        Me.sSigla.RightMark.Style = MarkStyle50
        ScreenTip25.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip25.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip25.FadeColor = System.Drawing.Color.White
        ScreenTip25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip25.ForeColor = System.Drawing.Color.Black
        Me.sSigla.ScreenTip = ScreenTip25
        Me.sSigla.Size = New System.Drawing.Size(290, 20)
        Me.sSigla.StickyLabel = StickyLabel25
        EditBoxStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle25.FadeColor = System.Drawing.Color.White
        EditBoxStyle20.ProgressStyle = ControlProgressStyle25
        Me.sSigla.Style = EditBoxStyle20
        Me.sSigla.TabIndex = 2
        '
        'sCompany1
        '
        Me.sCompany1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sCompany1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sCompany1.Description = Nothing
        Me.sCompany1.HintText = ""
        Me.sCompany1.LeftMark.Style = MarkStyle51
        Me.sCompany1.Location = New System.Drawing.Point(119, 51)
        Me.sCompany1.MaxLength = 35
        Me.sCompany1.Name = "sCompany1"
        Me.sCompany1.ReadOnly = True
        Me.sCompany1.RightMark.Style = MarkStyle52
        ScreenTip26.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip26.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip26.FadeColor = System.Drawing.Color.White
        ScreenTip26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip26.ForeColor = System.Drawing.Color.Black
        Me.sCompany1.ScreenTip = ScreenTip26
        Me.sCompany1.Size = New System.Drawing.Size(289, 20)
        Me.sCompany1.StickyLabel = StickyLabel26
        EditBoxStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle26.FadeColor = System.Drawing.Color.White
        EditBoxStyle21.ProgressStyle = ControlProgressStyle26
        Me.sCompany1.Style = EditBoxStyle21
        Me.sCompany1.TabIndex = 0
        '
        'sCompany2
        '
        Me.sCompany2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sCompany2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sCompany2.Description = Nothing
        Me.sCompany2.HintText = ""
        Me.sCompany2.LeftMark.Style = MarkStyle53
        Me.sCompany2.Location = New System.Drawing.Point(119, 73)
        Me.sCompany2.MaxLength = 35
        Me.sCompany2.Name = "sCompany2"
        Me.sCompany2.ReadOnly = True
        Me.sCompany2.RightMark.Style = MarkStyle54
        ScreenTip27.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip27.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip27.FadeColor = System.Drawing.Color.White
        ScreenTip27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip27.ForeColor = System.Drawing.Color.Black
        Me.sCompany2.ScreenTip = ScreenTip27
        Me.sCompany2.Size = New System.Drawing.Size(289, 20)
        Me.sCompany2.StickyLabel = StickyLabel27
        EditBoxStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle27.FadeColor = System.Drawing.Color.White
        EditBoxStyle22.ProgressStyle = ControlProgressStyle27
        Me.sCompany2.Style = EditBoxStyle22
        Me.sCompany2.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(620, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(202, 28)
        Me.Label22.TabIndex = 42
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(828, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(179, 28)
        Me.Label21.TabIndex = 43
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.CanOverflow = False
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnVerify, Me.btnExtract, Me.btnValida, Me.btnView, Me.btnInventory, Me.btneFactura, Me.btnRecalc, Me.btnMyDocuments, Me.btnExit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(5, 0, 1, 0)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(998, 75)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 44
        Me.ToolStrip1.Text = "SAFT - Opções"
        '
        'btnVerify
        '
        Me.btnVerify.Image = CType(resources.GetObject("btnVerify.Image"), System.Drawing.Image)
        Me.btnVerify.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnVerify.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnVerify.Name = "btnVerify"
        Me.btnVerify.Size = New System.Drawing.Size(62, 72)
        Me.btnVerify.Text = "Verifica"
        Me.btnVerify.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnVerify.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnVerify.ToolTipText = "Verificação básica dos ficheiros usados para criar o SAFT"
        '
        'btnExtract
        '
        Me.btnExtract.Image = CType(resources.GetObject("btnExtract.Image"), System.Drawing.Image)
        Me.btnExtract.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExtract.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExtract.Name = "btnExtract"
        Me.btnExtract.Size = New System.Drawing.Size(52, 72)
        Me.btnExtract.Text = "Extrai"
        Me.btnExtract.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnExtract.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnExtract.ToolTipText = "Extrai um ficheiro SAFT para o período selecionado"
        '
        'btnValida
        '
        Me.btnValida.Image = CType(resources.GetObject("btnValida.Image"), System.Drawing.Image)
        Me.btnValida.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnValida.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnValida.Name = "btnValida"
        Me.btnValida.Size = New System.Drawing.Size(54, 72)
        Me.btnValida.Text = "Valida"
        Me.btnValida.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnValida.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnValida.ToolTipText = "Verifica se um ficheiro SAFT criado está de acordo com as regras do ficheiro XSD"
        '
        'btnView
        '
        Me.btnView.Image = CType(resources.GetObject("btnView.Image"), System.Drawing.Image)
        Me.btnView.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnView.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(52, 72)
        Me.btnView.Text = "XML"
        Me.btnView.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnView.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnView.ToolTipText = "Visualiza o ficheiro XML na pasta Os Meus Documentos"
        '
        'btnInventory
        '
        Me.btnInventory.Image = CType(resources.GetObject("btnInventory.Image"), System.Drawing.Image)
        Me.btnInventory.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnInventory.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnInventory.Name = "btnInventory"
        Me.btnInventory.Size = New System.Drawing.Size(79, 72)
        Me.btnInventory.Text = "Inventário"
        Me.btnInventory.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnInventory.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnInventory.ToolTipText = "Cria o ficheiro de Inventério a enviar à Autoridade Tributária"
        '
        'btneFactura
        '
        Me.btneFactura.Image = CType(resources.GetObject("btneFactura.Image"), System.Drawing.Image)
        Me.btneFactura.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btneFactura.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btneFactura.Name = "btneFactura"
        Me.btneFactura.Size = New System.Drawing.Size(67, 72)
        Me.btneFactura.Text = "e-Fatura"
        Me.btneFactura.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btneFactura.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btneFactura.ToolTipText = "Acesso ao site do e-Fatura da Autoridade Tributária"
        '
        'btnRecalc
        '
        Me.btnRecalc.Image = CType(resources.GetObject("btnRecalc.Image"), System.Drawing.Image)
        Me.btnRecalc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRecalc.Name = "btnRecalc"
        Me.btnRecalc.Size = New System.Drawing.Size(56, 72)
        Me.btnRecalc.Text = "Recalc"
        Me.btnRecalc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRecalc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnRecalc.ToolTipText = "Recalcula e Verifica o ficheiro de  Orçamentos"
        '
        'btnMyDocuments
        '
        Me.btnMyDocuments.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMyDocuments.Image = CType(resources.GetObject("btnMyDocuments.Image"), System.Drawing.Image)
        Me.btnMyDocuments.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnMyDocuments.Name = "btnMyDocuments"
        Me.btnMyDocuments.Size = New System.Drawing.Size(63, 72)
        Me.btnMyDocuments.Text = "My Docs"
        Me.btnMyDocuments.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMyDocuments.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnMyDocuments.ToolTipText = "Abre a pasta Os Meus Documentos"
        '
        'btnExit
        '
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(52, 72)
        Me.btnExit.Text = "Saída"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnExit.ToolTipText = "Saída deste programa"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 23)
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Barlow Condensed", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkRed
        Me.Label20.Location = New System.Drawing.Point(341, 44)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 23)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "Diferença"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(253, 124)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(65, 30)
        Me.btnOK.TabIndex = 34
        Me.btnOK.Text = "Continua"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage3.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage3
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Label9)
        Me.NicePanel2.Controls.Add(Me.Label8)
        Me.NicePanel2.Controls.Add(Me.Label7)
        Me.NicePanel2.Controls.Add(Me.sNumDoc_Rec)
        Me.NicePanel2.Controls.Add(Me.sNumDoc_Conf)
        Me.NicePanel2.Controls.Add(Me.sNumDoc_Inv)
        Me.NicePanel2.Controls.Add(Me.sTotCredit_Rec)
        Me.NicePanel2.Controls.Add(Me.sTotDebit_Rec)
        Me.NicePanel2.Controls.Add(Me.sTotCredit_Conf)
        Me.NicePanel2.Controls.Add(Me.sTotDebit_Conf)
        Me.NicePanel2.Controls.Add(Me.sTotCredit_Inv)
        Me.NicePanel2.Controls.Add(Me.sTotDebit_Inv)
        Me.NicePanel2.Controls.Add(Me.btnOK)
        Me.NicePanel2.Controls.Add(Me.Label20)
        Me.NicePanel2.Controls.Add(Me.sDiff)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage5
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage6.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage6
        Me.NicePanel2.HeaderText = "Totais de Controlo"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(471, 143)
        Me.NicePanel2.MouseMoveTarget = CType(1, PureComponents.NicePanel.MouseMoveTarget)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(465, 166)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle3.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = CType(0, PureComponents.NicePanel.Shape)
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel2.Style = PanelStyle3
        Me.NicePanel2.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(8, 94)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 20)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Recibos"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(8, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 20)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Docs Conferência"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(8, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 20)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "Docs Faturação"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sNumDoc_Rec
        '
        Me.sNumDoc_Rec.AcceptsTab = True
        Me.sNumDoc_Rec.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sNumDoc_Rec.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sNumDoc_Rec.Description = Nothing
        Me.sNumDoc_Rec.HintText = ""
        Me.sNumDoc_Rec.LeftMark.Style = MarkStyle55
        Me.sNumDoc_Rec.Location = New System.Drawing.Point(106, 95)
        Me.sNumDoc_Rec.Name = "sNumDoc_Rec"
        Me.sNumDoc_Rec.ReadOnly = True
        Me.sNumDoc_Rec.RightMark.Style = MarkStyle56
        ScreenTip28.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip28.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip28.FadeColor = System.Drawing.Color.White
        ScreenTip28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip28.ForeColor = System.Drawing.Color.Black
        Me.sNumDoc_Rec.ScreenTip = ScreenTip28
        Me.sNumDoc_Rec.Size = New System.Drawing.Size(43, 20)
        Me.sNumDoc_Rec.StickyLabel = StickyLabel28
        EditBoxStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle28.FadeColor = System.Drawing.Color.White
        EditBoxStyle23.ProgressStyle = ControlProgressStyle28
        Me.sNumDoc_Rec.Style = EditBoxStyle23
        Me.sNumDoc_Rec.TabIndex = 48
        Me.sNumDoc_Rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sNumDoc_Conf
        '
        Me.sNumDoc_Conf.AcceptsTab = True
        Me.sNumDoc_Conf.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sNumDoc_Conf.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sNumDoc_Conf.Description = Nothing
        Me.sNumDoc_Conf.HintText = ""
        Me.sNumDoc_Conf.LeftMark.Style = MarkStyle57
        Me.sNumDoc_Conf.Location = New System.Drawing.Point(106, 69)
        Me.sNumDoc_Conf.Name = "sNumDoc_Conf"
        Me.sNumDoc_Conf.ReadOnly = True
        Me.sNumDoc_Conf.RightMark.Style = MarkStyle58
        ScreenTip29.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip29.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip29.FadeColor = System.Drawing.Color.White
        ScreenTip29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip29.ForeColor = System.Drawing.Color.Black
        Me.sNumDoc_Conf.ScreenTip = ScreenTip29
        Me.sNumDoc_Conf.Size = New System.Drawing.Size(43, 20)
        Me.sNumDoc_Conf.StickyLabel = StickyLabel29
        EditBoxStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle29.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle29.FadeColor = System.Drawing.Color.White
        EditBoxStyle24.ProgressStyle = ControlProgressStyle29
        Me.sNumDoc_Conf.Style = EditBoxStyle24
        Me.sNumDoc_Conf.TabIndex = 47
        Me.sNumDoc_Conf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sNumDoc_Inv
        '
        Me.sNumDoc_Inv.AcceptsTab = True
        Me.sNumDoc_Inv.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sNumDoc_Inv.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sNumDoc_Inv.Description = Nothing
        Me.sNumDoc_Inv.HintText = ""
        Me.sNumDoc_Inv.LeftMark.Style = MarkStyle59
        Me.sNumDoc_Inv.Location = New System.Drawing.Point(106, 44)
        Me.sNumDoc_Inv.Name = "sNumDoc_Inv"
        Me.sNumDoc_Inv.ReadOnly = True
        Me.sNumDoc_Inv.RightMark.Style = MarkStyle60
        ScreenTip30.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip30.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip30.FadeColor = System.Drawing.Color.White
        ScreenTip30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip30.ForeColor = System.Drawing.Color.Black
        Me.sNumDoc_Inv.ScreenTip = ScreenTip30
        Me.sNumDoc_Inv.Size = New System.Drawing.Size(43, 20)
        Me.sNumDoc_Inv.StickyLabel = StickyLabel30
        EditBoxStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle30.FadeColor = System.Drawing.Color.White
        EditBoxStyle25.ProgressStyle = ControlProgressStyle30
        Me.sNumDoc_Inv.Style = EditBoxStyle25
        Me.sNumDoc_Inv.TabIndex = 46
        Me.sNumDoc_Inv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sTotCredit_Rec
        '
        Me.sTotCredit_Rec.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sTotCredit_Rec.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sTotCredit_Rec.Description = Nothing
        Me.sTotCredit_Rec.HintText = ""
        Me.sTotCredit_Rec.LeftMark.Style = MarkStyle61
        Me.sTotCredit_Rec.Location = New System.Drawing.Point(248, 91)
        Me.sTotCredit_Rec.Name = "sTotCredit_Rec"
        Me.sTotCredit_Rec.ReadOnly = True
        Me.sTotCredit_Rec.RightMark.Style = MarkStyle62
        ScreenTip31.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip31.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip31.FadeColor = System.Drawing.Color.White
        ScreenTip31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip31.ForeColor = System.Drawing.Color.Black
        Me.sTotCredit_Rec.ScreenTip = ScreenTip31
        Me.sTotCredit_Rec.Size = New System.Drawing.Size(87, 20)
        Me.sTotCredit_Rec.StickyLabel = StickyLabel31
        EditBoxStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle31.FadeColor = System.Drawing.Color.White
        EditBoxStyle26.ProgressStyle = ControlProgressStyle31
        Me.sTotCredit_Rec.Style = EditBoxStyle26
        Me.sTotCredit_Rec.TabIndex = 45
        Me.sTotCredit_Rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sTotDebit_Rec
        '
        Me.sTotDebit_Rec.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sTotDebit_Rec.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sTotDebit_Rec.Description = Nothing
        Me.sTotDebit_Rec.HintText = ""
        Me.sTotDebit_Rec.LeftMark.Style = MarkStyle63
        Me.sTotDebit_Rec.Location = New System.Drawing.Point(155, 94)
        Me.sTotDebit_Rec.Name = "sTotDebit_Rec"
        Me.sTotDebit_Rec.ReadOnly = True
        Me.sTotDebit_Rec.RightMark.Style = MarkStyle64
        ScreenTip32.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip32.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip32.FadeColor = System.Drawing.Color.White
        ScreenTip32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip32.ForeColor = System.Drawing.Color.Black
        Me.sTotDebit_Rec.ScreenTip = ScreenTip32
        Me.sTotDebit_Rec.Size = New System.Drawing.Size(87, 20)
        Me.sTotDebit_Rec.StickyLabel = StickyLabel32
        EditBoxStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle32.FadeColor = System.Drawing.Color.White
        EditBoxStyle27.ProgressStyle = ControlProgressStyle32
        Me.sTotDebit_Rec.Style = EditBoxStyle27
        Me.sTotDebit_Rec.TabIndex = 44
        Me.sTotDebit_Rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sTotCredit_Conf
        '
        Me.sTotCredit_Conf.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sTotCredit_Conf.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sTotCredit_Conf.Description = Nothing
        Me.sTotCredit_Conf.HintText = ""
        Me.sTotCredit_Conf.LeftMark.Style = MarkStyle65
        Me.sTotCredit_Conf.Location = New System.Drawing.Point(248, 66)
        Me.sTotCredit_Conf.Name = "sTotCredit_Conf"
        Me.sTotCredit_Conf.ReadOnly = True
        Me.sTotCredit_Conf.RightMark.Style = MarkStyle66
        ScreenTip33.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip33.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip33.FadeColor = System.Drawing.Color.White
        ScreenTip33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip33.ForeColor = System.Drawing.Color.Black
        Me.sTotCredit_Conf.ScreenTip = ScreenTip33
        Me.sTotCredit_Conf.Size = New System.Drawing.Size(87, 20)
        Me.sTotCredit_Conf.StickyLabel = StickyLabel33
        EditBoxStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle33.FadeColor = System.Drawing.Color.White
        EditBoxStyle28.ProgressStyle = ControlProgressStyle33
        Me.sTotCredit_Conf.Style = EditBoxStyle28
        Me.sTotCredit_Conf.TabIndex = 43
        Me.sTotCredit_Conf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sTotDebit_Conf
        '
        Me.sTotDebit_Conf.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sTotDebit_Conf.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sTotDebit_Conf.Description = Nothing
        Me.sTotDebit_Conf.HintText = ""
        Me.sTotDebit_Conf.LeftMark.Style = MarkStyle67
        Me.sTotDebit_Conf.Location = New System.Drawing.Point(155, 69)
        Me.sTotDebit_Conf.Name = "sTotDebit_Conf"
        Me.sTotDebit_Conf.ReadOnly = True
        Me.sTotDebit_Conf.RightMark.Style = MarkStyle68
        ScreenTip34.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip34.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip34.FadeColor = System.Drawing.Color.White
        ScreenTip34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip34.ForeColor = System.Drawing.Color.Black
        Me.sTotDebit_Conf.ScreenTip = ScreenTip34
        Me.sTotDebit_Conf.Size = New System.Drawing.Size(87, 20)
        Me.sTotDebit_Conf.StickyLabel = StickyLabel34
        EditBoxStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle34.FadeColor = System.Drawing.Color.White
        EditBoxStyle29.ProgressStyle = ControlProgressStyle34
        Me.sTotDebit_Conf.Style = EditBoxStyle29
        Me.sTotDebit_Conf.TabIndex = 42
        Me.sTotDebit_Conf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sTotCredit_Inv
        '
        Me.sTotCredit_Inv.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sTotCredit_Inv.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sTotCredit_Inv.Description = Nothing
        Me.sTotCredit_Inv.HintText = ""
        Me.sTotCredit_Inv.LeftMark.Style = MarkStyle69
        Me.sTotCredit_Inv.Location = New System.Drawing.Point(248, 41)
        Me.sTotCredit_Inv.Name = "sTotCredit_Inv"
        Me.sTotCredit_Inv.ReadOnly = True
        Me.sTotCredit_Inv.RightMark.Style = MarkStyle70
        ScreenTip35.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip35.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip35.FadeColor = System.Drawing.Color.White
        ScreenTip35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip35.ForeColor = System.Drawing.Color.Black
        Me.sTotCredit_Inv.ScreenTip = ScreenTip35
        Me.sTotCredit_Inv.Size = New System.Drawing.Size(87, 20)
        Me.sTotCredit_Inv.StickyLabel = StickyLabel35
        EditBoxStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle35.FadeColor = System.Drawing.Color.White
        EditBoxStyle30.ProgressStyle = ControlProgressStyle35
        Me.sTotCredit_Inv.Style = EditBoxStyle30
        Me.sTotCredit_Inv.TabIndex = 41
        Me.sTotCredit_Inv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sTotDebit_Inv
        '
        Me.sTotDebit_Inv.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sTotDebit_Inv.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sTotDebit_Inv.Description = Nothing
        Me.sTotDebit_Inv.HintText = ""
        Me.sTotDebit_Inv.LeftMark.Style = MarkStyle71
        Me.sTotDebit_Inv.Location = New System.Drawing.Point(155, 44)
        Me.sTotDebit_Inv.Name = "sTotDebit_Inv"
        Me.sTotDebit_Inv.ReadOnly = True
        Me.sTotDebit_Inv.RightMark.Style = MarkStyle72
        ScreenTip36.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip36.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip36.FadeColor = System.Drawing.Color.White
        ScreenTip36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip36.ForeColor = System.Drawing.Color.Black
        Me.sTotDebit_Inv.ScreenTip = ScreenTip36
        Me.sTotDebit_Inv.Size = New System.Drawing.Size(87, 20)
        Me.sTotDebit_Inv.StickyLabel = StickyLabel36
        EditBoxStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle36.FadeColor = System.Drawing.Color.White
        EditBoxStyle31.ProgressStyle = ControlProgressStyle36
        Me.sTotDebit_Inv.Style = EditBoxStyle31
        Me.sTotDebit_Inv.TabIndex = 40
        Me.sTotDebit_Inv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sDiff
        '
        Me.sDiff.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sDiff.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sDiff.Description = Nothing
        Me.sDiff.HintText = ""
        Me.sDiff.LeftMark.Style = MarkStyle73
        Me.sDiff.Location = New System.Drawing.Point(378, 47)
        Me.sDiff.Name = "sDiff"
        Me.sDiff.ReadOnly = True
        Me.sDiff.RightMark.Style = MarkStyle74
        ScreenTip37.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip37.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip37.FadeColor = System.Drawing.Color.White
        ScreenTip37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip37.ForeColor = System.Drawing.Color.Black
        Me.sDiff.ScreenTip = ScreenTip37
        Me.sDiff.Size = New System.Drawing.Size(71, 20)
        Me.sDiff.StickyLabel = StickyLabel37
        EditBoxStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle37.FadeColor = System.Drawing.Color.White
        EditBoxStyle32.ProgressStyle = ControlProgressStyle37
        Me.sDiff.Style = EditBoxStyle32
        Me.sDiff.TabIndex = 11
        Me.sDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PCFN01_Main_Ver4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(998, 708)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.fg)
        Me.Controls.Add(Me.sLog)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "PCFN01_Main_Ver4"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "L2000 SAFT-PT II"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.fg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.sInvFileName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sYearInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sRound, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sWebsite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSaftId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFich, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sReg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sReg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCapMoe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCapital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContrib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSigla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCompany1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCompany2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.sNumDoc_Rec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNumDoc_Conf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNumDoc_Inv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotCredit_Rec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotDebit_Rec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotCredit_Conf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotDebit_Conf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotCredit_Inv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotDebit_Inv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDiff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
