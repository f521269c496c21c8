' Builds an inventory table (fPSIPRO) from the product table (fPCFPRO), shows it in Grid1 and
' copies it to a handheld device. xShowData refills the grid on load and after each change. miGera
' asks before adding to a non-empty table, then runs xGera_Psipro and refreshes the grid, while
' miZap empties the table after confirmation. Each transfer menu item sends both the .DBF and .CDX
' files through xCopiaFicheiroParaPsion, which opens and closes its own connection on every call.
' The sx_ calls act on whichever table area is currently selected, so the order of XUSE and
' sx_Select calls decides which table is read or written.
Imports Apollo.ApolloAPI

Public Class PCFINV_Cria_PSIPRO

    Private Sub PCFINV_Cria_PSIPRO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both filters start switched on, so a run made without changing the form skips products
        ' with a blank reference and products whose stock is at or below zero.
        sZeros.Checked = True
        sRefs.Checked = True
        Progress1.Visible = False
        xShowData()
    End Sub
    Public Function xShowData()
        ' Keeping only row 0, the header, stops repeated calls from stacking duplicate lines.
        Grid1.Rows.Count = 1
        XUSE(fPSIPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PSIPRO1"))
        Do While Not sx_Eof()
            ' The leading tab leaves the first grid column empty, so fields start in the second
            ' column. Stock is shown with two decimals and a thousands separator, so 1234.5
            ' becomes "1,234.50".
            Dim sItems As String = Chr(9)
            sItems = sItems & sx_GetString("PRODUCT") & Chr(9)
            sItems = sItems & sx_GetString("NAME") & Chr(9)
            sItems = sItems & sx_GetString("REF") & Chr(9)
            sItems = sItems & Format(sx_GetDouble("STOCK"), "###,##0.00") & Chr(9)
            Grid1.AddItem(sItems)
            sx_Skip(1)
        Loop
        sx_Close()

    End Function
    Public Function xGera_Psipro()
        Dim mPcfProNo As Object, mPSIPRONO As Object
        Dim mFamily As Object, mFamClass As Object, mProduct As Object, mDesc As Object
        Dim mBarcode As Object, mRef As Object, mRefGen As Object, mStock As Object
        Dim mPVP1 As Object, mPVP2 As Object, mPVP3 As Object, mPVP4 As Object
        Dim mPVP5 As Object, mPVP6 As Object, mPMC As Object
        Dim lOK As Object
        ' Two tables stay open together, and their handles let sx_Select switch between reading
        ' the source and appending to the target.
        mPcfProNo = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        ' The source record count sets the progress bar's maximum. The counter ii rises for every
        ' record, skipped ones included, so the bar reaches Maximum at the end.
        Dim mCount As Object = sx_RecCount()
        mPSIPRONO = XUSE(fPSIPRO, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PSIPRO1"))
        Dim ii As Integer = 0
        Progress1.Visible = True
        Progress1.Maximum = mCount
        ' Opening fPSIPRO made it the current area, so the source must be selected again before
        ' reading.
        sx_Select(mPcfProNo)
        sx_GoTop()
        Do While Not sx_Eof()
            ii += 1
            Progress1.Value = ii
            ' Records with status "X" are skipped before any filter is checked.
            If sx_GetString("P_STATUS") = "X" Then
                GoTo nextrec
            End If
            mProduct = sx_GetString("P_PRODUCT")
            ' The family is the first mClassLen characters of the product code.
            mFamily = Mid(mProduct, 1, mClassLen)
            mDesc = sx_GetString("P_NAME")
            mBarcode = sx_GetString("P_BARRAS")
            mRef = sx_GetString("P_REF")
            mRefGen = sx_GetString("P_REF_GEN")
            ' Stock adds the initial stock to the movement quantity, so 10 and -3 give 7.
            mStock = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            mPVP1 = sx_GetDouble("P_VEN1E")
            mPVP2 = sx_GetDouble("P_VEN2E")
            mPVP3 = sx_GetDouble("P_VEN3E")
            mPVP4 = sx_GetDouble("P_VEN4E")
            mPVP5 = sx_GetDouble("P_VEN5E")
            mPVP6 = sx_GetDouble("P_VEN6E")
            mPMC = sx_GetDouble("P_EPMC")
            ' A record is written only if it passes every filter, because each filter can only
            ' clear lOK.
            lOK = True
            If sRefs.Checked And Trim(mRef) = "" Then
                lOK = False
            End If
            If sZeros.Checked And mStock <= 0 Then
                lOK = False
            End If

            If Trim(sExclude.Text) <> "" Then
                ' InStr looks for the family anywhere in the exclusion text, so family "12" is
                ' excluded by "0123" as well as by "12,15". An empty family makes InStr return 1,
                ' so it is excluded whenever the text is filled in.
                If InStr(Trim(sExclude.Text), mFamily) > 0 Then
                    lOK = False
                End If
            End If
            If lOK = True Then
                ' The new row goes into the target table, and the source is selected again
                ' afterwards so that sx_Skip at nextrec moves through the source.
                sx_Select(mPSIPRONO)
                sx_AppendBlank()
                sx_PutString("PRODUCT", mProduct)
                sx_PutString("NAME", mDesc)
                sx_PutString("BARRAS", mBarcode)
                sx_PutString("REF_GEN", mRefGen)
                sx_PutString("REF", mRef)
                sx_PutDouble("STOCK", mStock)
                sx_PutDouble("P1EUR", mPVP1)
                sx_PutDouble("P2EUR", mPVP2)
                sx_PutDouble("P3EUR", mPVP3)
                sx_PutDouble("P4EUR", mPVP4)
                sx_PutDouble("P5EUR", mPVP5)
                sx_PutDouble("P6EUR", mPVP6)
                sx_PutDouble("PMCEUR", mPMC)
                sx_Commit()
                sx_Select(mPcfProNo)
            End If
nextrec:
            sx_Skip(1)
        Loop
        ' This closes both the source and the target areas.
        sx_CloseAll()
        Progress1.Visible = False
    End Function

    Private Sub LimpaFicheiroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miZap.Click
        If MsgBox("Limpa o ficheiro - tem a certeza?", vbYesNo) = vbYes Then
            XUSE(fPSIPRO, "EXCLUSIVE")
            ' Zap removes every record from fPSIPRO, and the grid is then reloaded, leaving only
            ' its header row.
            sx_Zap()
            sx_Close()
            xShowData()
        End If
    End Sub

    Private Sub miGera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miGera.Click
        ' The table is opened here only to count its rows and is closed before generation opens it
        ' again. Generation only appends, so any existing rows stay and new ones are added after
        ' them.
        XUSE(fPSIPRO, "EXCLUSIVE")
        Dim mCount As Object = sx_RecCount()
        sx_Close()
        If mCount > 0 Then
            If MsgBox("Ficheiro não está vazio - Gera mesmo assim?", vbYesNo) = vbYes Then
                xGera_Psipro()
                xShowData()
            End If
        Else
            xGera_Psipro()
            xShowData()
        End If
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The data file and its index are each sent in a separate call into the Inventario folder on
    ''' the device.
    ''' </summary>
    Private Sub miTransfInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miTransfInv.Click
        'Transfere para o E2000
        xCopiaFicheiroParaPsion(fPsipro & ".DBF", "\Program Files\L2000\Inventario\PSIPRO.DBF")
        xCopiaFicheiroParaPsion(fPsipro & ".CDX", "\Program Files\L2000\Inventario\PSIPRO.CDX")

    End Sub

    ''' <summary>
    ''' This sends the same two files as the inventory transfer, but into the Entradas folder.
    ''' </summary>
    Private Sub miTransfChegadas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miTransfChegadas.Click
        'Transfere para o E2000
        xCopiaFicheiroParaPsion(fPsipro & ".DBF", "\Program Files\L2000\Entradas\PSIPRO.DBF")
        xCopiaFicheiroParaPsion(fPsipro & ".CDX", "\Program Files\L2000\Entradas\PSIPRO.CDX")

    End Sub
    Public Function xCopiaFicheiroParaPsion(ByVal mOrigin, ByVal mDestination)
        Dim oConnectResult As Object, oConnectDesc As String = ""

        'OCX DEFINITIONS

        Dim Ocx_CONNECT_SUCCESS As Object = AxSREGOCETPXLib.ConnectResult.CONNECT_SUCCESS
        Dim Ocx_SERVER_STATUS_RESPONDE As Object = AxSREGOCETPXLib.ConnectResult.SERVER_STATUS_RESPONDE
        Dim Ocx_SERVER_STATUS_DISCONNECTED As Object = AxSREGOCETPXLib.ConnectResult.SERVER_STATUS_DISCONNECTED
        Dim Ocx_SERVER_STATUS_ERROR As Object = AxSREGOCETPXLib.ConnectResult.SERVER_STATUS_ERROR
        Dim Ocx_CONNECT_TIMEOUT As Object = AxSREGOCETPXLib.ConnectResult.CONNECT_TIMEOUT
        Dim Ocx_IP_ADDRESS_REFUSED As Object = AxSREGOCETPXLib.ConnectResult.IP_ADDRESS_REFUSED
        Dim Ocx_SERVER_WAIT As Object = AxSREGOCETPXLib.ConnectResult.SERVER_WAIT
        Dim Ocx_SERVER_ENDED As Object = AxSREGOCETPXLib.ConnectResult.SERVER_ENDED

        SregoCETPx1.SetSerialNumber("SERIAL_NUMBER_PLACEHOLDER")
        oConnectResult = SregoCETPx1.InitializeConnection()

        ' Any result other than success shows its description, ends the connection and returns
        ' without pushing the file. Results not listed in the Select leave the description empty.
        If oConnectResult <> Ocx_CONNECT_SUCCESS Then

            Select Case oConnectResult

                Case Ocx_CONNECT_SUCCESS
                    oConnectDesc = "Psion Activo"

                Case Ocx_SERVER_STATUS_RESPONDE
                    oConnectDesc = "Respondeu"

                Case Ocx_SERVER_STATUS_DISCONNECTED
                    oConnectDesc = "Psion Desconectado"

                Case Ocx_SERVER_STATUS_ERROR
                    oConnectDesc = "Erro"

                Case Ocx_CONNECT_TIMEOUT
                    oConnectDesc = "Psion Inactivo"

                Case Ocx_IP_ADDRESS_REFUSED
                    oConnectDesc = "IP Address"

                Case Ocx_SERVER_WAIT
                    oConnectDesc = "Em escuta"

                Case Ocx_SERVER_ENDED
                    oConnectDesc = "Ligação Terminada"

            End Select

            MsgBox("Resultado da Ligação: " & oConnectDesc & " não pode transferir o ficheiro", MsgBoxStyle.Critical)
            SregoCETPx1.TerminateConnection()
            Exit Function

        End If


        'PUSHFILE( hostfile, psionfile, 0 - Nao reescreve o ficheiro, -1 - Reescreve se ja existir)
        If SregoCETPx1.PushFile(mOrigin, mDestination, True) Then
            MsgBox("Ficheiro " & mOrigin & " copiado com sucesso.", MsgBoxStyle.Information)
        Else
            MsgBox("Não conseguiu transferir o ficheiro " & mOrigin, MsgBoxStyle.Critical)
        End If

        SregoCETPx1.TerminateConnection()
    End Function
End Class
