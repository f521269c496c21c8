' Handles toolbar clicks: xToolBar1Click matches the caption in botao and opens a form, shows the
' context menu, starts an external program through Shell, or calls Exit_Query. Most forms open
' with ShowDialog, so the call waits until they close; the speed-quote and Bobines forms use Show
' and return at once.
Partial Module Lasernet1
    ' (these globals are declared once, in Lasernet1.vb)


    Function xToolBar1Click(ToolBar1, botao, mContext, mPrograma)
        ' botao must equal a Case caption exactly, accents included; any other value does nothing.
        Select Case botao
            Case "Ajuda"
                'Mensagem a implementar Rotina Ajuda de Contexto
                MsgBox("Implementar Ajuda de Contexto aqui")
            Case "Clientes"
                Dim x As New NORVALIA
                x.ShowDialog()
            Case "Forn"
                Dim x As New PCFFOR
                x.ShowDialog()
            Case "Prod"
                Dim x As New PCFPRO_Lista
                x.ShowDialog()
            Case "Calc"
                Dim x As New PCFCAL
                x.ShowDialog()
            Case "Calend"
                Dim x As New PCFCLD
                x.ShowDialog()
            Case "Menu"
                ' The point is an offset of 350, 110 from the top-left of mPrograma.
                mContext.Show(mPrograma, New Point(350, 110))

            Case "Teclado"
                Dim mLauncher
                mLauncher = mPrgFolder + "\Beldavel\LaserWin\FreeVK.exe"
                Shell(mLauncher, 1)
            Case "Email"
                Dim x As New PCFEML
                x.ShowDialog()
            Case "Notas"
                Dim x As New PCFL27_Notas
                x.ShowDialog()
                Dim WDRef As Object = False

            Case "Agenda"
                Dim x As New NORVALIA_CRM_Agenda
                x.ShowDialog()
            Case "Scanner"
                ' mCallFrom is set before the form is created, so the value is already in place
                ' while the form runs.
                mCallFrom = "X"
                Dim x As New PCFSYS_List_Documents
                x.ShowDialog()
            Case "Orç Rápido"
                ' Trim removes surrounding spaces, so a padded mContrib still opens the _Mig
                ' speed-quote form.
                If Trim(mContrib) = "502884347" Then
                    Dim xSpeedQuote As New PCFPRO_SpeedQuote_Mig
                    xSpeedQuote.Show()
                Else
                    Dim xSpeedQuote As New PCFPRO_SpeedQuote
                    xSpeedQuote.Show()
                End If
            Case "Pedidos"
                Dim x As New PCFL83_Pedidos_ao_Armazém
                x.ShowDialog()
            Case "CRM"
                Dim x As New NORVALIA_CRM_Lista_Actividades
                x.ShowDialog()
            Case "Actividades"
                mFunction = ""
                Dim x As New PCFR90_Lista_Actividades
                x.ShowDialog()
            Case "Bobines"
                Dim xBL As New PCFTAB_Bobines
                xBL.Show()
            Case "Assinatura"
                Dim mLauncher
                ' Only the exact text "Produção" uses the path under mPrgFolder; any other
                ' mEnvironment uses the fixed absolute path.
                If mEnvironment = "Produção" Then
                    mLauncher = mPrgFolder + "\Beldavel\LaserWin\PCF03.exe"
                Else
                    mLauncher = "E:\AA2000\PCF03\PCF03\bin\Release\PCF03.exe"
                End If
                Shell(mLauncher, 1)
            Case "Saída"
                Exit_Query()
        End Select
    End Function

    Function xBloqueia(Tipo, Numero, Operacao)
    End Function


End Module
