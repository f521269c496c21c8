' Converts every record still marked as escudos into euros across ten files, one after another,
' from a single button click. Each pass opens the file named by a Dranovik1 field through
' DranovikX.XUSE and walks it from the top with the sx_ cursor calls. For each matching record it
' locks the record, divides the money fields by Dranovik1.mEscEcu, rounds the results, writes them
' back and sets the currency marker to "EUR". Label1 and ProgressBar1 show which file is being
' processed and how far the walk has reached. Each pass closes its file before the next one opens
' it.
Imports Apollo.ApolloAPI

Public Class PCFCNV_Converte_Euros

    ''' <summary>
    ''' Sets the title text only. The same label is later overwritten with each file's name and
    ''' record count, and then with the final message.
    ''' </summary>
    Private Sub PCFCNV_Converte_Euros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '
        '  Label
        '
        Label1.Text = "Converte Transacções em Escudos para Euros"


    End Sub

    ''' <summary>
    ''' Disposing the form closes it without converting anything. It cannot stop a conversion
    ''' already running, because the save handler keeps the UI thread busy until it returns.
    ''' </summary>
    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The ten passes run in a fixed order. An exception in one pass stops the rest, leaving
    ''' earlier files converted and later ones untouched. Each pass selects records by the "ESC"
    ''' marker and rewrites it as "EUR", so pressing the button again converts only the records
    ''' still in escudos.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        ' These are declared as Object, so the arithmetic and assignments on them are late-bound.
        Dim mRecCount As Object
        Dim mContador As Object
        Dim mTotal As Object

        mContador = 0
        ' The file is opened with "RW" because the loop writes values back. From here until
        ' sx_Close, the sx_ calls act on this file.
        DranovikX.XUSE(Dranovik1.fPCFFCT, "RW")
        mRecCount = sx_RecCount()
        Label1.Text = Dranovik1.fPCFFCT & Space(3) & CStr(mRecCount) & " registos"
        Label1.Refresh()
        ProgressBar1.Minimum = 1
        ' The bar's range is 1 to the record count, because sx_RecNo is used as its value on each
        ' step.
        ProgressBar1.Maximum = mRecCount
        sx_GoTop()
        ' The loop ends when sx_Eof returns nonzero. sx_Skip(1) at the bottom is the only step
        ' forward, so the body must always reach it.
        While sx_Eof() = 0
            ProgressBar1.Value = sx_RecNo
            ' Only records still marked "ESC" are changed. Once the marker becomes "EUR", the same
            ' record is never divided a second time.
            If sx_GetString("F_MOEDA") = "ESC" Then
                sx_Rlock(sx_RecNo)
                ' Both amounts are read before either one is written. For example, with a divisor
                ' of 8, an F_TOTLIQ of 1001 gives 125.125. Math.Round to 2 places uses its default
                ' round-to-even rule, so 125.12 is stored. The shared Dranovik1.mTotLiq field
                ' keeps the last converted value after the loop ends.
                Dranovik1.mTotLiq = Math.Round(sx_GetDouble("F_TOTLIQ") / Dranovik1.mEscEcu, 2)
                mTotal = Math.Round(sx_GetDouble("F_RECVD") / Dranovik1.mEscEcu, 2)

                sx_PutDouble("F_TOTLIQ", Dranovik1.mTotLiq)
                sx_PutDouble("F_RECVD", mTotal)
                ' F_ROUND is set to 2 to match the two decimal places used for the totals written
                ' just above.
                sx_PutDouble("F_ROUND", 2)
                ' The marker is written after the amounts, so a record is marked "EUR" only once
                ' its values have been replaced.
                sx_PutString("F_MOEDA", "EUR")

                mContador = mContador + 1
            End If
            sx_Skip(1)
        End While
        sx_Close()

        mContador = 0
        ' Runs the same conversion as the previous pass, on the file named by fPCFENT, which uses
        ' the same F_ field names.
        DranovikX.XUSE(Dranovik1.fPCFENT, "RW")
        mRecCount = sx_RecCount()
        Label1.Text = Dranovik1.fPCFENT & Space(3) & CStr(mRecCount) & " registos"
        Label1.Refresh()
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = mRecCount

        sx_GoTop()
        While sx_Eof() = 0
            ProgressBar1.Value = sx_RecNo
            If sx_GetString("F_MOEDA") = "ESC" Then
                sx_Rlock(sx_RecNo)
                Dranovik1.mTotLiq = Math.Round(sx_GetDouble("F_TOTLIQ") / Dranovik1.mEscEcu, 2)
                mTotal = Math.Round(sx_GetDouble("F_RECVD") / Dranovik1.mEscEcu, 2)

                sx_PutDouble("F_TOTLIQ", Dranovik1.mTotLiq)
                sx_PutDouble("F_RECVD", mTotal)
                sx_PutDouble("F_ROUND", 2)
                sx_PutString("F_MOEDA", "EUR")

                mContador = mContador + 1
            End If
            sx_Skip(1)
        End While
        sx_Close()

        mContador = 0
        ' This file uses A_ field names, and its marker is A_MOEDA. Only the unit price is
        ' converted here.
        DranovikX.XUSE(Dranovik1.fPCFMOV, "RW")
        mRecCount = sx_RecCount()
        Label1.Text = Dranovik1.fPCFMOV & Space(3) & CStr(mRecCount) & " registos"
        Label1.Refresh()
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = mRecCount

        sx_GoTop()
        While sx_Eof() = 0
            ProgressBar1.Value = sx_RecNo
            If sx_GetString("A_MOEDA") = "ESC" Then
                sx_Rlock(sx_RecNo)
                ' Unit prices are rounded to Dranovik1.mDec places, not 2, so they can keep more
                ' precision than the totals.
                Dranovik1.mUnit = Math.Round(sx_GetDouble("A_UNIT") / Dranovik1.mEscEcu, Dranovik1.mDec)
                ' The converted price is passed through the shared Dranovik1.mUnit field, which
                ' keeps the last value after the loop ends.
                sx_PutDouble("A_UNIT", Dranovik1.mUnit)
                sx_PutString("A_MOEDA", "EUR")

                mContador = mContador + 1
            End If
            sx_Skip(1)
        End While
        sx_Close()

        mContador = 0
        ' R_VALUE, R_DESC and R_IVA are each divided and rounded on their own, so their sum can
        ' differ by a cent from rounding the total. For example, with a divisor of 8, two fields
        ' of 1 each become 0.12, giving a sum of 0.24, while 2 divided by 8 rounds to 0.25.
        DranovikX.XUSE(Dranovik1.fPCFREC, "RW")
        mRecCount = sx_RecCount()
        Label1.Text = Dranovik1.fPCFREC & Space(3) & CStr(mRecCount) & " registos"
        Label1.Refresh()
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = mRecCount

        sx_GoTop()
        While sx_Eof() = 0
            ProgressBar1.Value = sx_RecNo
            If sx_GetString("R_MODO") = "ESC" Then
                sx_Rlock(sx_RecNo)
                mTotal = Math.Round(sx_GetDouble("R_VALUE") / Dranovik1.mEscEcu, 2)
                sx_PutDouble("R_VALUE", mTotal)

                mTotal = Math.Round(sx_GetDouble("R_DESC") / Dranovik1.mEscEcu, 2)
                sx_PutDouble("R_DESC", mTotal)

                mTotal = Math.Round(sx_GetDouble("R_IVA") / Dranovik1.mEscEcu, 2)
                sx_PutDouble("R_IVA", mTotal)

                sx_PutString("R_MODO", "EUR")

                mContador = mContador + 1
            End If
            sx_Skip(1)
        End While
        sx_Close()

        mContador = 0
        ' This file has a single C_VALUE amount with C_MODO as its marker. The fPCFPFO and fPCFPOT
        ' passes below use the same layout.
        DranovikX.XUSE(Dranovik1.fPCFCUR, "RW")
        mRecCount = sx_RecCount()
        Label1.Text = Dranovik1.fPCFCUR & Space(3) & CStr(mRecCount) & " registos"
        Label1.Refresh()
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = mRecCount
        sx_GoTop()
        While sx_Eof() = 0
            ProgressBar1.Value = sx_RecNo
            If sx_GetString("C_MODO") = "ESC" Then
                sx_Rlock(sx_RecNo)
                mTotal = Math.Round(sx_GetDouble("C_VALUE") / Dranovik1.mEscEcu, 2)
                sx_PutDouble("C_VALUE", mTotal)

                sx_PutString("C_MODO", "EUR")
                mContador = mContador + 1

            End If
            sx_Skip(1)
        End While
        sx_Close()

        mContador = 0
        ' This file has a single L_VALUE amount with L_MODO as its marker, the same layout as the
        ' fPCFPLE pass.
        DranovikX.XUSE(Dranovik1.fPCFLET, "RW")
        mRecCount = sx_RecCount()
        Label1.Text = Dranovik1.fPCFLET & Space(3) & CStr(mRecCount) & " registos"
        Label1.Refresh()
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = mRecCount
        sx_GoTop()
        While sx_Eof() = 0
            ProgressBar1.Value = sx_RecNo
            If sx_GetString("L_MODO") = "ESC" Then
                sx_Rlock(sx_RecNo)
                mTotal = Math.Round(sx_GetDouble("L_VALUE") / Dranovik1.mEscEcu, 2)
                sx_PutDouble("L_VALUE", mTotal)

                sx_PutString("L_MODO", "EUR")
                mContador = mContador + 1

            End If
            sx_Skip(1)
        End While
        sx_Close()

        mContador = 0
        ' Uses the same R_ fields as the fPCFREC pass, so each of the three amounts is rounded
        ' separately here as well.
        DranovikX.XUSE(Dranovik1.fPCFPAG, "RW")
        mRecCount = sx_RecCount()
        Label1.Text = Dranovik1.fPCFPAG & Space(3) & CStr(mRecCount) & " registos"
        Label1.Refresh()
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = mRecCount
        sx_GoTop()
        While sx_Eof() = 0
            ProgressBar1.Value = sx_RecNo
            If sx_GetString("R_MODO") = "ESC" Then
                sx_Rlock(sx_RecNo)
                mTotal = Math.Round(sx_GetDouble("R_VALUE") / Dranovik1.mEscEcu, 2)
                sx_PutDouble("R_VALUE", mTotal)

                mTotal = Math.Round(sx_GetDouble("R_DESC") / Dranovik1.mEscEcu, 2)
                sx_PutDouble("R_DESC", mTotal)

                mTotal = Math.Round(sx_GetDouble("R_IVA") / Dranovik1.mEscEcu, 2)
                sx_PutDouble("R_IVA", mTotal)

                sx_PutString("R_MODO", "EUR")
                mContador = mContador + 1

            End If
            sx_Skip(1)
        End While
        sx_Close()

        mContador = 0
        ' P_TOTAL, P_PAID and P_DISCOUNT are converted and rounded independently, and P_MODO is
        ' the marker.
        DranovikX.XUSE(Dranovik1.fPCFPAY, "RW")
        mRecCount = sx_RecCount()
        Label1.Text = Dranovik1.fPCFPAY & Space(3) & CStr(mRecCount) & " registos"
        Label1.Refresh()
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = mRecCount
        sx_GoTop()
        While sx_Eof() = 0
            ProgressBar1.Value = sx_RecNo
            If sx_GetString("P_MODO") = "ESC" Then
                sx_Rlock(sx_RecNo)
                mTotal = Math.Round(sx_GetDouble("P_TOTAL") / Dranovik1.mEscEcu, 2)
                sx_PutDouble("P_TOTAL", mTotal)

                mTotal = Math.Round(sx_GetDouble("P_PAID") / Dranovik1.mEscEcu, 2)
                sx_PutDouble("P_PAID", mTotal)

                mTotal = Math.Round(sx_GetDouble("P_DISCOUNT") / Dranovik1.mEscEcu, 2)
                sx_PutDouble("P_DISCOUNT", mTotal)

                sx_PutString("P_MODO", "EUR")
                mContador = mContador + 1


            End If
            sx_Skip(1)
        End While
        sx_Close()


        mContador = 0
        ' Uses the C_ layout, as in the fPCFCUR pass.
        DranovikX.XUSE(Dranovik1.fPCFPFO, "RW")
        mRecCount = sx_RecCount()
        Label1.Text = Dranovik1.fPCFPFO & Space(3) & CStr(mRecCount) & " registos"
        Label1.Refresh()
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = mRecCount
        sx_GoTop()
        While sx_Eof() = 0
            ProgressBar1.Value = sx_RecNo
            If sx_GetString("C_MODO") = "ESC" Then
                sx_Rlock(sx_RecNo)
                mTotal = Math.Round(sx_GetDouble("C_VALUE") / Dranovik1.mEscEcu, 2)
                sx_PutDouble("C_VALUE", mTotal)

                sx_PutString("C_MODO", "EUR")
                mContador = mContador + 1

            End If
            sx_Skip(1)
        End While
        sx_Close()

        mContador = 0
        ' Uses the L_ layout, as in the fPCFLET pass.
        DranovikX.XUSE(Dranovik1.fPCFPLE, "RW")
        mRecCount = sx_RecCount()
        Label1.Text = Dranovik1.fPCFPLE & Space(3) & CStr(mRecCount) & " registos"
        Label1.Refresh()
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = mRecCount
        sx_GoTop()
        While sx_Eof() = 0
            ProgressBar1.Value = sx_RecNo
            If sx_GetString("L_MODO") = "ESC" Then
                sx_Rlock(sx_RecNo)
                mTotal = Math.Round(sx_GetDouble("L_VALUE") / Dranovik1.mEscEcu, 2)
                sx_PutDouble("L_VALUE", mTotal)

                sx_PutString("L_MODO", "EUR")
                mContador = mContador + 1

            End If
            sx_Skip(1)
        End While
        sx_Close()

        mContador = 0
        ' This is the last pass, and it uses the C_ layout again.
        DranovikX.XUSE(Dranovik1.fPCFPOT, "RW")
        mRecCount = sx_RecCount()
        Label1.Text = Dranovik1.fPCFPOT & Space(3) & CStr(mRecCount) & " registos"
        Label1.Refresh()
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = mRecCount
        sx_GoTop()
        While sx_Eof() = 0
            ProgressBar1.Value = sx_RecNo
            If sx_GetString("C_MODO") = "ESC" Then
                sx_Rlock(sx_RecNo)
                mTotal = Math.Round(sx_GetDouble("C_VALUE") / Dranovik1.mEscEcu, 2)
                sx_PutDouble("C_VALUE", mTotal)

                sx_PutString("C_MODO", "EUR")
                mContador = mContador + 1

            End If
            sx_Skip(1)
        End While
        sx_Close()

        ' This line is reached only if every pass runs to its end. Otherwise the label still shows
        ' the name and count of the file that was being processed.
        Label1.Text = "Conversão completa!"
        Label1.Refresh()

    End Sub

End Class
