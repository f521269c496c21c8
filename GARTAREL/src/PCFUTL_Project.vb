''' <summary>
''' Shows three years of monthly amounts and their yearly totals as currency, next to twelve
''' editable monthly projection boxes loaded from MMM3. Each edit to a group of three projection
''' boxes recomputes that quarter's sum in QQQ3, the projected total TTT3, the current total plus
''' projection, and the growth percentage from xShowPCT. Return copies the edited boxes back into
''' MMM3 before disposing the form. Apart from the mask, the arrays and totals it reads and writes
''' are not fields of this form, so updated values outlive it.
''' </summary>
Public Class PCFUTL_Project
    Dim XXX3(11)
    Dim mMask As String

    Private Sub PCFUTL_Project_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' "c" is the standard currency format, so every amount below shows with the current
        ' culture's currency symbol and decimals.
        mMask = "c"

        A1.Text = Format(Mes1(0), mMask)
        A2.Text = Format(Mes1(1), mMask)
        A3.Text = Format(Mes1(2), mMask)
        A4.Text = Format(Mes1(3), mMask)
        A5.Text = Format(Mes1(4), mMask)
        A6.Text = Format(Mes1(5), mMask)
        A7.Text = Format(Mes1(6), mMask)
        A8.Text = Format(Mes1(7), mMask)
        A9.Text = Format(Mes1(8), mMask)
        A10.Text = Format(Mes1(9), mMask)
        A11.Text = Format(Mes1(10), mMask)
        A12.Text = Format(Mes1(11), mMask)

        B1.Text = Format(Mes2(0), mMask)
        B2.Text = Format(Mes2(1), mMask)
        B3.Text = Format(Mes2(2), mMask)
        B4.Text = Format(Mes2(3), mMask)
        B5.Text = Format(Mes2(4), mMask)
        B6.Text = Format(Mes2(5), mMask)
        B7.Text = Format(Mes2(6), mMask)
        B8.Text = Format(Mes2(7), mMask)
        B9.Text = Format(Mes2(8), mMask)
        B10.Text = Format(Mes2(9), mMask)
        B11.Text = Format(Mes2(10), mMask)
        B12.Text = Format(Mes2(11), mMask)

        C1.Text = Format(Mes3(0), mMask)
        C2.Text = Format(Mes3(1), mMask)
        C3.Text = Format(Mes3(2), mMask)
        C4.Text = Format(Mes3(3), mMask)
        C5.Text = Format(Mes3(4), mMask)
        C6.Text = Format(Mes3(5), mMask)
        C7.Text = Format(Mes3(6), mMask)
        C8.Text = Format(Mes3(7), mMask)
        C9.Text = Format(Mes3(8), mMask)
        C10.Text = Format(Mes3(9), mMask)
        C11.Text = Format(Mes3(10), mMask)
        C12.Text = Format(Mes3(11), mMask)

        ' Projection boxes stay unformatted, since the change handlers and Return read these boxes
        ' back as numbers.
        P1.Text = CDbl(MMM3(0))
        P2.Text = CDbl(MMM3(1))
        P3.Text = CDbl(MMM3(2))
        P4.Text = CDbl(MMM3(3))
        P5.Text = CDbl(MMM3(4))
        P6.Text = CDbl(MMM3(5))
        P7.Text = CDbl(MMM3(6))
        P8.Text = CDbl(MMM3(7))
        P9.Text = CDbl(MMM3(8))
        P10.Text = CDbl(MMM3(9))
        P11.Text = CDbl(MMM3(10))
        P12.Text = CDbl(MMM3(11))

        ' Each of the four QQQ3 entries is a quarter, the sum of three consecutive projection
        ' boxes.
        T1.Text = Format(QQQ3(0), mMask)
        T2.Text = Format(QQQ3(1), mMask)
        T3.Text = Format(QQQ3(2), mMask)
        T4.Text = Format(QQQ3(3), mMask)

        Y1.Text = Format(Tot1(0), mMask)
        Y2.Text = Format(Tot1(1), mMask)
        Y3.Text = Format(Tot1(2), mMask)

        ' Y5 adds the projection to Tot1(2); for example Tot1(2) 5000 and TTT3 3000 show 8000.
        Y4.Text = Format(TTT3, mMask)
        Y5.Text = Format(Tot1(2) + TTT3, mMask)

        If Tot1(0) <> 0 Then
            ' Growth of the year before last against the year before it. For example, 1000 to 1205
            ' gives 20.5%. The earlier total must be nonzero to avoid dividing by zero.
            PCT1.Text = Format((((Tot1(1) - Tot1(0)) / Tot1(0)) * 100), "###.#") & "%"
        Else
            ' With a zero base total, 0 is shown instead of a percentage.
            PCT1.Text = 0
        End If

        xShowPCT()

        lblAnoA.Text = Today.Year.ToString
        lblAnoB.Text = Today.Year - 1.ToString
        lblAnoC.Text = Today.Year - 2.ToString

        lblAnoX.Text = "Previsão para resto de " & Today.Year.ToString
    End Sub

    Private Sub btnReturn_Click(sender As System.Object, e As System.EventArgs) Handles btnReturn.Click
        ' Edits are copied into MMM3 before Dispose so the projection survives the form closing.
        MMM3(0) = P1.Text
        MMM3(1) = P2.Text
        MMM3(2) = P3.Text
        MMM3(3) = P4.Text
        MMM3(4) = P5.Text
        MMM3(5) = P6.Text
        MMM3(6) = P7.Text
        MMM3(7) = P8.Text
        MMM3(8) = P9.Text
        MMM3(9) = P10.Text
        MMM3(10) = P11.Text
        MMM3(11) = P12.Text

        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Any edit in the first quarter's boxes resums only QQQ3(0); all three boxes must hold text
    ''' CDbl can parse.
    ''' </summary>
    Private Sub P1_Change(sender As System.Object, e As System.EventArgs) Handles P1.Change, P2.Change, P3.Change
        QQQ3(0) = CDbl(P1.Text) + CDbl(P2.Text) + CDbl(P3.Text)
        T1.Text = Format(QQQ3(0), mMask)

        ' The other quarters keep their last sums, so the total is correct only once each
        ' quarter's sum is current.
        TTT3 = QQQ3(0) + QQQ3(1) + QQQ3(2) + QQQ3(3)
        Y4.Text = Format(TTT3, mMask)
        Y5.Text = Format(Tot1(2) + TTT3, mMask)
        xShowPCT()
    End Sub

    ''' <summary>
    ''' Second quarter, same steps on QQQ3(1).
    ''' </summary>
    Private Sub P4_Change(sender As System.Object, e As System.EventArgs) Handles P4.Change, P5.Change, P6.Change
        QQQ3(1) = CDbl(P4.Text) + CDbl(P5.Text) + CDbl(P6.Text)
        T2.Text = Format(QQQ3(1), mMask)

        TTT3 = QQQ3(0) + QQQ3(1) + QQQ3(2) + QQQ3(3)
        Y4.Text = Format(TTT3, mMask)
        Y5.Text = Format(Tot1(2) + TTT3, mMask)
        xShowPCT()
    End Sub

    ''' <summary>
    ''' Third quarter, same steps on QQQ3(2).
    ''' </summary>
    Private Sub P7_Change(sender As System.Object, e As System.EventArgs) Handles P7.Change, P8.Change, P9.Change
        QQQ3(2) = CDbl(P7.Text) + CDbl(P8.Text) + CDbl(P9.Text)
        T3.Text = Format(QQQ3(2), mMask)

        TTT3 = QQQ3(0) + QQQ3(1) + QQQ3(2) + QQQ3(3)
        Y4.Text = Format(TTT3, mMask)
        Y5.Text = Format(Tot1(2) + TTT3, mMask)
        xShowPCT()
    End Sub

    ''' <summary>
    ''' Fourth quarter, same steps on QQQ3(3).
    ''' </summary>
    Private Sub P10_Change(sender As System.Object, e As System.EventArgs) Handles P10.Change, P11.Change, P12.Change
        QQQ3(3) = CDbl(P10.Text) + CDbl(P11.Text) + CDbl(P12.Text)
        T4.Text = Format(QQQ3(3), mMask)

        TTT3 = QQQ3(0) + QQQ3(1) + QQQ3(2) + QQQ3(3)
        Y4.Text = Format(TTT3, mMask)
        Y5.Text = Format(Tot1(2) + TTT3, mMask)
        xShowPCT()
    End Sub
    ''' <summary>
    ''' Compares the current total plus projection with Tot1(1); for example Tot1(1) 8000 and
    ''' Tot1(2)+TTT3 9000 give (1000/8000)*100, shown as 12.5%.
    ''' </summary>
    Function xShowPCT()
        If Tot1(1) <> 0 Then
            PCT2.Text = Format((((Tot1(2) + TTT3) - Tot1(1)) / Tot1(1)) * 100, "###.#") & "%"
        Else
            PCT2.Text = 0
        End If

    End Function
End Class
