''' <summary>
''' Asks for a piece of a name and leaves in mFilter the xBase expression that finds it: C_NAME of
''' customers when mCallFrom is "C", F_NAME of suppliers when "F". Desiste leaves mFilter unchanged.
''' </summary>
Public Class NORVALIA_Descobre

    Private Sub NORVALIA_Descobre_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If mCallFrom = "F" Then
            Label1.Text = "Encontra um fornecedor que contenha a seguinte sequência de caracteres no Nome"
        Else
            Label1.Text = "Encontra um cliente que contenha a seguinte sequência de caracteres no Nome"
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim mScan As String = Trim(sScan.Text)
        If mScan = "" Then Exit Sub
        ' As in PCFPRO_Descobre, each quote closes the literal and is added back as CHR(39).
        mFilter = "AT('" + Replace(mScan, "'", "'+CHR(39)+'") + "'," + IIf(mCallFrom = "F", "F_NAME", "C_NAME") + ")<>0"
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

End Class
