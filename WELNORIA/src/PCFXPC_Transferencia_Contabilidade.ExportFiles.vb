' Turns the data chosen on the form into text export files and can hand the PHC set to Outlook as
' mail attachments. btnSave_Click picks a path from the option buttons: it builds empty Apollo
' tables under mTempFolder, has separate fill methods load them, then calls xCriaFicheiroTexto1 or
' xCriaFicheiroTexto2 to copy a table to text. Those two read the target path from sFicheiro.Text
' into the shared field mFullPath, which xMerge and xReplaceCommas then read, so a text export
' must set it before either runs. The four fixed .DAT names written by xCriaFicheiroTexto2 are the
' same files xEnviaDados attaches.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Text
Imports Apollo

Partial Public Class PCFXPC_Transferencia_Contabilidade
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Opens an Outlook mail with the four .DAT exports from mTempFolder attached and shows it to
    ''' the user rather than sending it, so the user can still edit or cancel it.
    ''' </summary>
    Function xEnviaDados()
        ' With errors resumed, a missing registry key leaves APP_PATH as Nothing, and Nothing
        ' compares equal to "" in Visual Basic, so that case also reaches the not-installed
        ' message below.
        On Error Resume Next

        Dim RegistryKeyOutlook As Object = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\\microsoft\\windows\\currentversion\\app paths\\OUTLOOK.EXE")
        Dim APP_PATH As String = RegistryKeyOutlook.GetValue("Path")

        If APP_PATH = "" Then
            MsgBox("O Microsoft Outlook não está instalado neste computador!", MsgBoxStyle.Critical)
            Exit Function
        End If

        Dim Found As Object
        Dim strComputer As Object
        Dim Found2 As Object
        Dim objWMIService As Object
        Dim objItems As Object
        Dim Process As Object
        Dim strTitle As Object
        Dim strProcess As Object
        Dim oApp As Object


        Found = False
        strProcess = "OUTLOOK.exe"
        Found2 = False


        ' WMI moniker for the local machine; InstancesOf below enumerates every running process
        ' through it.
        strComputer = "winmgmts://."

        objWMIService = GetObject(CStr(strComputer))

        For Each Process In objWMIService.InstancesOf("win32_process")
            ' UCase on both sides makes the name match case-insensitive, so "outlook.exe" and
            ' "OUTLOOK.EXE" both count as a running Outlook.
            If UCase(Process.name) = UCase(strProcess) Then
                MsgBox("Por favor, feche primeiro o Outlook", MsgBoxStyle.Critical)
                Found = True
            End If
        Next

        ' When Outlook is already running, the code attaches to that instance with GetObject
        ' instead of starting a second one with CreateObject.
        If Found = True Then
            oApp = GetObject(, "Outlook.application")
        Else
            oApp = CreateObject("Outlook.Application", "localhost")
        End If

        Dim oMsg As Outlook.MailItem = oApp.CreateItem(Outlook.OlItemType.olMailItem)
        oMsg.To = "contabilidade@contabilista.example"
        oMsg.Subject = "Envio de Ficheiros para a Contabilidade"

        ' The body names the period from the sDateFrom and sDateTo text boxes exactly as typed,
        ' without parsing them as dates.
        Dim Body1
        Body1 = "Caro Jorge, " & vbCrLf & vbCrLf
        Body1 = Body1 & "Junto seguem os ficheiros para a Contabilidade para o período entre "
        Body1 = Body1 & sDateFrom.Text & " e " & sDateTo.Text & vbCrLf & vbCrLf
        Body1 = Body1 & "Com os meus Melhores Cumprimentos" & vbCrLf & vbCrLf & "Paulo Silva" & vbCrLf & "Exemplo Comercial, Lda."

        oMsg.Body = Body1

        Dim selectedFile As String

        ' These paths must match the names xCriaFicheiroTexto2 writes, so renaming an export there
        ' means renaming it here too.
        selectedFile = mTempFolder & "CLIENTES.DAT"
        oMsg.Attachments.Add(selectedFile)

        selectedFile = mTempFolder & "VENDAS.DAT"
        oMsg.Attachments.Add(selectedFile)

        selectedFile = mTempFolder & "FORNECEDORES.DAT"
        oMsg.Attachments.Add(selectedFile)

        selectedFile = mTempFolder & "COMPRAS.DAT"
        oMsg.Attachments.Add(selectedFile)

        oMsg.Display()

        Exit Function

    Err1:
        If Err.Number = 429 Then
            MsgBox("ERRO 429: Por favor, feche primeiro o Outlook", MsgBoxStyle.Critical)
        End If
    End Function


    ''' <summary>
    ''' In PHC mode, exports customers, suppliers, purchases and sales to fixed .DAT files;
    ''' otherwise exports the single option chosen (sales, collections or entities) to the path in
    ''' sFicheiro.Text.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If sPHC.Checked = True Then

            ' Each step sets the form field w_file, which both the table builder and
            ' xCriaFicheiroTexto2 read, then copies it into sFicheiro.Text because
            ' xCriaFicheiroTexto2 takes mFullPath from that box.
            w_file = mTempFolder & "TPHC_CLI"
            Call xCriaTempFilePHC_Clientes(w_file)

            xPHCClientes(w_file)

            sFicheiro.Text = w_file

            Call xCriaFicheiroTexto2("Cli")

            w_file = mTempFolder & "TPHC_FOR"
            ' The supplier table reuses the customer table layout, just as purchases and sales
            ' below share the _Vendas layout.
            Call xCriaTempFilePHC_Clientes(w_file)

            xPHCFornecedores(w_file)

            sFicheiro.Text = w_file

            Call xCriaFicheiroTexto2("For")

            w_file = mTempFolder & "TPHC_COM"
            Call xCriaTempFilePHC_Vendas(w_file)

            ' Purchases and sales are only exported when their fill method returns True; the mail
            ' offer depends only on the sales step.
            If xPHCCompras(w_file) = True Then

                sFicheiro.Text = w_file
                Call xCriaFicheiroTexto2("Ent")

            End If

            w_file = mTempFolder & "TPHC_VEN"
            Call xCriaTempFilePHC_Vendas(w_file)

            If xPHCFacturas(w_file) = True Then

                sFicheiro.Text = w_file
                Call xCriaFicheiroTexto2("Fct")
                Call Show_Grid3_Inv()

                mMsg = "Criou o ficheiro de Clientes, Fornecedores, Compras e Vendas do período seleccionado" & vbCrLf & _
                       "Envia of ficheiros de dados por email agora?"
                If MsgBox(mMsg, MsgBoxStyle.YesNo) = vbYes Then
                    Call xEnviaDados()
                End If

            End If


        Else


            If sFacturas.Checked = True Then

                w_file = mTempFolder & "T0000XPC"
                Call xCriaTempFile1(w_file)

                If xExtraiDados1() = True Then

                    Call xCriaFicheiroTexto1("Fct")
                    Call Show_Grid1_Inv()


                End If

                ' The second context menu item is enabled only while Grid1 has rows, and this
                ' check runs whether or not the extraction succeeded.
                If Grid1.Rows.Count = 0 Then

                    ContextMenuStrip1.Items(1).Enabled = False

                Else

                    ContextMenuStrip1.Items(1).Enabled = True

                End If

            ElseIf sCobrancas.Checked = True Then

                w_file = mTempFolder & "T0000XPC"
                Call xCriaTempFile1(w_file)

                If xExtraiDados2() = True Then

                    Call xCriaFicheiroTexto1("Cob")
                    Call Show_Grid1_Inv()


                End If

                If Grid1.Rows.Count = 0 Then

                    ContextMenuStrip1.Items(1).Enabled = False

                Else

                    ContextMenuStrip1.Items(1).Enabled = True

                End If

            ElseIf sClientes.Checked = True Then

                ' The entities export needs two tables, _I and _T, which xCriaFicheiroTexto1
                ' exports separately and xMerge then interleaves.
                w_fileI = mTempFolder & "T0000XPI"
                w_fileT = mTempFolder & "T0000XPT"
                Call xCriaTempFile3_I(w_fileI)
                Call xCriaTempFile3_T(w_fileT)

                If xExtraiDados3() = True Then

                    Call xCriaFicheiroTexto1("Cli")
                    Call Show_Grid1_Cli()

                End If

                If Grid1.Rows.Count = 0 Then

                    ContextMenuStrip1.Items(1).Enabled = False

                Else

                    ContextMenuStrip1.Items(1).Enabled = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Exports the current temp table to the path in sFicheiro.Text, creating its folder first if
    ''' needed; "Cli" exports two tables and merges them, and any other Tipo exports w_file and
    ''' turns commas into periods.
    ''' </summary>
    Function xCriaFicheiroTexto1(ByVal Tipo)

        mFullPath = Trim(sFicheiro.Text)

        Dim Index As Integer
        Dim Dir As String

        ' Splits the path at the last backslash; for "C:\Exp\VENDAS" Index is 6, FileName is
        ' "VENDAS" and Dir is "C:\Exp".
        Index = mFullPath.LastIndexOf("\")
        Dim FileName As String = mFullPath.Substring(Index + 1)
        Dir = Mid(mFullPath, 1, Index)
        Dim DirExists As Object

        DirExists = False

        If Directory.Exists(Dir) Then
            DirExists = True
        Else
            Directory.CreateDirectory(Dir)
            If Directory.Exists(Dir) Then
                DirExists = True
            End If
        End If

        If DirExists = True Then

            If Tipo = "Cli" Then

                Dim Err_msg As Object

                Err_msg = ApolloAPI.sx_Use(w_fileI, "TempI", OPEN_EXCLUSIVE, SDEFOX)
                ' Selecting the KEY1 tag makes the copy follow that index order; for the _I table,
                ' xCriaTempFile3_I built KEY1 on I_CODI.
                Call ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("KEY1"))
                Err_msg = ApolloAPI.sx_CopyFileText(mFullPath & "_I", 22)
                ' Closing all areas releases the exclusive open before the next table is opened or
                ' the text files are read by xMerge.
                Call ApolloAPI.sx_CloseAll()

                Err_msg = ApolloAPI.sx_Use(w_fileT, "TempT", OPEN_EXCLUSIVE, SDEFOX)
                Call ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("KEY1"))
                Err_msg = ApolloAPI.sx_CopyFileText(mFullPath & "_T", 22)
                Call ApolloAPI.sx_CloseAll()


                Call xMerge()

                MsgBox("Criou o ficheiro de Entidades (Clientes e Fornecedores)", vbInformation)

            Else

                Dim Err_msg As Object

                Err_msg = ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
                Err_msg = ApolloAPI.sx_CopyFileText(mFullPath, 22)
                Call ApolloAPI.sx_CloseAll()

                Call xReplaceCommas()

                ' Any Tipo other than "Cli" and "Fct" gets the collections message, so only the
                ' three values btnSave_Click passes are expected.
                If Tipo = "Fct" Then
                    MsgBox("Criou o ficheiro de Vendas do período seleccionado", vbInformation)
                Else
                    MsgBox("Criou o ficheiro de Cobranças do período seleccionado", vbInformation)
                End If

            End If

        Else

            MsgBox("Não foi possível criar o directório para gravar o ficheiro", vbCritical)

        End If

    End Function

    ''' <summary>
    ''' PHC counterpart of xCriaFicheiroTexto1: exports w_file to a fixed .DAT name in mTempFolder
    ''' chosen by Tipo and returns True, or False when the folder for sFicheiro.Text could not be
    ''' made.
    ''' </summary>
    Function xCriaFicheiroTexto2(ByVal Tipo)

        mFullPath = Trim(sFicheiro.Text)

        Dim Index As Integer
        Dim Dir As String

        Index = mFullPath.LastIndexOf("\")
        Dim FileName As String = mFullPath.Substring(Index + 1)
        Dir = Mid(mFullPath, 1, Index)
        Dim DirExists As Object

        DirExists = False

        If Directory.Exists(Dir) Then
            DirExists = True
        Else
            Directory.CreateDirectory(Dir)
            If Directory.Exists(Dir) Then
                DirExists = True
            End If
        End If

        If DirExists = True Then

            If Tipo = "Cli" Then

                Dim Err_msg As Object

                Err_msg = ApolloAPI.sx_Use(w_file, "TempT", OPEN_EXCLUSIVE, SDEFOX)
                Call ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("KEY1"))
                Err_msg = ApolloAPI.sx_CopyFileText(mTempFolder & "CLIENTES.DAT", 22)
                Call ApolloAPI.sx_CloseAll()

            ElseIf Tipo = "For" Then

                Dim Err_msg As Object

                Err_msg = ApolloAPI.sx_Use(w_file, "TempT", OPEN_EXCLUSIVE, SDEFOX)
                Call ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("KEY1"))
                Err_msg = ApolloAPI.sx_CopyFileText(mTempFolder & "FORNECEDORES.DAT", 22)
                Call ApolloAPI.sx_CloseAll()

            ElseIf Tipo = "Fct" Then

                Dim Err_msg As Object

                Err_msg = ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
                Err_msg = ApolloAPI.sx_CopyFileText(mTempFolder & "VENDAS.DAT", 22)
                Call ApolloAPI.sx_CloseAll()

                ' xReplaceCommas rewrites the file at mFullPath, which is set above from
                ' sFicheiro.Text.
                Call xReplaceCommas()

            ElseIf Tipo = "Ent" Then

                Dim Err_msg As Object

                Err_msg = ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
                Err_msg = ApolloAPI.sx_CopyFileText(mTempFolder & "COMPRAS.DAT", 22)
                Call ApolloAPI.sx_CloseAll()

                Call xReplaceCommas()

            End If

            Return True

        Else

            MsgBox("Não foi possível criar o directório para gravar o ficheiro", vbCritical)
            Return False

        End If

    End Function

    ''' <summary>
    ''' Writes mFullPath by alternating lines from mFullPath_I and mFullPath_T: with two lines in
    ''' each, the output is I1, T1, I2, T2.
    ''' </summary>
    Function xMerge()

        Dim FileI As String = mFullPath & "_I"
        Dim FileT As String = mFullPath & "_T"
        Dim FileFinal As String = mFullPath
        Dim line1, line2, line3, line4
        Dim k

        Label2.Visible = True
        Label2.Text = "Intercalação em progresso..."
        Label2.Refresh()

        Dim sr1 As StreamReader = File.OpenText(FileI) '(Arquivo)
        Dim sr2 As StreamReader = File.OpenText(FileT) '(Arquivo)
        Dim TextFile As StreamWriter = File.CreateText(FileFinal)


        k = 0
        ' The loop is driven only by the _I file, so extra _T lines are dropped and a shorter _T
        ' file yields Nothing, which WriteLine writes as an empty line.
        Do While sr1.Peek() <> -1

            line1 = sr1.ReadLine()
            line2 = sr2.ReadLine()


            TextFile.WriteLine(line1)
            TextFile.WriteLine(line2)

        Loop

        sr1.Close()
        sr2.Close()
        TextFile.Close()

        Label2.Visible = False

    End Function

    ''' <summary>
    ''' Replaces every comma in the file at mFullPath with a period, then strips every Chr(26)
    ''' character and saves the text with the system default encoding.
    ''' </summary>
    Function xReplaceCommas()

        Label2.Visible = True
        Label2.Text = "Substituição de pontos decimais..."
        Label2.Refresh()

        ' The writer is created on the same stream the reader then reads to the end, so both share
        ' one file position.
        Dim file As New System.IO.FileStream(mFullPath, IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite)
        Dim writeToFile As New System.IO.StreamWriter(file)
        Dim contents As String = (New System.IO.StreamReader(file)).ReadToEnd

        contents = contents.Replace(",", ".")
        ' A comma and a period are each one character, so the replaced text has the same character
        ' count as the original; the stream is rewound and cut to that count before writing.
        file.Position = 0
        file.SetLength(contents.Length)
        writeToFile.Write(contents)
        ' CRITICAL - you must flush and close to make it all work...
        writeToFile.Flush()
        writeToFile.Close()
        file.Close()

        'Read the text from the file  
        Dim text As Object = My.Computer.FileSystem.ReadAllText(mFullPath)
        'Replace the text  
        text = text.Replace(Chr(26), "")
        'Write the text back to the file  
        My.Computer.FileSystem.WriteAllText(mFullPath, text, False, System.Text.Encoding.Default)

        Label2.Visible = False

    End Function

    ''' <summary>
    ''' Deletes any previous table and index for w_file, then creates an empty 63-field table of
    ''' character columns for the sales and collections exports and closes it.
    ''' </summary>
    Function xCriaTempFile1(ByRef w_file As String) As Object

        System.IO.File.Delete(w_file & ".DBF")
        System.IO.File.Delete(w_file & ".CDX")

        Dim Err_msg As Object
        Dim w_fields As Integer

        ' Matches the number of sx_CreateField calls below (34 named fields plus one-character F01
        ' to F29); keep the two in step when adding a field.
        w_fields = 63

        Err_msg = ApolloAPI.sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_fields)

        ' Every field is character typed with no decimals, so values such as VALOR are stored as
        ' text of fixed width.
        ApolloAPI.sx_CreateField("DATA", "C", 8, 0)
        ApolloAPI.sx_CreateField("F01", "C", 1, 0)
        ApolloAPI.sx_CreateField("DIARIO", "C", 3, 0)
        ApolloAPI.sx_CreateField("F02", "C", 1, 0)
        ApolloAPI.sx_CreateField("DOC_INT", "C", 9, 0)
        ApolloAPI.sx_CreateField("F03", "C", 1, 0)
        ApolloAPI.sx_CreateField("LINHA", "C", 3, 0)
        ApolloAPI.sx_CreateField("F04", "C", 1, 0)
        ApolloAPI.sx_CreateField("CONTA", "C", 10, 0)
        ApolloAPI.sx_CreateField("F05", "C", 1, 0)
        ApolloAPI.sx_CreateField("CENTRO_CUS", "C", 9, 0)
        ApolloAPI.sx_CreateField("F06", "C", 1, 0)
        ApolloAPI.sx_CreateField("MOEDA", "C", 3, 0)
        ApolloAPI.sx_CreateField("F07", "C", 1, 0)
        ApolloAPI.sx_CreateField("ARRED", "C", 1, 0)
        ApolloAPI.sx_CreateField("F08", "C", 1, 0)
        ApolloAPI.sx_CreateField("MODO_ARR", "C", 1, 0)
        ApolloAPI.sx_CreateField("F09", "C", 1, 0)
        ApolloAPI.sx_CreateField("SINAL", "C", 1, 0)
        ApolloAPI.sx_CreateField("VALOR", "C", 19, 0)
        ApolloAPI.sx_CreateField("F10", "C", 1, 0)
        ApolloAPI.sx_CreateField("COD_MOE1", "C", 3, 0)
        ApolloAPI.sx_CreateField("F11", "C", 1, 0)
        ApolloAPI.sx_CreateField("ARRED1", "C", 1, 0)
        ApolloAPI.sx_CreateField("F12", "C", 1, 0)
        ApolloAPI.sx_CreateField("MODO1", "C", 1, 0)
        ApolloAPI.sx_CreateField("F13", "C", 1, 0)
        ApolloAPI.sx_CreateField("VALOR1", "C", 19, 0)
        ApolloAPI.sx_CreateField("F14", "C", 1, 0)
        ApolloAPI.sx_CreateField("OPERACAO1", "C", 1, 0)
        ApolloAPI.sx_CreateField("F15", "C", 1, 0)
        ApolloAPI.sx_CreateField("SINAL1", "C", 1, 0)
        ApolloAPI.sx_CreateField("VALOR_MOE1", "C", 19, 0)
        ApolloAPI.sx_CreateField("F16", "C", 1, 0)
        ApolloAPI.sx_CreateField("COD_MOE2", "C", 3, 0)
        ApolloAPI.sx_CreateField("F17", "C", 1, 0)
        ApolloAPI.sx_CreateField("ARRED2", "C", 1, 0)
        ApolloAPI.sx_CreateField("F18", "C", 1, 0)
        ApolloAPI.sx_CreateField("MODO2", "C", 1, 0)
        ApolloAPI.sx_CreateField("F19", "C", 1, 0)
        ApolloAPI.sx_CreateField("VALOR2", "C", 19, 0)
        ApolloAPI.sx_CreateField("F20", "C", 1, 0)
        ApolloAPI.sx_CreateField("OPERACAO2", "C", 1, 0)
        ApolloAPI.sx_CreateField("F21", "C", 1, 0)
        ApolloAPI.sx_CreateField("SINAL2", "C", 1, 0)
        ApolloAPI.sx_CreateField("VALOR_MOE2", "C", 19, 0)
        ApolloAPI.sx_CreateField("F22", "C", 1, 0)
        ApolloAPI.sx_CreateField("COD_MOE3", "C", 3, 0)
        ApolloAPI.sx_CreateField("F23", "C", 1, 0)
        ApolloAPI.sx_CreateField("ARRED3", "C", 1, 0)
        ApolloAPI.sx_CreateField("F24", "C", 1, 0)
        ApolloAPI.sx_CreateField("MODO3", "C", 1, 0)
        ApolloAPI.sx_CreateField("F25", "C", 1, 0)
        ApolloAPI.sx_CreateField("VALOR3", "C", 19, 0)
        ApolloAPI.sx_CreateField("F26", "C", 1, 0)
        ApolloAPI.sx_CreateField("OPERACAO3", "C", 1, 0)
        ApolloAPI.sx_CreateField("F27", "C", 1, 0)
        ApolloAPI.sx_CreateField("SINAL3", "C", 1, 0)
        ApolloAPI.sx_CreateField("VALOR_MOE3", "C", 19, 0)
        ApolloAPI.sx_CreateField("F28", "C", 1, 0)
        ApolloAPI.sx_CreateField("DEB_CRE", "C", 1, 0)
        ApolloAPI.sx_CreateField("F29", "C", 1, 0)
        ApolloAPI.sx_CreateField("DESCR", "C", 17, 0)

        ApolloAPI.sx_CreateExec()
        ApolloAPI.sx_Close()

        Return Nothing

    End Function

    ''' <summary>
    ''' Builds the _I entities table (ten I_ fields with one-character F01 to F09 between them, 19
    ''' in all) and an index tag KEY1 on I_CODI that xCriaFicheiroTexto1 selects before exporting.
    ''' </summary>
    Function xCriaTempFile3_I(ByRef w_file As String) As Object

        ' File.Delete does not throw when the file is absent, so a first run with no old table or
        ' index goes through.
        System.IO.File.Delete(w_file & ".DBF")
        Dim w_cdx As String = w_file & ".CDX"
        System.IO.File.Delete(w_cdx)

        Dim Err_msg As Object
        Dim w_fields As Integer

        w_fields = 19

        Err_msg = ApolloAPI.sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_fields)

        ApolloAPI.sx_CreateField("I_NREG", "C", 1, 0)
        ApolloAPI.sx_CreateField("F01", "C", 1, 0)
        ApolloAPI.sx_CreateField("I_CODI", "C", 9, 0)
        ApolloAPI.sx_CreateField("F02", "C", 1, 0)
        ApolloAPI.sx_CreateField("I_CONT", "C", 16, 0)
        ApolloAPI.sx_CreateField("F03", "C", 1, 0)
        ApolloAPI.sx_CreateField("I_NOME", "C", 30, 0)
        ApolloAPI.sx_CreateField("F04", "C", 1, 0)
        ApolloAPI.sx_CreateField("I_NOM1", "C", 30, 0)
        ApolloAPI.sx_CreateField("F05", "C", 1, 0)
        ApolloAPI.sx_CreateField("I_MORA", "C", 30, 0)
        ApolloAPI.sx_CreateField("F06", "C", 1, 0)
        ApolloAPI.sx_CreateField("I_LOCA", "C", 30, 0)
        ApolloAPI.sx_CreateField("F07", "C", 1, 0)
        ApolloAPI.sx_CreateField("I_PAIS", "C", 4, 0)
        ApolloAPI.sx_CreateField("F08", "C", 1, 0)
        ApolloAPI.sx_CreateField("I_POST", "C", 8, 0)
        ApolloAPI.sx_CreateField("F09", "C", 1, 0)
        ApolloAPI.sx_CreateField("I_FOTO", "C", 32, 0)

        ApolloAPI.sx_CreateExec()
        ApolloAPI.sx_Close()

        ' The table is reopened after creation because the index tag is built on an open table; it
        ' is closed again so later code can reopen it exclusively.
        Err_msg = ApolloAPI.sx_Use(w_file, "KEY1", OPEN_EXCLUSIVE, SDEFOX)
        Err_msg = ApolloAPI.sx_IndexTag(w_cdx, "KEY1", "I_CODI", 0, 0, "")
        Call ApolloAPI.sx_Close()


        Return Nothing

    End Function

End Class
