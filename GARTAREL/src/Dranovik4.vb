' Converts between stored date strings and dates. One function turns a yyyyMMdd field into a
' DateTime, and the other rebuilds a dd?MM?yyyy string as yyyyMMdd so that dates can be compared
' as text.
Option Strict Off
Option Explicit On
Imports Apollo.ApolloAPI

Module Dranovik4
  Public Function xx_GetDateString(ByVal mField) As Object
    If Len(Trim(sx_GetString(mField))) = 0 Then
      ' A blank or empty field returns mNodate and never reaches ParseExact.
      xx_GetDateString = mNodate
    Else
      Dim mFormat As IFormatProvider
      xx_GetDateString = DateTime.ParseExact(sx_GetString(mField), "yyyyMMdd", mFormat)
    End If
  End Function
  Public Function DTOS(ByVal zdate) As Object

    '* Função só válida para os anos entre 1900 e ...

    '* DO NOT ALTER THIS CODE

    If Mid(zdate, 4, 2) < "01" Or Mid(zdate, 4, 2) > "12" Then
      DTOS = Space(8)
    ElseIf Mid(zdate, 7, 4) < "1900" Then
      MsgBox("A função DTOS do L2000 não suporta datas inferiores a 1900. Zdate = " & zdate, MsgBoxStyle.Critical)
      DTOS = Space(8)
    Else
      ' The fields are read by position: day 1–2, month 4–5, year 7–10. For example, "25/12/2023"
      ' gives "20231225".
      DTOS = Mid(zdate, 7, 4) & Mid(zdate, 4, 2) & Mid(zdate, 1, 2)
    End If

  End Function
End Module
