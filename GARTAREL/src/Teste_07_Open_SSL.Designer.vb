<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Teste_07_Open_SSL
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnList As System.Windows.Forms.Button
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sString1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents sString2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents sString3 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents sPriv As System.Windows.Forms.TextBox
    Friend WithEvents sPub As System.Windows.Forms.TextBox
    Friend WithEvents btnSendMsg As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnList = New System.Windows.Forms.Button
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.btnSendMsg = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.sString1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.sString2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.sString3 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.sPriv = New System.Windows.Forms.TextBox
        Me.sPub = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(160, 528)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(96, 32)
        Me.btnExit.TabIndex = 6
        Me.btnExit.Text = "Saída"
        '
        'btnList
        '
        Me.btnList.Location = New System.Drawing.Point(704, 272)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(72, 32)
        Me.btnList.TabIndex = 9
        Me.btnList.Text = "Lista PCs"
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(704, 40)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(160, 216)
        Me.TreeView1.TabIndex = 10
        '
        'btnSendMsg
        '
        Me.btnSendMsg.Location = New System.Drawing.Point(792, 272)
        Me.btnSendMsg.Name = "btnSendMsg"
        Me.btnSendMsg.Size = New System.Drawing.Size(72, 32)
        Me.btnSendMsg.TabIndex = 11
        Me.btnSendMsg.Text = "Envia Msg"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(704, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Lista PC's no Grupo de Trabalho"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(152, 280)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 32)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Chilkat"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(56, 192)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(360, 80)
        Me.TextBox1.TabIndex = 15
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(160, 456)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(96, 32)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "Open SSL"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(56, 280)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(90, 20)
        Me.TextBox2.TabIndex = 17
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(56, 456)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(90, 20)
        Me.TextBox3.TabIndex = 19
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(56, 368)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(360, 80)
        Me.TextBox4.TabIndex = 18
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(256, 280)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(96, 32)
        Me.Button2.TabIndex = 20
        Me.Button2.Text = "Verify"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(424, 32)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(96, 32)
        Me.Button4.TabIndex = 21
        Me.Button4.Text = "Teste DGCI"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(56, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Chilkat RSA"
        '
        'sString1
        '
        Me.sString1.Location = New System.Drawing.Point(56, 168)
        Me.sString1.Name = "sString1"
        Me.sString1.Size = New System.Drawing.Size(360, 20)
        Me.sString1.TabIndex = 23
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(56, 328)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "OpenSSL"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(56, 56)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(360, 64)
        Me.TextBox5.TabIndex = 25
        Me.TextBox5.Text = "F8952fjEClltx2tF9m6/QTFynFjSuiboMslNZ1ag9oR5iIivgYYa0cNa0wJeWXlsf8QQVHUol303hp7X" & _
            "mIy5/kFOiV0Cv8QH6SF0Q5zNsDtpeFh2ZJ256y0DkJMSQqCq3oSka+9zIXXRkXgEsSv6VScCYv8VTlIc" & _
            "GjsablpR6A4="
        '
        'sString2
        '
        Me.sString2.Location = New System.Drawing.Point(56, 344)
        Me.sString2.Name = "sString2"
        Me.sString2.Size = New System.Drawing.Size(360, 20)
        Me.sString2.TabIndex = 26
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(56, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(215, 20)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Hash da DGCI no SAFT para o string "
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(424, 72)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(96, 32)
        Me.Button5.TabIndex = 28
        Me.Button5.Text = "Teste Beldavel"
        '
        'sString3
        '
        Me.sString3.Location = New System.Drawing.Point(56, 32)
        Me.sString3.Name = "sString3"
        Me.sString3.Size = New System.Drawing.Size(360, 20)
        Me.sString3.TabIndex = 29
        Me.sString3.Text = "2008-03-10;2008-03-10T15:58:00;FT 1/1;28.07;"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(496, 296)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(96, 32)
        Me.Button6.TabIndex = 30
        Me.Button6.Text = "Gera Chaves"
        '
        'sPriv
        '
        Me.sPriv.Location = New System.Drawing.Point(432, 336)
        Me.sPriv.Multiline = True
        Me.sPriv.Name = "sPriv"
        Me.sPriv.Size = New System.Drawing.Size(480, 288)
        Me.sPriv.TabIndex = 31
        '
        'sPub
        '
        Me.sPub.Location = New System.Drawing.Point(432, 632)
        Me.sPub.Multiline = True
        Me.sPub.Name = "sPub"
        Me.sPub.Size = New System.Drawing.Size(480, 80)
        Me.sPub.TabIndex = 32
        '
        'Teste7_Open_SSL
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(927, 744)
        Me.Controls.Add(Me.sPub)
        Me.Controls.Add(Me.sPriv)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.sString3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.sString2)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sString1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSendMsg)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.btnList)
        Me.Controls.Add(Me.btnExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Teste7_Open_SSL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Teste7 Hash Codes e Envio de Mensagens"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
