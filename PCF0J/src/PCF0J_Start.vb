' The start of PCF0J: PCF0J <guide number> [J10|J20] opens the guide's data (PCFJ10, the default) or its AT code (PCFJ20).
Imports Apollo.ApolloAPI
Module PCF0J_Start

    Public Sub Main(ByVal args() As String)
        If args.Length = 0 OrElse Trim(args(0)) = "" Then
            MsgBox("Falta o número da guia: PCF0J <guia> [J10|J20]", MsgBoxStyle.Critical)
            Exit Sub
        End If
        xInicializa()
        mGuiaNum = Trim(args(0))
        If args.Length > 1 AndAlso args(1).ToUpper.EndsWith("J20") Then
            Application.Run(New PCFJ20_Inset_Code)
        Else
            Application.Run(New PCFJ10_Dados_da_Guia)
        End If
    End Sub

    ' The session as PCF0N's PCFN01_Main_Ver4 and WELNORIA's Login6 set it up: Apollo's dates, the data paths from PCFDIR.
    Public Sub xInicializa()
        sx_SetCentury(-1)
        sx_SetDateFormat(2)
        mTempFolder = "C:\L2000Temp\"
        sx_Use(mTempFolder & "PCFDIR", "PCFDIR", OPEN_READONLY, SDEFOX)
        sx_GoTop()
        mPath1 = Trim(sx_GetString("D_PATH1")) & "\"
        mPath3 = Trim(sx_GetString("D_PATH3")) & "\"
        sx_Close()
        xSAFT_SetPath()
    End Sub

End Module
