''' <summary>
''' Dialog that asks for a substring of a product name and, on OK, writes a filter expression into
''' the shared mFilterPro, resets mPointerP1 and closes. Load sets the captions for mLang, and every
''' activation focuses the input box. Cancel or Escape close the form without touching either shared
''' value.
''' </summary>
Public Class PCFPRO_Descobre

    Private Sub PCFPRO_Descobre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call set_prompts(mLang)
        Exit Sub

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Disposing without setting mFilterPro leaves any earlier filter in place.
        Me.Dispose()

    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim mScan As Object = Trim(sScan.Text)
        ' Each single quote in the input becomes '+CHR(39)+' so the quoted literal stays closed,
        ' e.g. O'Neil gives AT('O'+CHR(39)+'Neil',P_NAME)<>0.
        mFilterPro = "AT('" + Replace(CStr(mScan), "'", "'+CHR(39)+'") + "',P_NAME)<>0"
        mPointerP1 = 0
        Me.Dispose()
        Exit Sub

    End Sub

    Private Sub PCFPRO_Descobre_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Any mLang other than p, e or s leaves the designer captions; the result is always True.
    ''' </summary>
    Public Function set_prompts(ByVal mLang As String)

        Select Case mLang
            Case "p"
                Me.Text = "Lasernet 2000 - Descobre"
                UltraLabel1.Text = "Encontra o quê?"
                Label1.Text = "Encontra um produto que contenha a seguinte sequência de caracteres no Nome"
                btnOK.Text = "OK"
                btnCancel.Text = "Desiste"
            Case "e"
                Me.Text = "Lasernet 2000 - Find a Substring"
                UltraLabel1.Text = "Search What?"
                Label1.Text = "Find a product with the follwing string of characters within its Name"
                btnOK.Text = "OK"
                btnCancel.Text = "Cancel"
            Case "s"
                Me.Text = "Lasernet 2000 - Pesquisar"
                UltraLabel1.Text = "Descuebre o que?"
                Label1.Text = "Encontra um producto con la seguiente sequencia de caracteres en lo nombre"
                btnOK.Text = "OK"
                btnCancel.Text = "Cancelar"
        End Select
        Return True

    End Function
    Private Sub PCFPRO_Descobre_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Runs on every activation, not only the first, so the input box regains focus.
        sScan.Focus()
        Exit Sub

    End Sub
End Class
