''' <summary>
''' A three-button dialog in which each button writes the shared mStatus and then disposes the form;
''' two buttons first open another form modally, and btnLocalizar also sets m_last_prg.
''' </summary>
Public Class PCFLOG_Database_Question
    Private Sub btnLocalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizar.Click
        m_last_prg = "pcfdrv"
        mStatus = "OK"
        Dim Form As New GARTAREL.PCFCNF
        Form.ShowDialog()
        ' ShowDialog blocks, so this form is disposed only after PCFCNF closes.
        Me.Dispose()
    End Sub

    Private Sub btnCriar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCriar.Click
        mStatus = "OK"
        Dim Form As New GARTAREL.PCFSYS_Registo
        Form.ShowDialog()
        Me.Dispose()
    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click
        ' "SAIR" sets this exit apart from the two "OK" paths.
        mStatus = "SAIR"
        Me.Dispose()
    End Sub
End Class
