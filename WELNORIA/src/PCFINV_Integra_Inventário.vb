' Shows the records of an inventory DBF table (product, name, barcode, quantity) in a grid, and
' lets the user pick another such file, pull one from a handheld device, empty it, or append all
' its records to the fPCFINV inventory table. The field mSelectedFile is the shared state: every
' open goes through it, and each action that changes the source calls xShowPsiInv afterwards to
' refresh the grid. On load, the form builds tag PSIINV1 on I_PRODUCT. xShowPsiInv and the append
' loop both order by that tag.
Imports Apollo.ApolloAPI

Public Class PCFINV_Integra_Inventário
    ''' <summary>
    ''' Path of the source table without the ".DBF" extension, in the form that XUSE receives
    ''' everywhere in this class.
    ''' </summary>
    Dim mSelectedFile As String

    ''' <summary>
    ''' The table is opened exclusively here only to build tag PSIINV1, then closed before the grid
    ''' reopens it shared.
    ''' </summary>
    Private Sub PCFINV_Integra_Inventário_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mTagFile

        mSelectedFile = fPSIINV

        Progress1.Visible = False

        XUSE(fPSIINV, "EXCLUSIVE")
        sx_IndexTag(mTagFile, "PSIINV1", "I_PRODUCT")
        sx_Close()

        xShowPsiInv()


    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Sets Rows.Count to 1 so only the header row is kept, then adds one tab-separated row per
    ''' record in product order.
    ''' </summary>
    Public Function xShowPsiInv()
        Grid1.Rows.Count = 1

        XUSE(mSelectedFile, "SHARE")

        sx_SetOrder(sx_TagArea("PSIINV1"))
        Dim Linha As String
        Dim mResult

        While sx_Eof() = 0
            ' The leading tab leaves the first grid column blank, so the product code lands in the
            ' second column.
            Linha = vbTab
            Linha = Linha & sx_GetString("I_PRODUCT") & vbTab
            Linha = Linha & sx_GetString("I_NAME") & vbTab
            Linha = Linha & sx_GetString("I_BARRAS") & vbTab
            ' With a comma for grouping and a dot for decimals, a quantity of 1234.5 shows as
            ' 1,234.50.
            Linha = Linha & Format(sx_GetDouble("I_QUANT"), "###,##0.00") & vbTab

            Grid1.AddItem(Linha)
            sx_Skip(1)
        End While
        sx_Close()

        Return mResult
    End Function

    ''' <summary>
    ''' The filter only accepts files named PSIINV.DBF. A choice of X:\A\PSIINV.DBF is stored as
    ''' X:\A\PSIINV.
    ''' </summary>
    Private Sub btnFileDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileDialog.Click
        Dim ofile As New OpenFileDialog
        ofile.DefaultExt = "*.DBF"
        ofile.Filter = "Ficheiros PSIINV.DBF|PSIINV.DBF"
        ofile.CheckPathExists = True
        ofile.CheckFileExists = True
        ofile.Title = "Seleccione um ficheiro"
        ofile.InitialDirectory = mPath1

        If ofile.ShowDialog() = DialogResult.OK Then
            mSelectedFile = ofile.FileName
            Dim FileInfo As New System.IO.FileInfo(mSelectedFile)
            Dim DataPath = FileInfo.DirectoryName & "\"
            mSelectedFile = DataPath & System.IO.Path.GetFileNameWithoutExtension(mSelectedFile)

            xShowPsiInv()
        End If
    End Sub

    ''' <summary>
    ''' Counts the records first and stops on an empty table. After confirmation, it appends each
    ''' source record to fPCFINV, updates the progress bar, closes every table and closes the form.
    ''' </summary>
    Private Sub btnIntegra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntegra.Click
        Dim mAnswer
        Dim mWork
        Dim mCount As Integer
        Dim mRecNo

        mWork = XUSE(mSelectedFile, "SHARE")

        mRecNo = sx_RecCount()
        sx_Close()

        If mRecNo = 0 Then
            MsgBox("Ficheiro PSIINV.DBF vazio", vbCritical)
            Return
        End If

        mAnswer = MsgBox("Vai adicionar as entradas no ecrã ao Inventário corrente - tem a certeza?", vbYesNo)

        If mAnswer = vbYes Then
            mWork = XUSE(mSelectedFile, "SHARE")
            sx_SetOrder(sx_TagArea("PSIINV1"))

            Dim mRec = sx_RecCount()

            ' XUSE returns a work-area handle for each table. The loop moves between mWork
            ' (source) and mresult (target) with sx_Select.
            Dim mresult = XUSE(fPCFINV, "EXCLUSIVE")

            Dim aPRODUCT As Object
            Dim aNAME As Object
            Dim aCODBARRAS As Object

            mCount = 0
            Progress1.Visible = True
            Progress1.Maximum = mRec
            ' Opening fPCFINV made the target the current area, so the source must be reselected
            ' before reading or moving through it.
            sx_Select(mWork)

            sx_GoTop()
            While sx_Eof() = 0
                mCount = mCount + 1
                Progress1.Value = mCount

                aPRODUCT = sx_GetString("I_PRODUCT")
                aNAME = sx_GetString("I_NAME")
                aCODBARRAS = sx_GetString("I_BARRAS")
                mQuant = sx_GetDouble("I_QUANT")

                If True = True Then
                    ' Each record is appended blank to the target and then filled, with the
                    ' barcode going into I_COMMENTS, and committed.
                    sx_Select(mresult)


                    sx_AppendBlank()
                    sx_PutString("I_PRODUCT", aPRODUCT)
                    sx_PutString("I_NAME", aNAME)

                    sx_PutDouble("I_QUANT", mQuant)

                    sx_PutString("I_COMMENTS", aCODBARRAS)

                    sx_Commit()

                    ' The source is reselected so that sx_Skip moves through the source and not
                    ' the target.
                    sx_Select(mWork)
                End If

                sx_Skip(1)

            End While
            sx_CloseAll()
            Progress1.Visible = False
            ' The count equals the number of appended records, since every source record is
            ' appended.
            MsgBox("Integrou " & mCount & " entradas no Inventário", vbInformation)
            Me.Dispose()

        End If
    End Sub

    Private Sub LimpaFicheiroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimpaFicheiroToolStripMenuItem.Click
        xZap()
    End Sub

    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click

        ' The grid reloads from the default file whatever the transfer outcome, because the copy
        ' routine reports only by message.
        xCopiaFicheiroDoPsion("\Program Files\L2000\Inventario\PSIINV.DBF", fPSIINV & ".DBF")
        mSelectedFile = fPSIINV

        xShowPsiInv()

    End Sub

    ''' <summary>
    ''' After confirmation, opens the table exclusively, removes all its records with sx_Zap and
    ''' redraws the now empty grid.
    ''' </summary>
    Public Function xZap()
        Dim mWork
        Dim mAnswer = MsgBox("Limpa o ficheiro - tem a certeza?", vbYesNo)
        If mAnswer = vbYes Then
            mWork = XUSE(mSelectedFile, "EXCLUSIVE")
            sx_Zap()

            sx_Close()

            xShowPsiInv()
        End If
    End Function

    Private Sub btnZap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZap.Click
        xZap()
    End Sub

    ''' <summary>
    ''' Pulls a file from the device into mDestination. Any connection status other than
    ''' CONNECT_SUCCESS is reported and ends the connection before any transfer.
    ''' </summary>
    Public Function xCopiaFicheiroDoPsion(ByVal mOrigin, ByVal mDestination)
        Dim result As Object = AxSREGOCETPXLib.ConnectResult.CONNECT_SUCCESS
        Dim mStatus
        Dim kPsionAnswered As Object = AxSREGOCETPXLib.ConnectResult.SERVER_STATUS_RESPONDE
        Dim kPsionDisconnected As Object = AxSREGOCETPXLib.ConnectResult.SERVER_STATUS_DISCONNECTED
        Dim kStatusError As Object = AxSREGOCETPXLib.ConnectResult.SERVER_STATUS_ERROR
        Dim kStatusInactiveConnection As Object = AxSREGOCETPXLib.ConnectResult.CONNECT_TIMEOUT
        Dim kStatusIPAddress As Object = AxSREGOCETPXLib.ConnectResult.IP_ADDRESS_REFUSED
        Dim kStatusListening As Object = AxSREGOCETPXLib.ConnectResult.SERVER_WAIT
        Dim kStatusTerminateConnection As Object = AxSREGOCETPXLib.ConnectResult.SERVER_ENDED
        Dim ErrorText As String = ""

        SregoCETPx1.SetSerialNumber("YOUR_SERIAL_NUMBER")
        mStatus = SregoCETPx1.InitializeConnection()


        If mStatus <> result Then
            ' A status not listed here leaves ErrorText empty, and the failure message is still
            ' shown.
            Select Case mStatus
                Case result
                    ErrorText = "Psion Activo"
                Case kPsionAnswered
                    ErrorText = "Respondeu"
                Case kPsionDisconnected
                    ErrorText = "Psion Desconectado"
                Case kStatusError
                    ErrorText = "Erro"
                Case kStatusInactiveConnection
                    ErrorText = "Psion Inactivo"
                Case kStatusIPAddress
                    ErrorText = "IP Address"
                Case kStatusListening
                    ErrorText = "Em escuta"
                Case kStatusTerminateConnection
                    ErrorText = "Ligação Terminada"
            End Select
            MsgBox("Resultado da Ligação: " & ErrorText & " não pode transferir o ficheiro", vbCritical)
            SregoCETPx1.TerminateConnection()
            Exit Function
        End If

        If SregoCETPx1.PullFile(mOrigin, mDestination, True) Then
            MsgBox("Ficheiro " & mOrigin & " copiado com sucesso.", vbInformation)
        Else
            MsgBox("Não conseguiu transferir o ficheiro " & mOrigin, vbCritical)
        End If

        ' The connection is ended after both a successful and a failed pull.
        SregoCETPx1.TerminateConnection()

    End Function


End Class
