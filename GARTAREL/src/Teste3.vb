' Loads order headers from an Apollo table into the first grid, and fills the second grid with the
' items of whichever order row is activated. Double-clicking the third grid loads the product
' table into it. Each load opens its table, sets an index tag, reads records into a DataTable,
' closes the table and binds the grid. Separately, the button runs a blocking stopwatch demo
' through TimerState, whose events update the two text boxes.
Imports Apollo.ApolloAPI

Public Class Teste3


    ''' <summary>
    ''' Columns are added by name only, so they default to String, and numeric values are stored as
    ''' text.
    ''' </summary>
    Dim dataTable1 As New DataTable("Encomendas")
    Dim dataTable2 As New DataTable("Items")
    Dim dataTable3 As New DataTable("Produtos")




    ''' <summary>
    ''' WithEvents lets the Handles clauses below receive TimerState events. The instance is created
    ''' at the end of Load.
    ''' </summary>
    Private WithEvents mText As TimerState

    Private Sub Teste3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dataTable1.Columns.Add("Numero")
        dataTable1.Columns.Add("Cliente")
        dataTable1.Columns.Add("Nome")
        dataTable1.Columns.Add("Data")
        dataTable1.Columns.Add("Total")

        dataTable2.Columns.Add("Produto")
        dataTable2.Columns.Add("Nome")
        dataTable2.Columns.Add("Quant")
        dataTable2.Columns.Add("Valor")

        dataTable3.Columns.Add("Produto")
        dataTable3.Columns.Add("Nome")
        dataTable3.Columns.Add("Stock")
        dataTable3.Columns.Add("PMC")
        dataTable3.Columns.Add("Preço de Venda")


        XUSE(fPCFECL, "SHARE")
        ' The loop reads from the top of the table to Eof in the order of this tag.
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFECL2"))

        Apollo.ApolloAPI.sx_GoTop()
        While Apollo.ApolloAPI.sx_Eof = 0
            Dim newRow As DataRow = dataTable1.NewRow()
            newRow("Numero") = sx_GetString("E_NUMBER")
            newRow("Cliente") = sx_GetString("E_CLIENT")
            newRow("Nome") = sx_GetString("E_NAME")
            newRow("Data") = xx_GetDateString("E_DATE")
            newRow("Total") = sx_GetDouble("E_TOTAL")
            dataTable1.Rows.Add(newRow)
            Apollo.ApolloAPI.sx_Skip(1)
        End While
        ' The table is closed before binding, so each handler opens its own table again.
        Apollo.ApolloAPI.sx_Close()


        UltraGrid1.DataSource = dataTable1

        Button1.Text = "Click to Start Timer"
        TextBox1.Text = ""
        TextBox2.Text = ""
        Label1.Text = "The fastest 100 meters ever run took this long:"
        mText = New TimerState

    End Sub

    Private Sub UltraGrid1_AfterRowActivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterRowActivate
        Dim mTotal
        Dim newRow As DataRow
        ' The order number is used as the seek key.
        mNumber = UltraGrid1.ActiveRow.Cells("Numero").Value
        UltraGrid2.Text = "Itens da Encomenda " & mNumber
        ' Clearing first makes each row activation replace the items instead of appending to them.
        dataTable2.Clear()
        XUSE(fPCFICL, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFICL5"))
        Apollo.ApolloAPI.sx_Seek(mNumber)
        ' The loop stops at the first record whose I_NUMBER differs from the key, so it relies on
        ' the tag grouping items by order number.
        While Apollo.ApolloAPI.sx_Eof = 0 And sx_GetString("I_NUMBER") = mNumber
            newRow = dataTable2.NewRow()
            mQuant = sx_GetDouble("I_QUANT")
            mUnit = sx_GetDouble("I_UNIT")
            ' Valor is the line total. For example, a quantity of 3 at 2.50 gives 7.5.
            mTotal = mQuant * mUnit
            newRow("Produto") = sx_GetString("I_PRODUCT")
            newRow("Nome") = sx_GetString("I_DESC_1")
            newRow("Quant") = sx_GetDouble("I_QUANT")
            newRow("Valor") = mTotal
            dataTable2.Rows.Add(newRow)
            Apollo.ApolloAPI.sx_Skip(1)
        End While
        Apollo.ApolloAPI.sx_Close()
        UltraGrid2.DataSource = dataTable2

    End Sub

    Private Sub UltraGrid3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid3.DoubleClick
        UltraGrid3.Text = "Tabela de Produtos "

        ' Clearing first makes each double-click reload the products rather than duplicate them.
        dataTable3.Clear()
        XUSE(fPCFPRO, "SHARE")

        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO1"))

        Apollo.ApolloAPI.sx_GoTop()
        While Apollo.ApolloAPI.sx_Eof = 0
            Dim newRow As DataRow = dataTable3.NewRow()
            newRow("Produto") = sx_GetString("P_PRODUCT")
            newRow("Nome") = sx_GetString("P_NAME")
            newRow("Stock") = sx_GetDouble("P_STK_QUA")
            newRow("PMC") = sx_GetDouble("P_EPMC")
            newRow("Preço de Venda") = sx_GetDouble("P_VEN1E")
            dataTable3.Rows.Add(newRow)
            Apollo.ApolloAPI.sx_Skip(1)
        End While
        Apollo.ApolloAPI.sx_Close()


        UltraGrid3.DataSource = dataTable3

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Text = "From Now"
        ' Refresh repaints now, because TimerTask below keeps the UI thread busy for the whole
        ' duration.
        TextBox1.Refresh()
        TextBox2.Text = "0"
        TextBox2.Refresh()
        mText.TimerTask(9.84)
    End Sub

    Private Sub mText_ChangeText() Handles mText.ChangeText
        TextBox1.Text = "Until Now"
        TextBox2.Text = "9.84"
    End Sub

    Private Sub mText_UpdateTime(ByVal Jump As Double) Handles mText.UpdateTime
        TextBox2.Text = Format(Jump, "##0.00")
        ' DoEvents lets the form repaint while the TimerTask loop runs on the same thread.
        Application.DoEvents()
    End Sub

    Public Class TimerState
        Public Event UpdateTime(ByVal Jump As Double)
        Public Event ChangeText()

        Sub TimerTask(ByVal Duration As Double)
            Dim Start As Double = DateAndTime.Timer
            Dim Lap As Double = Start
            While DateAndTime.Timer < Start + Duration
                ' Lap moves forward by a fixed 0.1 rather than to the current time, so ticks stay
                ' on a 0.1-second grid. For example, with Start at 100.00, a check at 100.13
                ' reports 0.13 and sets Lap to 100.1.
                If DateAndTime.Timer - Lap >= 0.1 Then
                    Lap += 0.1
                    RaiseEvent UpdateTime(DateAndTime.Timer - Start)
                End If
            End While
            ' Raised once, after the duration has elapsed.
            RaiseEvent ChangeText()
        End Sub
    End Class
End Class
