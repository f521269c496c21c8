<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFCAL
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
        Me.sDisplay = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'sDisplay
        '
        Me.sDisplay.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.sDisplay.Location = New System.Drawing.Point(8, 8)
        Me.sDisplay.Name = "sDisplay"
        Me.sDisplay.ReadOnly = True
        Me.sDisplay.Size = New System.Drawing.Size(216, 29)
        Me.sDisplay.TabStop = False
        Me.sDisplay.Text = "0"
        Me.sDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Keys: four rows of four, then C and =
        '
        Dim wKeys() As String = {"7", "8", "9", "/", "4", "5", "6", "*", "1", "2", "3", "-", "0", ",", "←", "+", "C", "="}
        For i As Integer = 0 To wKeys.Length - 1
            Dim b As New System.Windows.Forms.Button()
            b.Name = "btnKey" & i
            b.Text = wKeys(i)
            b.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
            b.TabStop = False
            If i < 16 Then
                b.Location = New System.Drawing.Point(8 + (i Mod 4) * 54, 46 + (i \ 4) * 42)
                b.Size = New System.Drawing.Size(50, 38)
            Else
                b.Location = New System.Drawing.Point(8 + (i - 16) * 108, 214)
                b.Size = New System.Drawing.Size(104, 38)
            End If
            AddHandler b.Click, AddressOf xKey_Click
            Me.Controls.Add(b)
        Next
        '
        'PCFCAL
        '
        Me.ClientSize = New System.Drawing.Size(232, 260)
        Me.Controls.Add(Me.sDisplay)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "PCFCAL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calculadora"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sDisplay As System.Windows.Forms.TextBox
End Class
