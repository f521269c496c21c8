' Sets the shared field mCentro to a cost-centre code, chosen from a department code or from the
' second character of Lasernet1.mNumber.
Partial Public Class PCFXPC_Transferencia_Contabilidade
    Inherits System.Windows.Forms.Form

#Region "Stored Procedures"

    Public Function xCentroCusto(ByVal mDept As Object)
        ' Tests run in order and the first match wins, so mDept "LB" with mNumber "XA5" gives
        ' "10".
        If mDept = "AR" Or Mid(Lasernet1.mNumber, 2, 1) = "A" Then
            ' The code is seven spaces and then two digits, nine characters in all.
            mCentro = Space(7) & "10"
        ElseIf mDept = "LB" Or Mid(Lasernet1.mNumber, 2, 1) = "B" Then
            mCentro = Space(7) & "20"
        ElseIf mDept = "FB" Or Mid(Lasernet1.mNumber, 2, 1) = "C" Then
            mCentro = Space(7) & "50"
        Else : mCentro = Space(7) & "00"
        End If
    End Function

#End Region

End Class
