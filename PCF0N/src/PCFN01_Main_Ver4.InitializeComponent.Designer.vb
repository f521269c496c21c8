Partial Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFN01_Main_Ver4))
        Dim ContainerImage10 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage11 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim MarkStyle103 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle104 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip35 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel35 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle35 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle35 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle105 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle106 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip36 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel36 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle36 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle36 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim Mark35 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle107 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark36 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle108 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip37 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel37 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim ComboBoxStyle33 As PureComponents.EntrySet.Controls.ComboBoxStyle = New PureComponents.EntrySet.Controls.ComboBoxStyle
        Dim ComboBoxStyleList33 As PureComponents.EntrySet.Controls.ComboBoxStyleList = New PureComponents.EntrySet.Controls.ComboBoxStyleList
        Dim ComboBoxStyleListItem33 As PureComponents.EntrySet.Controls.ComboBoxStyleListItem = New PureComponents.EntrySet.Controls.ComboBoxStyleListItem
        Dim ControlProgressStyle37 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim ContainerImage11 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage12 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage13 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Mark37 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle109 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark38 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle110 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip38 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel38 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim ComboBoxStyle34 As PureComponents.EntrySet.Controls.ComboBoxStyle = New PureComponents.EntrySet.Controls.ComboBoxStyle
        Dim ComboBoxStyleList34 As PureComponents.EntrySet.Controls.ComboBoxStyleList = New PureComponents.EntrySet.Controls.ComboBoxStyleList
        Dim ComboBoxStyleListItem34 As PureComponents.EntrySet.Controls.ComboBoxStyleListItem = New PureComponents.EntrySet.Controls.ComboBoxStyleListItem
        Dim ControlProgressStyle38 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle111 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle112 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip39 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel39 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle37 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle39 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle113 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle114 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip40 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel40 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle38 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle40 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle115 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle116 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip41 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel41 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle39 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle41 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle117 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle118 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip42 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel42 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle40 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle42 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle119 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle120 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip43 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel43 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle41 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle43 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim Mark39 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle121 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark40 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle122 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip44 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel44 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim ComboBoxStyle35 As PureComponents.EntrySet.Controls.ComboBoxStyle = New PureComponents.EntrySet.Controls.ComboBoxStyle
        Dim ComboBoxStyleList35 As PureComponents.EntrySet.Controls.ComboBoxStyleList = New PureComponents.EntrySet.Controls.ComboBoxStyleList
        Dim ComboBoxStyleListItem35 As PureComponents.EntrySet.Controls.ComboBoxStyleListItem = New PureComponents.EntrySet.Controls.ComboBoxStyleListItem
        Dim ControlProgressStyle44 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim Mark41 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle123 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark42 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle124 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip45 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel45 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim DatePickerStyle4 As PureComponents.EntrySet.Controls.DatePickerStyle = New PureComponents.EntrySet.Controls.DatePickerStyle
        Dim DatePickerCalendarStyle4 As PureComponents.EntrySet.Controls.DatePickerCalendarStyle = New PureComponents.EntrySet.Controls.DatePickerCalendarStyle
        Dim ControlProgressStyle45 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim Mark43 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle125 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark44 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle126 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip46 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel46 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim DatePickerStyle5 As PureComponents.EntrySet.Controls.DatePickerStyle = New PureComponents.EntrySet.Controls.DatePickerStyle
        Dim DatePickerCalendarStyle5 As PureComponents.EntrySet.Controls.DatePickerCalendarStyle = New PureComponents.EntrySet.Controls.DatePickerCalendarStyle
        Dim ControlProgressStyle46 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle127 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle128 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip47 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel47 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle42 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle47 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle129 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle130 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip48 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel48 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle43 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle48 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle131 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle132 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip49 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel49 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle44 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle49 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle133 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle134 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip50 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel50 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle45 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle50 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle135 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle136 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip51 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel51 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle46 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle51 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle137 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle138 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip52 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel52 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle47 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle52 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle139 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle140 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip53 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel53 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle48 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle53 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle141 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle142 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip54 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel54 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle49 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle54 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle143 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle144 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip55 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel55 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle50 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle55 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle145 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle146 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip56 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel56 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle51 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle56 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle147 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle148 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip57 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel57 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle52 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle57 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle149 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle150 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip58 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel58 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle53 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle58 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle151 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle152 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip59 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel59 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle54 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle59 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle153 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle154 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip60 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel60 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle55 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle60 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle155 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle156 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip61 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel61 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle56 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle61 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim ContainerImage12 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage14 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage15 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim MarkStyle157 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle158 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip62 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel62 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle57 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle62 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle159 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle160 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip63 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel63 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle58 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle63 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle161 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle162 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip64 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel64 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle59 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle64 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle163 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle164 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip65 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel65 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle60 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle65 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle165 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle166 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip66 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel66 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle61 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle66 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle167 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle168 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip67 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel67 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle62 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle67 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle169 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle170 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip68 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel68 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle63 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle68 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle171 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle172 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip69 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel69 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle64 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle69 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle173 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle174 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip70 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel70 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle65 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle70 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle175 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle176 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip71 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel71 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle66 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle71 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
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
        Me.btnCancelInv.Text = "Cancela"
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
        Me.ToolTip1.SetToolTip(Me.Label35, "Este é o nome do ficheiro de Inventário" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a enviar à Autoridade Tributária que é" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "colocado na pasta ""Os Meus Documentos""")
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
        Me.btnGeraInv.Text = "Gera"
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
        Me.btnFechar.Text = "Fecha"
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
        Me.fg.ColumnInfo = "10,1,0,0,0,85,Columns:1{Width:138;}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:146;}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:151;}" & Global.Microsoft.VisualBasic.ChrW(9) & "4{Width:116;}" & Global.Microsoft.VisualBasic.ChrW(9)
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
        ContainerImage10.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage10.Image = Nothing
        ContainerImage10.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage10.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage10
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
        HeaderImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage10.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage10
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage11.ClipArt = PureComponents.NicePanel.ImageClipArt.SystemRosette
        HeaderImage11.Image = Nothing
        Me.NicePanel3.HeaderImage = HeaderImage11
        Me.NicePanel3.HeaderText = "Extracção do Inventário de Fim do Ano"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(491, 101)
        Me.NicePanel3.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Form
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(417, 403)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Squared
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel3.Style = PanelStyle3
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
        Me.sInvFileName.LeftMark.Style = MarkStyle103
        Me.sInvFileName.Location = New System.Drawing.Point(10, 307)
        Me.sInvFileName.MaxLength = 35
        Me.sInvFileName.Name = "sInvFileName"
        Me.sInvFileName.ReadOnly = True
        Me.sInvFileName.RightMark.Style = MarkStyle104
        ScreenTip35.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip35.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip35.FadeColor = System.Drawing.Color.White
        ScreenTip35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip35.ForeColor = System.Drawing.Color.Black
        Me.sInvFileName.ScreenTip = ScreenTip35
        Me.sInvFileName.Size = New System.Drawing.Size(387, 20)
        Me.sInvFileName.StickyLabel = StickyLabel35
        EditBoxStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle35.FadeColor = System.Drawing.Color.White
        EditBoxStyle35.ProgressStyle = ControlProgressStyle35
        Me.sInvFileName.Style = EditBoxStyle35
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
        Me.sExclude.LeftMark.Style = MarkStyle105
        Me.sExclude.Location = New System.Drawing.Point(10, 260)
        Me.sExclude.MaxLength = 35
        Me.sExclude.Name = "sExclude"
        Me.sExclude.RightMark.Style = MarkStyle106
        ScreenTip36.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip36.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip36.FadeColor = System.Drawing.Color.White
        ScreenTip36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip36.ForeColor = System.Drawing.Color.Black
        Me.sExclude.ScreenTip = ScreenTip36
        Me.sExclude.Size = New System.Drawing.Size(387, 20)
        Me.sExclude.StickyLabel = StickyLabel36
        EditBoxStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle36.FadeColor = System.Drawing.Color.White
        EditBoxStyle36.ProgressStyle = ControlProgressStyle36
        Me.sExclude.Style = EditBoxStyle36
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
        Mark35.Style = MarkStyle107
        Me.sYearInv.LeftMark = Mark35
        Me.sYearInv.Location = New System.Drawing.Point(186, 34)
        Me.sYearInv.Name = "sYearInv"
        Mark36.Style = MarkStyle108
        Me.sYearInv.RightMark = Mark36
        ScreenTip37.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip37.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip37.FadeColor = System.Drawing.Color.White
        ScreenTip37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip37.ForeColor = System.Drawing.Color.Black
        Me.sYearInv.ScreenTip = ScreenTip37
        Me.sYearInv.Size = New System.Drawing.Size(78, 20)
        Me.sYearInv.StickyLabel = StickyLabel37
        ComboBoxStyleList33.ItemStyle = ComboBoxStyleListItem33
        ComboBoxStyle33.ListStyle = ComboBoxStyleList33
        ControlProgressStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle37.FadeColor = System.Drawing.Color.White
        ComboBoxStyle33.ProgressStyle = ControlProgressStyle37
        Me.sYearInv.Style = ComboBoxStyle33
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
        ContainerImage11.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage11.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage11.Image = Nothing
        ContainerImage11.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage11.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage11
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
        HeaderImage12.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage12.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage12
        Me.NicePanel1.FooterText = ""
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage13.ClipArt = PureComponents.NicePanel.ImageClipArt.SystemRosette
        HeaderImage13.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage13
        Me.NicePanel1.HeaderText = "Dados da Empresa"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 83)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(426, 619)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.Squared
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle7.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle4.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel1.Style = PanelStyle4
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
        Mark37.Style = MarkStyle109
        Me.sRound.LeftMark = Mark37
        Me.sRound.Location = New System.Drawing.Point(119, 518)
        Me.sRound.Name = "sRound"
        Mark38.Style = MarkStyle110
        Me.sRound.RightMark = Mark38
        ScreenTip38.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip38.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip38.FadeColor = System.Drawing.Color.White
        ScreenTip38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip38.ForeColor = System.Drawing.Color.Black
        Me.sRound.ScreenTip = ScreenTip38
        Me.sRound.Size = New System.Drawing.Size(40, 20)
        Me.sRound.StickyLabel = StickyLabel38
        ComboBoxStyleList34.ItemStyle = ComboBoxStyleListItem34
        ComboBoxStyle34.ListStyle = ComboBoxStyleList34
        ControlProgressStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle38.FadeColor = System.Drawing.Color.White
        ComboBoxStyle34.ProgressStyle = ControlProgressStyle38
        Me.sRound.Style = ComboBoxStyle34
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
        Me.sWebsite.LeftMark.Style = MarkStyle111
        Me.sWebsite.Location = New System.Drawing.Point(119, 333)
        Me.sWebsite.MaxLength = 50
        Me.sWebsite.Name = "sWebsite"
        Me.sWebsite.ReadOnly = True
        Me.sWebsite.RightMark.Style = MarkStyle112
        ScreenTip39.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip39.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip39.FadeColor = System.Drawing.Color.White
        ScreenTip39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip39.ForeColor = System.Drawing.Color.Black
        Me.sWebsite.ScreenTip = ScreenTip39
        Me.sWebsite.Size = New System.Drawing.Size(290, 20)
        Me.sWebsite.StickyLabel = StickyLabel39
        EditBoxStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle39.FadeColor = System.Drawing.Color.White
        EditBoxStyle37.ProgressStyle = ControlProgressStyle39
        Me.sWebsite.Style = EditBoxStyle37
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
        Me.sSaftId.LeftMark.Style = MarkStyle113
        Me.sSaftId.Location = New System.Drawing.Point(119, 358)
        Me.sSaftId.MaxLength = 40
        Me.sSaftId.Name = "sSaftId"
        Me.sSaftId.ReadOnly = True
        Me.sSaftId.RightMark.Style = MarkStyle114
        ScreenTip40.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip40.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip40.FadeColor = System.Drawing.Color.White
        ScreenTip40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip40.ForeColor = System.Drawing.Color.Black
        Me.sSaftId.ScreenTip = ScreenTip40
        Me.sSaftId.Size = New System.Drawing.Size(150, 20)
        Me.sSaftId.StickyLabel = StickyLabel40
        EditBoxStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle40.FadeColor = System.Drawing.Color.White
        EditBoxStyle38.ProgressStyle = ControlProgressStyle40
        Me.sSaftId.Style = EditBoxStyle38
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
        Me.sPostal.LeftMark.Style = MarkStyle115
        Me.sPostal.Location = New System.Drawing.Point(119, 239)
        Me.sPostal.MaxLength = 8
        Me.sPostal.Name = "sPostal"
        Me.sPostal.ReadOnly = True
        Me.sPostal.RightMark.Style = MarkStyle116
        ScreenTip41.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip41.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip41.FadeColor = System.Drawing.Color.White
        ScreenTip41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip41.ForeColor = System.Drawing.Color.Black
        Me.sPostal.ScreenTip = ScreenTip41
        Me.sPostal.Size = New System.Drawing.Size(87, 20)
        Me.sPostal.StickyLabel = StickyLabel41
        EditBoxStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle41.FadeColor = System.Drawing.Color.White
        EditBoxStyle39.ProgressStyle = ControlProgressStyle41
        Me.sPostal.Style = EditBoxStyle39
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
        Me.sCity.LeftMark.Style = MarkStyle117
        Me.sCity.Location = New System.Drawing.Point(119, 215)
        Me.sCity.MaxLength = 40
        Me.sCity.Name = "sCity"
        Me.sCity.ReadOnly = True
        Me.sCity.RightMark.Style = MarkStyle118
        ScreenTip42.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip42.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip42.FadeColor = System.Drawing.Color.White
        ScreenTip42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip42.ForeColor = System.Drawing.Color.Black
        Me.sCity.ScreenTip = ScreenTip42
        Me.sCity.Size = New System.Drawing.Size(290, 20)
        Me.sCity.StickyLabel = StickyLabel42
        EditBoxStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle42.FadeColor = System.Drawing.Color.White
        EditBoxStyle40.ProgressStyle = ControlProgressStyle42
        Me.sCity.Style = EditBoxStyle40
        Me.sCity.TabIndex = 7
        '
        'sPath
        '
        Me.sPath.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sPath.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sPath.Description = Nothing
        Me.sPath.HintText = ""
        Me.sPath.LeftMark.Style = MarkStyle119
        Me.sPath.Location = New System.Drawing.Point(119, 449)
        Me.sPath.MaxLength = 80
        Me.sPath.Name = "sPath"
        Me.sPath.RightMark.Style = MarkStyle120
        ScreenTip43.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip43.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip43.FadeColor = System.Drawing.Color.White
        ScreenTip43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip43.ForeColor = System.Drawing.Color.Black
        Me.sPath.ScreenTip = ScreenTip43
        Me.sPath.Size = New System.Drawing.Size(267, 20)
        Me.sPath.StickyLabel = StickyLabel43
        EditBoxStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle43.FadeColor = System.Drawing.Color.White
        EditBoxStyle41.ProgressStyle = ControlProgressStyle43
        Me.sPath.Style = EditBoxStyle41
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
        Mark39.Style = MarkStyle121
        Me.sAno.LeftMark = Mark39
        Me.sAno.Location = New System.Drawing.Point(119, 470)
        Me.sAno.Name = "sAno"
        Mark40.Style = MarkStyle122
        Me.sAno.RightMark = Mark40
        ScreenTip44.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip44.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip44.FadeColor = System.Drawing.Color.White
        ScreenTip44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip44.ForeColor = System.Drawing.Color.Black
        Me.sAno.ScreenTip = ScreenTip44
        Me.sAno.Size = New System.Drawing.Size(87, 20)
        Me.sAno.StickyLabel = StickyLabel44
        ComboBoxStyleList35.ItemStyle = ComboBoxStyleListItem35
        ComboBoxStyle35.ListStyle = ComboBoxStyleList35
        ControlProgressStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle44.FadeColor = System.Drawing.Color.White
        ComboBoxStyle35.ProgressStyle = ControlProgressStyle44
        Me.sAno.Style = ComboBoxStyle35
        Me.sAno.TabIndex = 20
        '
        'sDt2
        '
        Me.sDt2.Description = Nothing
        Mark41.Style = MarkStyle123
        Me.sDt2.LeftMark = Mark41
        Me.sDt2.Location = New System.Drawing.Point(233, 495)
        Me.sDt2.Name = "sDt2"
        Me.sDt2.ReadOnly = True
        Mark42.Style = MarkStyle124
        Me.sDt2.RightMark = Mark42
        ScreenTip45.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip45.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip45.FadeColor = System.Drawing.Color.White
        ScreenTip45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip45.ForeColor = System.Drawing.Color.Black
        Me.sDt2.ScreenTip = ScreenTip45
        Me.sDt2.Size = New System.Drawing.Size(110, 20)
        Me.sDt2.StickyLabel = StickyLabel45
        DatePickerCalendarStyle4.BackColor = System.Drawing.SystemColors.Window
        DatePickerCalendarStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DatePickerStyle4.CalendarStyle = DatePickerCalendarStyle4
        ControlProgressStyle45.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle45.FadeColor = System.Drawing.Color.White
        DatePickerStyle4.ProgressStyle = ControlProgressStyle45
        Me.sDt2.Style = DatePickerStyle4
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
        Mark43.Style = MarkStyle125
        Me.sDt1.LeftMark = Mark43
        Me.sDt1.Location = New System.Drawing.Point(120, 495)
        Me.sDt1.Name = "sDt1"
        Me.sDt1.ReadOnly = True
        Mark44.Style = MarkStyle126
        Me.sDt1.RightMark = Mark44
        ScreenTip46.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip46.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip46.FadeColor = System.Drawing.Color.White
        ScreenTip46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip46.ForeColor = System.Drawing.Color.Black
        Me.sDt1.ScreenTip = ScreenTip46
        Me.sDt1.Size = New System.Drawing.Size(110, 20)
        Me.sDt1.StickyLabel = StickyLabel46
        DatePickerCalendarStyle5.BackColor = System.Drawing.SystemColors.Window
        DatePickerCalendarStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DatePickerStyle5.CalendarStyle = DatePickerCalendarStyle5
        ControlProgressStyle46.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle46.FadeColor = System.Drawing.Color.White
        DatePickerStyle5.ProgressStyle = ControlProgressStyle46
        Me.sDt1.Style = DatePickerStyle5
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
        Me.sFich.LeftMark.Style = MarkStyle127
        Me.sFich.Location = New System.Drawing.Point(18, 565)
        Me.sFich.Name = "sFich"
        Me.sFich.RightMark.Style = MarkStyle128
        ScreenTip47.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip47.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip47.FadeColor = System.Drawing.Color.White
        ScreenTip47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip47.ForeColor = System.Drawing.Color.Black
        Me.sFich.ScreenTip = ScreenTip47
        Me.sFich.Size = New System.Drawing.Size(390, 20)
        Me.sFich.StickyLabel = StickyLabel47
        EditBoxStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle47.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle47.FadeColor = System.Drawing.Color.White
        EditBoxStyle42.ProgressStyle = ControlProgressStyle47
        Me.sFich.Style = EditBoxStyle42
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
        Me.sReg2.LeftMark.Style = MarkStyle129
        Me.sReg2.Location = New System.Drawing.Point(119, 427)
        Me.sReg2.MaxLength = 35
        Me.sReg2.Name = "sReg2"
        Me.sReg2.ReadOnly = True
        Me.sReg2.RightMark.Style = MarkStyle130
        ScreenTip48.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip48.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip48.FadeColor = System.Drawing.Color.White
        ScreenTip48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip48.ForeColor = System.Drawing.Color.Black
        Me.sReg2.ScreenTip = ScreenTip48
        Me.sReg2.Size = New System.Drawing.Size(290, 20)
        Me.sReg2.StickyLabel = StickyLabel48
        EditBoxStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle48.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle48.FadeColor = System.Drawing.Color.White
        EditBoxStyle43.ProgressStyle = ControlProgressStyle48
        Me.sReg2.Style = EditBoxStyle43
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
        Me.sReg1.LeftMark.Style = MarkStyle131
        Me.sReg1.Location = New System.Drawing.Point(119, 404)
        Me.sReg1.MaxLength = 35
        Me.sReg1.Name = "sReg1"
        Me.sReg1.ReadOnly = True
        Me.sReg1.RightMark.Style = MarkStyle132
        ScreenTip49.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip49.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip49.FadeColor = System.Drawing.Color.White
        ScreenTip49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip49.ForeColor = System.Drawing.Color.Black
        Me.sReg1.ScreenTip = ScreenTip49
        Me.sReg1.Size = New System.Drawing.Size(290, 20)
        Me.sReg1.StickyLabel = StickyLabel49
        EditBoxStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle49.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle49.FadeColor = System.Drawing.Color.White
        EditBoxStyle44.ProgressStyle = ControlProgressStyle49
        Me.sReg1.Style = EditBoxStyle44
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
        Me.sCapMoe.LeftMark.Style = MarkStyle133
        Me.sCapMoe.Location = New System.Drawing.Point(221, 382)
        Me.sCapMoe.Name = "sCapMoe"
        Me.sCapMoe.ReadOnly = True
        Me.sCapMoe.RightMark.Style = MarkStyle134
        ScreenTip50.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip50.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip50.FadeColor = System.Drawing.Color.White
        ScreenTip50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip50.ForeColor = System.Drawing.Color.Black
        Me.sCapMoe.ScreenTip = ScreenTip50
        Me.sCapMoe.Size = New System.Drawing.Size(48, 20)
        Me.sCapMoe.StickyLabel = StickyLabel50
        EditBoxStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle50.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle50.FadeColor = System.Drawing.Color.White
        EditBoxStyle45.ProgressStyle = ControlProgressStyle50
        Me.sCapMoe.Style = EditBoxStyle45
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
        Me.sCapital.LeftMark.Style = MarkStyle135
        Me.sCapital.Location = New System.Drawing.Point(119, 382)
        Me.sCapital.Name = "sCapital"
        Me.sCapital.ReadOnly = True
        Me.sCapital.RightMark.Style = MarkStyle136
        ScreenTip51.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip51.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip51.FadeColor = System.Drawing.Color.White
        ScreenTip51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip51.ForeColor = System.Drawing.Color.Black
        Me.sCapital.ScreenTip = ScreenTip51
        Me.sCapital.Size = New System.Drawing.Size(92, 20)
        Me.sCapital.StickyLabel = StickyLabel51
        EditBoxStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle51.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle51.FadeColor = System.Drawing.Color.White
        EditBoxStyle46.ProgressStyle = ControlProgressStyle51
        Me.sCapital.Style = EditBoxStyle46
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
        Me.sEmail.LeftMark.Style = MarkStyle137
        Me.sEmail.Location = New System.Drawing.Point(119, 310)
        Me.sEmail.MaxLength = 50
        Me.sEmail.Name = "sEmail"
        Me.sEmail.ReadOnly = True
        Me.sEmail.RightMark.Style = MarkStyle138
        ScreenTip52.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip52.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip52.FadeColor = System.Drawing.Color.White
        ScreenTip52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip52.ForeColor = System.Drawing.Color.Black
        Me.sEmail.ScreenTip = ScreenTip52
        Me.sEmail.Size = New System.Drawing.Size(290, 20)
        Me.sEmail.StickyLabel = StickyLabel52
        EditBoxStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle52.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle52.FadeColor = System.Drawing.Color.White
        EditBoxStyle47.ProgressStyle = ControlProgressStyle52
        Me.sEmail.Style = EditBoxStyle47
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
        Me.sFax.LeftMark.Style = MarkStyle139
        Me.sFax.Location = New System.Drawing.Point(119, 286)
        Me.sFax.MaxLength = 35
        Me.sFax.Name = "sFax"
        Me.sFax.ReadOnly = True
        Me.sFax.RightMark.Style = MarkStyle140
        ScreenTip53.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip53.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip53.FadeColor = System.Drawing.Color.White
        ScreenTip53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip53.ForeColor = System.Drawing.Color.Black
        Me.sFax.ScreenTip = ScreenTip53
        Me.sFax.Size = New System.Drawing.Size(290, 20)
        Me.sFax.StickyLabel = StickyLabel53
        EditBoxStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle53.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle53.FadeColor = System.Drawing.Color.White
        EditBoxStyle48.ProgressStyle = ControlProgressStyle53
        Me.sFax.Style = EditBoxStyle48
        Me.sFax.TabIndex = 10
        '
        'sPhones
        '
        Me.sPhones.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sPhones.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sPhones.Description = Nothing
        Me.sPhones.HintText = ""
        Me.sPhones.LeftMark.Style = MarkStyle141
        Me.sPhones.Location = New System.Drawing.Point(119, 262)
        Me.sPhones.MaxLength = 35
        Me.sPhones.Name = "sPhones"
        Me.sPhones.ReadOnly = True
        Me.sPhones.RightMark.Style = MarkStyle142
        ScreenTip54.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip54.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip54.FadeColor = System.Drawing.Color.White
        ScreenTip54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip54.ForeColor = System.Drawing.Color.Black
        Me.sPhones.ScreenTip = ScreenTip54
        Me.sPhones.Size = New System.Drawing.Size(290, 20)
        Me.sPhones.StickyLabel = StickyLabel54
        EditBoxStyle49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle54.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle54.FadeColor = System.Drawing.Color.White
        EditBoxStyle49.ProgressStyle = ControlProgressStyle54
        Me.sPhones.Style = EditBoxStyle49
        Me.sPhones.TabIndex = 9
        '
        'sAddr3
        '
        Me.sAddr3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sAddr3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sAddr3.Description = Nothing
        Me.sAddr3.HintText = ""
        Me.sAddr3.LeftMark.Style = MarkStyle143
        Me.sAddr3.Location = New System.Drawing.Point(119, 191)
        Me.sAddr3.MaxLength = 35
        Me.sAddr3.Name = "sAddr3"
        Me.sAddr3.ReadOnly = True
        Me.sAddr3.RightMark.Style = MarkStyle144
        ScreenTip55.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip55.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip55.FadeColor = System.Drawing.Color.White
        ScreenTip55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip55.ForeColor = System.Drawing.Color.Black
        Me.sAddr3.ScreenTip = ScreenTip55
        Me.sAddr3.Size = New System.Drawing.Size(290, 20)
        Me.sAddr3.StickyLabel = StickyLabel55
        EditBoxStyle50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle55.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle55.FadeColor = System.Drawing.Color.White
        EditBoxStyle50.ProgressStyle = ControlProgressStyle55
        Me.sAddr3.Style = EditBoxStyle50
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
        Me.sAddr2.LeftMark.Style = MarkStyle145
        Me.sAddr2.Location = New System.Drawing.Point(119, 168)
        Me.sAddr2.MaxLength = 35
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.ReadOnly = True
        Me.sAddr2.RightMark.Style = MarkStyle146
        ScreenTip56.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip56.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip56.FadeColor = System.Drawing.Color.White
        ScreenTip56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip56.ForeColor = System.Drawing.Color.Black
        Me.sAddr2.ScreenTip = ScreenTip56
        Me.sAddr2.Size = New System.Drawing.Size(290, 20)
        Me.sAddr2.StickyLabel = StickyLabel56
        EditBoxStyle51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle56.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle56.FadeColor = System.Drawing.Color.White
        EditBoxStyle51.ProgressStyle = ControlProgressStyle56
        Me.sAddr2.Style = EditBoxStyle51
        Me.sAddr2.TabIndex = 5
        '
        'sAddr1
        '
        Me.sAddr1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sAddr1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sAddr1.Description = Nothing
        Me.sAddr1.HintText = ""
        Me.sAddr1.LeftMark.Style = MarkStyle147
        Me.sAddr1.Location = New System.Drawing.Point(119, 144)
        Me.sAddr1.MaxLength = 35
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.ReadOnly = True
        Me.sAddr1.RightMark.Style = MarkStyle148
        ScreenTip57.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip57.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip57.FadeColor = System.Drawing.Color.White
        ScreenTip57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip57.ForeColor = System.Drawing.Color.Black
        Me.sAddr1.ScreenTip = ScreenTip57
        Me.sAddr1.Size = New System.Drawing.Size(290, 20)
        Me.sAddr1.StickyLabel = StickyLabel57
        EditBoxStyle52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle57.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle57.FadeColor = System.Drawing.Color.White
        EditBoxStyle52.ProgressStyle = ControlProgressStyle57
        Me.sAddr1.Style = EditBoxStyle52
        Me.sAddr1.TabIndex = 4
        '
        'sContrib
        '
        Me.sContrib.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sContrib.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sContrib.Description = Nothing
        Me.sContrib.HintText = ""
        Me.sContrib.LeftMark.Style = MarkStyle149
        Me.sContrib.Location = New System.Drawing.Point(119, 120)
        Me.sContrib.MaxLength = 9
        Me.sContrib.Name = "sContrib"
        Me.sContrib.ReadOnly = True
        Me.sContrib.RightMark.Style = MarkStyle150
        ScreenTip58.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip58.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip58.FadeColor = System.Drawing.Color.White
        ScreenTip58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip58.ForeColor = System.Drawing.Color.Black
        Me.sContrib.ScreenTip = ScreenTip58
        Me.sContrib.Size = New System.Drawing.Size(89, 20)
        Me.sContrib.StickyLabel = StickyLabel58
        EditBoxStyle53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle58.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle58.FadeColor = System.Drawing.Color.White
        EditBoxStyle53.ProgressStyle = ControlProgressStyle58
        Me.sContrib.Style = EditBoxStyle53
        Me.sContrib.TabIndex = 3
        '
        'sSigla
        '
        Me.sSigla.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sSigla.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sSigla.Description = Nothing
        Me.sSigla.HintText = ""
        Me.sSigla.LeftMark.Style = MarkStyle151
        Me.sSigla.Location = New System.Drawing.Point(119, 97)
        Me.sSigla.MaxLength = 35
        Me.sSigla.Name = "sSigla"
        Me.sSigla.ReadOnly = True
        Me.sSigla.RightMark.Style = MarkStyle152
        ScreenTip59.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip59.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip59.FadeColor = System.Drawing.Color.White
        ScreenTip59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip59.ForeColor = System.Drawing.Color.Black
        Me.sSigla.ScreenTip = ScreenTip59
        Me.sSigla.Size = New System.Drawing.Size(290, 20)
        Me.sSigla.StickyLabel = StickyLabel59
        EditBoxStyle54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle59.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle59.FadeColor = System.Drawing.Color.White
        EditBoxStyle54.ProgressStyle = ControlProgressStyle59
        Me.sSigla.Style = EditBoxStyle54
        Me.sSigla.TabIndex = 2
        '
        'sCompany1
        '
        Me.sCompany1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sCompany1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sCompany1.Description = Nothing
        Me.sCompany1.HintText = ""
        Me.sCompany1.LeftMark.Style = MarkStyle153
        Me.sCompany1.Location = New System.Drawing.Point(119, 51)
        Me.sCompany1.MaxLength = 35
        Me.sCompany1.Name = "sCompany1"
        Me.sCompany1.ReadOnly = True
        Me.sCompany1.RightMark.Style = MarkStyle154
        ScreenTip60.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip60.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip60.FadeColor = System.Drawing.Color.White
        ScreenTip60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip60.ForeColor = System.Drawing.Color.Black
        Me.sCompany1.ScreenTip = ScreenTip60
        Me.sCompany1.Size = New System.Drawing.Size(289, 20)
        Me.sCompany1.StickyLabel = StickyLabel60
        EditBoxStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle60.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle60.FadeColor = System.Drawing.Color.White
        EditBoxStyle55.ProgressStyle = ControlProgressStyle60
        Me.sCompany1.Style = EditBoxStyle55
        Me.sCompany1.TabIndex = 0
        '
        'sCompany2
        '
        Me.sCompany2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sCompany2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sCompany2.Description = Nothing
        Me.sCompany2.HintText = ""
        Me.sCompany2.LeftMark.Style = MarkStyle155
        Me.sCompany2.Location = New System.Drawing.Point(119, 73)
        Me.sCompany2.MaxLength = 35
        Me.sCompany2.Name = "sCompany2"
        Me.sCompany2.ReadOnly = True
        Me.sCompany2.RightMark.Style = MarkStyle156
        ScreenTip61.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip61.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip61.FadeColor = System.Drawing.Color.White
        ScreenTip61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip61.ForeColor = System.Drawing.Color.Black
        Me.sCompany2.ScreenTip = ScreenTip61
        Me.sCompany2.Size = New System.Drawing.Size(289, 20)
        Me.sCompany2.StickyLabel = StickyLabel61
        EditBoxStyle56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle61.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle61.FadeColor = System.Drawing.Color.White
        EditBoxStyle56.ProgressStyle = ControlProgressStyle61
        Me.sCompany2.Style = EditBoxStyle56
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
        ContainerImage12.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage12.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage12.Image = Nothing
        ContainerImage12.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage12.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage12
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
        HeaderImage14.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage14.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage14
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage15.ClipArt = PureComponents.NicePanel.ImageClipArt.SystemRosette
        HeaderImage15.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage15
        Me.NicePanel2.HeaderText = "Totais de Controlo"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(471, 143)
        Me.NicePanel2.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Form
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(465, 166)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle5.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle5.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle5.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = PureComponents.NicePanel.Shape.Squared
        PanelStyle5.ContainerStyle = ContainerStyle5
        PanelHeaderStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle9.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle9.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle9.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle9.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle9.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle5.FooterStyle = PanelHeaderStyle9
        PanelHeaderStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle10.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle10.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle5.HeaderStyle = PanelHeaderStyle10
        Me.NicePanel2.Style = PanelStyle5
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
        Me.sNumDoc_Rec.LeftMark.Style = MarkStyle157
        Me.sNumDoc_Rec.Location = New System.Drawing.Point(106, 95)
        Me.sNumDoc_Rec.Name = "sNumDoc_Rec"
        Me.sNumDoc_Rec.ReadOnly = True
        Me.sNumDoc_Rec.RightMark.Style = MarkStyle158
        ScreenTip62.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip62.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip62.FadeColor = System.Drawing.Color.White
        ScreenTip62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip62.ForeColor = System.Drawing.Color.Black
        Me.sNumDoc_Rec.ScreenTip = ScreenTip62
        Me.sNumDoc_Rec.Size = New System.Drawing.Size(43, 20)
        Me.sNumDoc_Rec.StickyLabel = StickyLabel62
        EditBoxStyle57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle62.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle62.FadeColor = System.Drawing.Color.White
        EditBoxStyle57.ProgressStyle = ControlProgressStyle62
        Me.sNumDoc_Rec.Style = EditBoxStyle57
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
        Me.sNumDoc_Conf.LeftMark.Style = MarkStyle159
        Me.sNumDoc_Conf.Location = New System.Drawing.Point(106, 69)
        Me.sNumDoc_Conf.Name = "sNumDoc_Conf"
        Me.sNumDoc_Conf.ReadOnly = True
        Me.sNumDoc_Conf.RightMark.Style = MarkStyle160
        ScreenTip63.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip63.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip63.FadeColor = System.Drawing.Color.White
        ScreenTip63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip63.ForeColor = System.Drawing.Color.Black
        Me.sNumDoc_Conf.ScreenTip = ScreenTip63
        Me.sNumDoc_Conf.Size = New System.Drawing.Size(43, 20)
        Me.sNumDoc_Conf.StickyLabel = StickyLabel63
        EditBoxStyle58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle63.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle63.FadeColor = System.Drawing.Color.White
        EditBoxStyle58.ProgressStyle = ControlProgressStyle63
        Me.sNumDoc_Conf.Style = EditBoxStyle58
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
        Me.sNumDoc_Inv.LeftMark.Style = MarkStyle161
        Me.sNumDoc_Inv.Location = New System.Drawing.Point(106, 44)
        Me.sNumDoc_Inv.Name = "sNumDoc_Inv"
        Me.sNumDoc_Inv.ReadOnly = True
        Me.sNumDoc_Inv.RightMark.Style = MarkStyle162
        ScreenTip64.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip64.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip64.FadeColor = System.Drawing.Color.White
        ScreenTip64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip64.ForeColor = System.Drawing.Color.Black
        Me.sNumDoc_Inv.ScreenTip = ScreenTip64
        Me.sNumDoc_Inv.Size = New System.Drawing.Size(43, 20)
        Me.sNumDoc_Inv.StickyLabel = StickyLabel64
        EditBoxStyle59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle64.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle64.FadeColor = System.Drawing.Color.White
        EditBoxStyle59.ProgressStyle = ControlProgressStyle64
        Me.sNumDoc_Inv.Style = EditBoxStyle59
        Me.sNumDoc_Inv.TabIndex = 46
        Me.sNumDoc_Inv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sTotCredit_Rec
        '
        Me.sTotCredit_Rec.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sTotCredit_Rec.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sTotCredit_Rec.Description = Nothing
        Me.sTotCredit_Rec.HintText = ""
        Me.sTotCredit_Rec.LeftMark.Style = MarkStyle163
        Me.sTotCredit_Rec.Location = New System.Drawing.Point(248, 91)
        Me.sTotCredit_Rec.Name = "sTotCredit_Rec"
        Me.sTotCredit_Rec.ReadOnly = True
        Me.sTotCredit_Rec.RightMark.Style = MarkStyle164
        ScreenTip65.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip65.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip65.FadeColor = System.Drawing.Color.White
        ScreenTip65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip65.ForeColor = System.Drawing.Color.Black
        Me.sTotCredit_Rec.ScreenTip = ScreenTip65
        Me.sTotCredit_Rec.Size = New System.Drawing.Size(87, 20)
        Me.sTotCredit_Rec.StickyLabel = StickyLabel65
        EditBoxStyle60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle65.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle65.FadeColor = System.Drawing.Color.White
        EditBoxStyle60.ProgressStyle = ControlProgressStyle65
        Me.sTotCredit_Rec.Style = EditBoxStyle60
        Me.sTotCredit_Rec.TabIndex = 45
        Me.sTotCredit_Rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sTotDebit_Rec
        '
        Me.sTotDebit_Rec.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sTotDebit_Rec.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sTotDebit_Rec.Description = Nothing
        Me.sTotDebit_Rec.HintText = ""
        Me.sTotDebit_Rec.LeftMark.Style = MarkStyle165
        Me.sTotDebit_Rec.Location = New System.Drawing.Point(155, 94)
        Me.sTotDebit_Rec.Name = "sTotDebit_Rec"
        Me.sTotDebit_Rec.ReadOnly = True
        Me.sTotDebit_Rec.RightMark.Style = MarkStyle166
        ScreenTip66.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip66.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip66.FadeColor = System.Drawing.Color.White
        ScreenTip66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip66.ForeColor = System.Drawing.Color.Black
        Me.sTotDebit_Rec.ScreenTip = ScreenTip66
        Me.sTotDebit_Rec.Size = New System.Drawing.Size(87, 20)
        Me.sTotDebit_Rec.StickyLabel = StickyLabel66
        EditBoxStyle61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle66.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle66.FadeColor = System.Drawing.Color.White
        EditBoxStyle61.ProgressStyle = ControlProgressStyle66
        Me.sTotDebit_Rec.Style = EditBoxStyle61
        Me.sTotDebit_Rec.TabIndex = 44
        Me.sTotDebit_Rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sTotCredit_Conf
        '
        Me.sTotCredit_Conf.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sTotCredit_Conf.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sTotCredit_Conf.Description = Nothing
        Me.sTotCredit_Conf.HintText = ""
        Me.sTotCredit_Conf.LeftMark.Style = MarkStyle167
        Me.sTotCredit_Conf.Location = New System.Drawing.Point(248, 66)
        Me.sTotCredit_Conf.Name = "sTotCredit_Conf"
        Me.sTotCredit_Conf.ReadOnly = True
        Me.sTotCredit_Conf.RightMark.Style = MarkStyle168
        ScreenTip67.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip67.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip67.FadeColor = System.Drawing.Color.White
        ScreenTip67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip67.ForeColor = System.Drawing.Color.Black
        Me.sTotCredit_Conf.ScreenTip = ScreenTip67
        Me.sTotCredit_Conf.Size = New System.Drawing.Size(87, 20)
        Me.sTotCredit_Conf.StickyLabel = StickyLabel67
        EditBoxStyle62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle67.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle67.FadeColor = System.Drawing.Color.White
        EditBoxStyle62.ProgressStyle = ControlProgressStyle67
        Me.sTotCredit_Conf.Style = EditBoxStyle62
        Me.sTotCredit_Conf.TabIndex = 43
        Me.sTotCredit_Conf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sTotDebit_Conf
        '
        Me.sTotDebit_Conf.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sTotDebit_Conf.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sTotDebit_Conf.Description = Nothing
        Me.sTotDebit_Conf.HintText = ""
        Me.sTotDebit_Conf.LeftMark.Style = MarkStyle169
        Me.sTotDebit_Conf.Location = New System.Drawing.Point(155, 69)
        Me.sTotDebit_Conf.Name = "sTotDebit_Conf"
        Me.sTotDebit_Conf.ReadOnly = True
        Me.sTotDebit_Conf.RightMark.Style = MarkStyle170
        ScreenTip68.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip68.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip68.FadeColor = System.Drawing.Color.White
        ScreenTip68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip68.ForeColor = System.Drawing.Color.Black
        Me.sTotDebit_Conf.ScreenTip = ScreenTip68
        Me.sTotDebit_Conf.Size = New System.Drawing.Size(87, 20)
        Me.sTotDebit_Conf.StickyLabel = StickyLabel68
        EditBoxStyle63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle68.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle68.FadeColor = System.Drawing.Color.White
        EditBoxStyle63.ProgressStyle = ControlProgressStyle68
        Me.sTotDebit_Conf.Style = EditBoxStyle63
        Me.sTotDebit_Conf.TabIndex = 42
        Me.sTotDebit_Conf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sTotCredit_Inv
        '
        Me.sTotCredit_Inv.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sTotCredit_Inv.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sTotCredit_Inv.Description = Nothing
        Me.sTotCredit_Inv.HintText = ""
        Me.sTotCredit_Inv.LeftMark.Style = MarkStyle171
        Me.sTotCredit_Inv.Location = New System.Drawing.Point(248, 41)
        Me.sTotCredit_Inv.Name = "sTotCredit_Inv"
        Me.sTotCredit_Inv.ReadOnly = True
        Me.sTotCredit_Inv.RightMark.Style = MarkStyle172
        ScreenTip69.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip69.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip69.FadeColor = System.Drawing.Color.White
        ScreenTip69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip69.ForeColor = System.Drawing.Color.Black
        Me.sTotCredit_Inv.ScreenTip = ScreenTip69
        Me.sTotCredit_Inv.Size = New System.Drawing.Size(87, 20)
        Me.sTotCredit_Inv.StickyLabel = StickyLabel69
        EditBoxStyle64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle69.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle69.FadeColor = System.Drawing.Color.White
        EditBoxStyle64.ProgressStyle = ControlProgressStyle69
        Me.sTotCredit_Inv.Style = EditBoxStyle64
        Me.sTotCredit_Inv.TabIndex = 41
        Me.sTotCredit_Inv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sTotDebit_Inv
        '
        Me.sTotDebit_Inv.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sTotDebit_Inv.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sTotDebit_Inv.Description = Nothing
        Me.sTotDebit_Inv.HintText = ""
        Me.sTotDebit_Inv.LeftMark.Style = MarkStyle173
        Me.sTotDebit_Inv.Location = New System.Drawing.Point(155, 44)
        Me.sTotDebit_Inv.Name = "sTotDebit_Inv"
        Me.sTotDebit_Inv.ReadOnly = True
        Me.sTotDebit_Inv.RightMark.Style = MarkStyle174
        ScreenTip70.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip70.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip70.FadeColor = System.Drawing.Color.White
        ScreenTip70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip70.ForeColor = System.Drawing.Color.Black
        Me.sTotDebit_Inv.ScreenTip = ScreenTip70
        Me.sTotDebit_Inv.Size = New System.Drawing.Size(87, 20)
        Me.sTotDebit_Inv.StickyLabel = StickyLabel70
        EditBoxStyle65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle70.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle70.FadeColor = System.Drawing.Color.White
        EditBoxStyle65.ProgressStyle = ControlProgressStyle70
        Me.sTotDebit_Inv.Style = EditBoxStyle65
        Me.sTotDebit_Inv.TabIndex = 40
        Me.sTotDebit_Inv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sDiff
        '
        Me.sDiff.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.sDiff.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.sDiff.Description = Nothing
        Me.sDiff.HintText = ""
        Me.sDiff.LeftMark.Style = MarkStyle175
        Me.sDiff.Location = New System.Drawing.Point(378, 47)
        Me.sDiff.Name = "sDiff"
        Me.sDiff.ReadOnly = True
        Me.sDiff.RightMark.Style = MarkStyle176
        ScreenTip71.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip71.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip71.FadeColor = System.Drawing.Color.White
        ScreenTip71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip71.ForeColor = System.Drawing.Color.Black
        Me.sDiff.ScreenTip = ScreenTip71
        Me.sDiff.Size = New System.Drawing.Size(71, 20)
        Me.sDiff.StickyLabel = StickyLabel71
        EditBoxStyle66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle71.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle71.FadeColor = System.Drawing.Color.White
        EditBoxStyle66.ProgressStyle = ControlProgressStyle71
        Me.sDiff.Style = EditBoxStyle66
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
