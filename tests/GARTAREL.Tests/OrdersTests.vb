' Customer orders (Encomendas Cli, PCFL80_Lista), from the login and the navigator: the context menu's
' Sequência → Cliente / Encomenda items each set their own order of the list.
Imports GARTAREL
Imports Xunit

Public Class OrdersTests
    Implements IDisposable
    Private ReadOnly S As New SalesStart("Encomendas Cli")
    Private ReadOnly FL80 As PCFL80_Lista

    Public Sub New()
        Assert.True(SalesStart.Until(Function() Lasernet1.FL80 IsNot Nothing AndAlso Lasernet1.FL80.Visible), String.Join("; ", Dialogs.Seen))
        FL80 = Lasernet1.FL80
    End Sub

    <Fact>
    Public Sub Sequence_items_set_client_and_number_order()
        FL80.mxSeqCli.PerformClick()
        Assert.Equal(3, CInt(Lasernet1.mSeq))
        FL80.mxSeqNum.PerformClick()
        Assert.Equal(2, CInt(Lasernet1.mSeq))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        S.Dispose()
    End Sub
End Class
