' Signs an operator in by matching the typed code and password against the operator table, then
' copies that operator's details and access flags into shared state. Enter in the code box moves
' focus to the password box, and Enter there or the button runs the same check. After a successful
' login the form hides and xDispatch runs at once; a timer then keeps calling it until it returns
' False, and the form closes.
Imports System.IO
Imports Apollo.ApolloAPI

' Login do GARTAREL (como o Login6 do WELNORIA): operador e palavra passe verificados no PCFOPE;
' depois fica escondido e o Timer1 abre a lista pedida em m_next_prg (GARTAREL_Start.xDispatch).
Public Class PCFSYS_Login

    Private Sub sOper_KeyPress(sender As Object, e As KeyPressEventArgs) Handles sOper.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then sPass.Focus() : e.Handled = True
    End Sub

    Private Sub sPass_KeyPress(sender As Object, e As KeyPressEventArgs) Handles sPass.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then e.Handled = True : xEntrar()
    End Sub

    Private Sub btnEntrar_Click(sender As Object, e As EventArgs) Handles btnEntrar.Click
        xEntrar()
    End Sub

    Private Sub xEntrar()
        ' Typing EXIT as the operator code closes the form without opening any table.
        If Trim(sOper.Text) = "EXIT" Then Close() : Exit Sub
        Dim z = XUSE(fPCFOPE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        ' The code is padded with spaces and cut to 4 characters to match the key width, so "AB"
        ' seeks "AB  " and "ABCDE" seeks "ABCD".
        sx_Seek(Mid(sOper.Text & Space(4), 1, 4))
        If Not sx_Found() Then
            sx_Close()
            MsgBox(xLang("Código de Operador inválido", "Operator code invalid", "Codigo de Operador invalido", "???"), MsgBoxStyle.Critical)
            sOper.Focus()
            Exit Sub
        End If
        ' The comparison below reads w_password after xPass, so it is cleared first; the typed
        ' password is trimmed, then padded or cut to 8 characters.
        w_password = ""
        xPass(Mid(Trim(sPass.Text) & Space(8), 1, 8))
        ' The stored O_PASS gets the same trim and 8-character padding, without xPass. Each
        ' failure closes the table before returning, so no table stays open.
        If Mid(Trim(sx_GetString("O_PASS")) & Space(8), 1, 8) <> w_password Then
            sx_Close()
            MsgBox(xLang("Palavra Passe inválida", "Invalid password", "Senha de acesso invalida", "???"), MsgBoxStyle.Critical)
            sPass.Focus()
            Exit Sub
        End If
        mOper = sx_GetString("O_OPER")
        mOperID = sx_GetString("O_OPER_ID")
        mOperName = sx_GetString("O_NAME")
        mOperPass = w_password
        mOperEmailAddr = Trim(sx_GetString("O_ML_ADDR"))
        mOperSMTPServer = Trim(sx_GetString("O_ML_SMTP"))
        mOperSMTPUser = Trim(sx_GetString("O_ML_USER"))
        mOperSMTPPass = Trim(sx_GetString("O_ML_PASS"))
        ' Only "XX" in O_MASTER gives "S"; any other value gives "N".
        opMaster = If(sx_GetString("O_MASTER") = "XX", "S", "N")
        opCobra = sx_GetString("O_AUTH_COB")
        opPag = sx_GetString("O_AUTH_PAG")
        opPrint = sx_GetString("O_AUTH_PRT")
        opRent = sx_GetString("O_AUTH_REN")
        opCre = sx_GetString("O_AUTH_CRE")
        opCli = sx_GetString("O_AUTH_CLI")
        opFor = sx_GetString("O_AUTH_FOR")
        opPro = sx_GetString("O_AUTH_PRO")
        opGestBob = sx_GetString("O_AUTH_BOB")
        opStocksNegativos = sx_GetString("O_AUTH_STK")
        opVendasAbaixoPVM = sx_GetString("O_AUTH_PVM")
        opViewCC_e_Info = sx_GetString("O_AUTH_CCC")
        opGestDescontos = sx_GetString("O_AUTH_DES")
        opControloEncomendas = sx_GetString("O_AUTH_ENC")
        opOperLim = sx_GetString("O_OPER_LIM")
        opRecalc = sx_GetString("O_PCF0O4")
        opParame = sx_GetString("WELNORIA1")
        opUtil = sx_GetString("WELNORIA2")
        opOpers = sx_GetString("WELNORIA4")
        opBloqMes = sx_GetString("WELNORIA7")
        opManutPrc = sx_GetString("O_PCF0M1")
        opInvent = sx_GetString("O_PCF0M2")
        opTransfCont = sx_GetString("O_PCF0M4")
        opFactAuto = sx_GetString("O_PCF0M6")
        mOperSMTPPort = 25
        mOperSMTPTimeOut = 5
        sx_Close()

        Cursor = Cursors.WaitCursor
        xSetPath() ' agora com o operador (agenda do operador)
        ' PCFOPP is created when missing, so the read-write open below has a file.
        If Not File.Exists(mPath3 + "PCFOPP.DBF") Then xCreatePCFOPP()
        z = XUSE(fPCFOPP, "RW")
        sx_SetOrder(sx_TagArea("PCFOPP"))
        sx_Seek(mOper)
        m_next_prg = If(sx_Eof(), "", Trim(sx_GetString("O_GARTAREL")))
        sx_Close()
        xDefineAcessos()
        mLast = ""
        m_next_prg = xPrimeiraLista()
        Hide()
        Cursor = Cursors.Default
        ' The first dispatch runs straight away; the timer then repeats it every 400 ms.
        xDispatch()
        Timer1.Interval = 400
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The timer is stopped before Close so no further tick calls xDispatch.
        If Not xDispatch() Then Timer1.Enabled = False : Close()
    End Sub
End Class
