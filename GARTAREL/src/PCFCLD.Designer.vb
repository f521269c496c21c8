<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFCLD
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Calendar1 = New System.Windows.Forms.MonthCalendar()
        Me.lDate = New System.Windows.Forms.Label()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Calendar1
        '
        Me.Calendar1.CalendarDimensions = New System.Drawing.Size(3, 1)
        Me.Calendar1.FirstDayOfWeek = System.Windows.Forms.Day.Monday
        Me.Calendar1.Location = New System.Drawing.Point(8, 8)
        Me.Calendar1.MaxSelectionCount = 1
        Me.Calendar1.Name = "Calendar1"
        Me.Calendar1.ShowWeekNumbers = True
        Me.Calendar1.TabIndex = 0
        '
        'lDate
        '
        Me.lDate.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lDate.Location = New System.Drawing.Point(8, 180)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(420, 24)
        Me.lDate.TabIndex = 2
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(170, 210)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 32)
        Me.btnReturn.TabIndex = 1
        Me.btnReturn.Text = "Retorna"
        '
        'PCFCLD
        '
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(436, 250)
        Me.Controls.Add(Me.Calendar1)
        Me.Controls.Add(Me.lDate)
        Me.Controls.Add(Me.btnReturn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCFCLD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calendário"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Calendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
