' Builds a product catalogue for printing: the load handler fills the family grid from PCFFAM, the
' six price-choice combos, and the six column captions from the current operator's PCFOPE record.
' On print, xCriaMDB creates an empty Jet database with a Produtos table at w_file. xExtraidados
' then copies every product that has an existing photo file into that table, with its photo bytes,
' notes text and the prices picked in sField1 to sField6. Those two calls must run in that order
' and share w_file. Lasernet1.mResult, set to "1" only when extraction ends, tells btnPrint_Click
' whether to save the captions back to PCFOPE and close the form.
Imports System.IO
Imports ADODB
Imports ADOX
Imports System.Convert
Imports System.Data.OleDb
Imports Apollo
Public Class PCFMAP_PRO_Catalogo

    ''' <summary>
    ''' Path of the temporary database; btnPrint_Click sets it before calling xCriaMDB and
    ''' xExtraidados, and both read it through their own code paths.
    ''' </summary>
    Dim w_file As String
    Dim curImage As Image = Nothing, curFileName As String = Nothing

    Dim connectionString As String

    ''' <summary>
    ''' Each Apollo table is opened with LasernetX.XUSE, given an index order, read and closed
    ''' before the next one is opened.
    ''' </summary>
    Private Sub PCFMAP_PRO_Catalogo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim w_count As Object
        Dim w_array(8) As String

        'preenche combo da Familia
        Call LasernetX.XUSE(Lasernet1.fPCFFAM, "SHARE")
        ' Families are listed in PCFFAM1 order; w_count is the index of the grid row just added by
        ' AddRow, so each row gets its own code and name.
        Call ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFAM1"))
        sFam.MaxVisible = 8
        Call ApolloAPI.sx_GoTop()
        w_count = 0
        Do While ApolloAPI.sx_Eof() = 0
            sFam.AddRow()

            ' Column 0 holds the code; the text of sFam is later used by xExtraidados as a product
            ' code prefix.
            sFam.set_ItemText(w_count, 0, ApolloAPI.sx_GetString("F_CODE"))
            sFam.set_ItemText(w_count, 1, ApolloAPI.sx_GetString("F_NAME"))

            w_count = w_count + 1
            Call ApolloAPI.sx_Skip(1)
        Loop
        Call ApolloAPI.sx_Close()

        'preenche combo da Coluna das Imagens
        w_array(0) = "       "
        w_array(1) = "Preço 1"
        w_array(2) = "Preço 2"
        w_array(3) = "Preço 3"
        w_array(4) = "Preço 4"
        w_array(5) = "Preço 5"
        w_array(6) = "Preço 6"
        ' Each of the six combos gets the same seven entries: index 0 is a blank entry, and
        ' xExtraidados writes 0.0 for any text other than "Preço 1" to "Preço 6". Only slots 0 to
        ' 6 of w_array are filled and used.
        sField1.Items.Clear()
        sField2.Items.Clear()
        sField3.Items.Clear()
        sField4.Items.Clear()
        sField5.Items.Clear()
        sField6.Items.Clear()
        For w_item As Integer = 0 To 6
            sField1.Items.Add(w_array(w_item))
            sField2.Items.Add(w_array(w_item))
            sField3.Items.Add(w_array(w_item))
            sField4.Items.Add(w_array(w_item))
            sField5.Items.Add(w_array(w_item))
            sField6.Items.Add(w_array(w_item))
        Next
        ' By default combo n maps to price n, so unless the user changes a combo, output column n
        ' shows source price n.
        sField1.Text = w_array(1)
        sField2.Text = w_array(2)
        sField3.Text = w_array(3)
        sField4.Text = w_array(4)
        sField5.Text = w_array(5)
        sField6.Text = w_array(6)

        'Preenche as colunas
        Call LasernetX.XUSE(Lasernet1.fPCFOPE, "EXCLUSIVE")
        ' PCFOPE is opened exclusively and reindexed before the seek.
        Call ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFOPE"))
        Call ApolloAPI.sx_Reindex()
        ' The operator key is padded with spaces and cut to 4 characters, so "AB" is sought as "AB
        ' " and "ABCDE" as "ABCD".
        Call ApolloAPI.sx_Seek(Mid(Lasernet1.mOper + Space(4), 1, 4))
        If ApolloAPI.sx_Found() Then
            sCol1.Text = ApolloAPI.sx_GetString("O_LABEL1")
            sCol2.Text = ApolloAPI.sx_GetString("O_LABEL2")
            sCol3.Text = ApolloAPI.sx_GetString("O_LABEL3")
            sCol4.Text = ApolloAPI.sx_GetString("O_LABEL4")
            sCol5.Text = ApolloAPI.sx_GetString("O_LABEL5")
            sCol6.Text = ApolloAPI.sx_GetString("O_LABEL6")
            Call ApolloAPI.sx_Close()
        Else
            Call ApolloAPI.sx_Close()
            ' With no record for the operator the captions start blank; the table is already
            ' closed in both branches.
            sCol1.Text = ""
            sCol2.Text = ""
            sCol3.Text = ""
            sCol4.Text = ""
            sCol5.Text = ""
            sCol6.Text = ""
        End If


        Label1.Text = "Esta opção permite imprimir um catálogo de produtos com imagens, textos descritivos e preços"
        sImagem.Checked = True
        sMapName.Text = "Catálogo de Produtos"
        ' The progress bar stays hidden until xExtraidados shows it.
        UltraProgressBar1.Visible = False
    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Closing here creates no database and leaves PCFOPE untouched.
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Both buttons are disabled while the database is built; they are re-enabled only on the
        ' failure path or when the report file is missing.
        btnPrint.Enabled = False
        btnReturn.Enabled = False
        ' The file name is fixed, so each run replaces the file left by the previous one, because
        ' xCriaMDB deletes any existing file first.
        w_file = Lasernet1.mTempFolder + "T0000PR4.mdb"
        Call xCriaMDB(w_file)
        Call xExtraidados()
        ' xExtraidados sets mResult to 0 on entry and to "1" only after its loop completes.
        If Lasernet1.mResult = "1" Then
            ' The captions edited on the form are written back to the operator's PCFOPE record, so
            ' the next load shows them; if no record exists, nothing is saved.
            Lasernet1.mCol1 = sCol1.Text
            Lasernet1.mCol2 = sCol2.Text
            Lasernet1.mCol3 = sCol3.Text
            Lasernet1.mCol4 = sCol4.Text
            Lasernet1.mCol5 = sCol5.Text
            Lasernet1.mCol6 = sCol6.Text
            Call LasernetX.XUSE(Lasernet1.fPCFOPE, "EXCLUSIVE")
            Call ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFOPE"))
            Call ApolloAPI.sx_Reindex()
            Call ApolloAPI.sx_Seek(Mid(Lasernet1.mOper + Space(4), 1, 4))
            If ApolloAPI.sx_Found() Then
                Call ApolloAPI.sx_PutString("O_LABEL1", Lasernet1.mCol1)
                Call ApolloAPI.sx_PutString("O_LABEL2", Lasernet1.mCol2)
                Call ApolloAPI.sx_PutString("O_LABEL3", Lasernet1.mCol3)
                Call ApolloAPI.sx_PutString("O_LABEL4", Lasernet1.mCol4)
                Call ApolloAPI.sx_PutString("O_LABEL5", Lasernet1.mCol5)
                Call ApolloAPI.sx_PutString("O_LABEL6", Lasernet1.mCol6)
                Call ApolloAPI.sx_Close()
            Else
                Call ApolloAPI.sx_Close()
            End If

            ' Report name and print settings are passed through Lasernet1 fields.
            Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCFPRO4.rpt"
            Lasernet1.mSubRep = ""
            Lasernet1.mPrtFilter = ""
            Lasernet1.mChangeSeq = False
            Lasernet1.mSelectedSort = ""
            Lasernet1.mRepName = Trim(sMapName.Text)
            Me.Cursor = Cursors.Default
            ' If the report file is missing, the buttons are re-enabled and the temporary database
            ' is kept.
            If System.IO.File.Exists(Lasernet1.mReport) = False Then
                MsgBox("O mapa " + Lasernet1.mReport + " não existe", MsgBoxStyle.Critical)
                btnPrint.Enabled = True
                btnReturn.Enabled = True
                Return
            End If
            Me.Dispose()

            MsgBox("Impressao")

            ' Forcing collection and finalizers releases any remaining handles on the database
            ' before it is deleted.
            GC.Collect()
            GC.WaitForPendingFinalizers()
            If File.Exists(w_file) = True Then
                File.Delete(w_file)
            End If

        Else
            btnPrint.Enabled = True
            btnReturn.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes any file at mFich, creates a new Jet database there with ADOX, then reopens it
    ''' through an ADODB connection to add the Produtos table. It always returns True; mFich is
    ''' passed ByRef but never changed.
    ''' </summary>
    Shared Function xCriaMDB(ByRef mFich As String)
        Dim conn
        Dim cat As ADOX.Catalog
        Dim cat2
        Dim tbl
        Dim strTemp


        If File.Exists(mFich) Then
            File.Delete(mFich)
        End If

        cat = New ADOX.Catalog
        strTemp = "Provider=Microsoft.Jet.OLEDB.4.0;" + _
        "Data Source=" + mFich + ";" + _
        "Jet OLEDB:Engine Type=5"

        strTemp = "Provider=Microsoft.Jet.OLEDB.4.0;" + _
        "Data Source=" + mFich

        ' The database is created with the connection string assigned just above.
        cat.Create(strTemp)

        ' The creating connection is closed and finalizers are run so the file is free before it
        ' is opened again.
        cat.ActiveConnection.close()

        GC.Collect()
        GC.WaitForPendingFinalizers()

        conn = New ADODB.Connection
        cat2 = New ADOX.Catalog
        tbl = New ADOX.Table

        strTemp = "Provider=Microsoft.Jet.OLEDB.4.0;" + _
        "Data Source=" + mFich
        conn.Open(strTemp)

        cat2.ActiveConnection = conn

        ' One row per product: Codigo is the key, Nome and Descr hold text, and Preço1 to Preço6
        ' are output slots filled according to sField1 to sField6 rather than by source price
        ' number. Foto holds the raw bytes of the photo file.
        tbl.Name = "Produtos"
        tbl.Columns.Append("Codigo", ADOX.DataTypeEnum.adWChar, 16)
        tbl.Columns.Append("Nome", ADOX.DataTypeEnum.adWChar, 50)
        tbl.Columns.Append("Descr", ADOX.DataTypeEnum.adLongVarWChar)
        tbl.Columns.Append("Preço1", ADOX.DataTypeEnum.adDouble)
        tbl.Columns.Append("Preço2", ADOX.DataTypeEnum.adDouble)
        tbl.Columns.Append("Preço3", ADOX.DataTypeEnum.adDouble)
        tbl.Columns.Append("Preço4", ADOX.DataTypeEnum.adDouble)
        tbl.Columns.Append("Preço5", ADOX.DataTypeEnum.adDouble)
        tbl.Columns.Append("Preço6", ADOX.DataTypeEnum.adDouble)


        tbl.Columns.Append("Foto", ADOX.DataTypeEnum.adLongVarBinary)

        ' With Codigo as primary key, a second row with the same product code is rejected when
        ' xExtraidados inserts it.
        tbl.Keys.Append("PrimaryKey", KeyTypeEnum.adKeyPrimary, "Codigo")

        cat2.Tables.Append(tbl)
        ' The references are cleared and the connection is closed so the file can be opened by
        ' OleDb afterwards.
        tbl = Nothing
        cat2 = Nothing

        conn.Close()
        conn = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Opens an OleDb connection to w_file and walks PCFPRO in PCFPRO1 order, either over all
    ''' products or from the selected family onward. For each product whose P_PHOTO names an
    ''' existing file, it reads the file bytes, prices and notes and inserts one Produtos row. It
    ''' must run after xCriaMDB, which creates that table.
    ''' </summary>
    Function xExtraidados()
        Dim w_mdb
        Dim mStrSQL As String = "SELECT * FROM Produtos"


        Dim myOleDbConnection As New OleDbConnection()
        Dim w_sele As Object
        Dim w_count As Object = 0
        Dim w_imgs As Object = 0
        Dim w_incr, w_fase
        Dim w_len_fam
        Dim w_foto
        Dim mName_PT
        Dim w_price1, w_price2, w_price3, w_price4, w_price5, w_price6

        w_mdb = "Provider=Microsoft.Jet.OLEDB.4.0; " & _
                           "Data Source=" & w_file
        myOleDbConnection.ConnectionString = w_mdb
        If myOleDbConnection.State <> ConnectionState.Open Then
            myOleDbConnection.Open()
        End If


        ' Resetting mResult here means btnPrint_Click sees "1" only if the method reaches its end.
        Lasernet1.mResult = 0

        w_sele = LasernetX.XUSE(Lasernet1.fPCFPRO, "SHARE")
        Call ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFPRO1"))
        ' The product work area is made current here and again at the top of each pass, so the sx_
        ' calls in the loop act on PCFPRO whichever area the previous pass left current.
        Call ApolloAPI.sx_Select(w_sele)
        If Trim(sFam.Text) = "" Then
            Call ApolloAPI.sx_GoTop()
        Else
            ' With a family chosen, the scan starts at the seek position; w_len_fam is the prefix
            ' length used to stop the scan. It stays unset when sFam is blank, and it is used only
            ' when sFam is not blank.
            Call ApolloAPI.sx_Seek(Trim(sFam.Text))
            w_len_fam = Len(Trim(sFam.Text))
        End If

        w_count = 0
        w_imgs = 0

        w_incr = 1
        lblFase.Visible = True
        lblFase.Text = "Fase " & w_incr
        UltraProgressBar1.Visible = True
        ' Every 50 records the bar is set to count/50, so record 100 shows 2. At record 12,500 the
        ' value reaches 250, the maximum; the count is then reset to 50, the bar to 0 and the
        ' phase label goes up by one. The next update, at count 100, shows 2 again.
        UltraProgressBar1.Step = 10
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250

        Do While ApolloAPI.sx_Eof() = 0
            Call ApolloAPI.sx_Select(w_sele)
            w_count = w_count + 1
            If w_count Mod 50 = 0 Then
                w_fase = CInt(w_count / 50)
                If w_fase >= UltraProgressBar1.Maximum Then
                    w_count = 50
                    w_fase = 0
                    w_incr = w_incr + 1
                    lblFase.Text = "Fase " & w_incr
                    lblFase.Refresh()
                End If
                UltraProgressBar1.Value = w_fase
                UltraProgressBar1.Refresh()
            End If

            ' Products with a blank photo path or a path to a missing file are skipped entirely
            ' and are not counted in w_imgs.
            w_foto = ApolloAPI.sx_GetString("P_PHOTO")
            If Trim(w_foto) <> "" Then
                If File.Exists(w_foto) Then

                    w_imgs = w_imgs + 1

                    Lasernet1.mProduct = ApolloAPI.sx_GetString("P_PRODUCT")
                    mName_PT = ApolloAPI.sx_GetString("P_NAME")
                    w_foto = Trim(ApolloAPI.sx_GetString("P_PHOTO"))


                    w_price1 = ApolloAPI.sx_GetDouble("P_VEN1E")
                    w_price2 = ApolloAPI.sx_GetDouble("P_VEN2E")
                    w_price3 = ApolloAPI.sx_GetDouble("P_VEN3E")
                    w_price4 = ApolloAPI.sx_GetDouble("P_VEN4E")
                    w_price5 = ApolloAPI.sx_GetDouble("P_VEN5E")
                    w_price6 = ApolloAPI.sx_GetDouble("P_VEN6E")


                    ' leio a foto
                    Dim fsFoto As New IO.FileStream(w_foto, FileMode.OpenOrCreate, IO.FileAccess.Read)
                    Dim aAry(fsFoto.Length - 1) As Byte
                    fsFoto.Read(aAry, 0, ToInt32(fsFoto.Length))

                    fsFoto.Close()

                    ' For each inserted product, a new adapter and command builder reload every
                    ' row already inserted into a fresh DataSet. AddWithKey brings in the primary
                    ' key so NewRow matches the table, and Update then inserts the single added
                    ' row.
                    Dim myOleDbDataAdapter As New OleDbDataAdapter(mStrSQL, myOleDbConnection)
                    Dim myOleDbCommandBuilder As New OleDbCommandBuilder(myOleDbDataAdapter)
                    Dim myDataSetBin As New DataSet("Produtos")

                    myOleDbDataAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    myOleDbDataAdapter.Fill(myDataSetBin, "Produtos")

                    ' xGetNotes leaves the product's notes in Lasernet1.mNotesText, which becomes
                    ' Descr.
                    Call LasernetX.xGetNotes("P", Lasernet1.mProduct)

                    Dim Row1 As DataRow = myDataSetBin.Tables("Produtos").NewRow
                    Row1("Codigo") = Lasernet1.mProduct
                    Row1("Nome") = mName_PT
                    Row1("Descr") = Lasernet1.mNotesText
                    ' Each output slot PreçoN takes the source price named by sFieldN; blank or
                    ' any other text gives 0.0. For example, sField1 = "Preço 3" puts P_VEN3E into
                    ' Preço1, and a blank sField2 puts 0.0 into Preço2.
                    If sField1.Text = "Preço 1" Then
                        Row1("Preço1") = w_price1
                    ElseIf sField1.Text = "Preço 2" Then
                        Row1("Preço1") = w_price2
                    ElseIf sField1.Text = "Preço 3" Then
                        Row1("Preço1") = w_price3
                    ElseIf sField1.Text = "Preço 4" Then
                        Row1("Preço1") = w_price4
                    ElseIf sField1.Text = "Preço 5" Then
                        Row1("Preço1") = w_price5
                    ElseIf sField1.Text = "Preço 6" Then
                        Row1("Preço1") = w_price6
                    Else
                        Row1("Preço1") = 0.0
                    End If
                    If sField2.Text = "Preço 1" Then
                        Row1("Preço2") = w_price1
                    ElseIf sField2.Text = "Preço 2" Then
                        Row1("Preço2") = w_price2
                    ElseIf sField2.Text = "Preço 3" Then
                        Row1("Preço2") = w_price3
                    ElseIf sField2.Text = "Preço 4" Then
                        Row1("Preço2") = w_price4
                    ElseIf sField2.Text = "Preço 5" Then
                        Row1("Preço2") = w_price5
                    ElseIf sField2.Text = "Preço 6" Then
                        Row1("Preço2") = w_price6
                    Else
                        Row1("Preço2") = 0.0
                    End If
                    If sField3.Text = "Preço 1" Then
                        Row1("Preço3") = w_price1
                    ElseIf sField3.Text = "Preço 2" Then
                        Row1("Preço3") = w_price2
                    ElseIf sField3.Text = "Preço 3" Then
                        Row1("Preço3") = w_price3
                    ElseIf sField3.Text = "Preço 4" Then
                        Row1("Preço3") = w_price4
                    ElseIf sField3.Text = "Preço 5" Then
                        Row1("Preço3") = w_price5
                    ElseIf sField3.Text = "Preço 6" Then
                        Row1("Preço3") = w_price6
                    Else
                        Row1("Preço3") = 0.0
                    End If
                    If sField4.Text = "Preço 1" Then
                        Row1("Preço4") = w_price1
                    ElseIf sField4.Text = "Preço 2" Then
                        Row1("Preço4") = w_price2
                    ElseIf sField4.Text = "Preço 3" Then
                        Row1("Preço4") = w_price3
                    ElseIf sField4.Text = "Preço 4" Then
                        Row1("Preço4") = w_price4
                    ElseIf sField4.Text = "Preço 5" Then
                        Row1("Preço4") = w_price5
                    ElseIf sField4.Text = "Preço 6" Then
                        Row1("Preço4") = w_price6
                    Else
                        Row1("Preço4") = 0.0
                    End If
                    If sField5.Text = "Preço 1" Then
                        Row1("Preço5") = w_price1
                    ElseIf sField5.Text = "Preço 2" Then
                        Row1("Preço5") = w_price2
                    ElseIf sField5.Text = "Preço 3" Then
                        Row1("Preço5") = w_price3
                    ElseIf sField5.Text = "Preço 4" Then
                        Row1("Preço5") = w_price4
                    ElseIf sField5.Text = "Preço 5" Then
                        Row1("Preço5") = w_price5
                    ElseIf sField5.Text = "Preço 6" Then
                        Row1("Preço5") = w_price6
                    Else
                        Row1("Preço5") = 0.0
                    End If
                    If sField6.Text = "Preço 1" Then
                        Row1("Preço6") = w_price1
                    ElseIf sField6.Text = "Preço 2" Then
                        Row1("Preço6") = w_price2
                    ElseIf sField6.Text = "Preço 3" Then
                        Row1("Preço6") = w_price3
                    ElseIf sField6.Text = "Preço 4" Then
                        Row1("Preço6") = w_price4
                    ElseIf sField6.Text = "Preço 5" Then
                        Row1("Preço6") = w_price5
                    ElseIf sField6.Text = "Preço 6" Then
                        Row1("Preço6") = w_price6
                    Else
                        Row1("Preço6") = 0.0
                    End If

                    Row1("Foto") = aAry

                    myDataSetBin.Tables("Produtos").Rows.Add(Row1)
                    ' The adapter and builder are disposed after each insert, because new ones are
                    ' created on the next pass.
                    myOleDbDataAdapter.Update(myDataSetBin, "Produtos")
                    myOleDbDataAdapter.Dispose()
                    myOleDbCommandBuilder.Dispose()

                End If
            End If
            ' With a family chosen, the scan stops at the first product whose code does not start
            ' with the family text. For example, with family "AB" (length 2), product "AC001"
            ' gives "AC"; GoBottom followed by Skip moves past the last record, so the loop ends.
            Call ApolloAPI.sx_Skip(1)
            If Trim(sFam.Text) <> "" Then
                If ApolloAPI.sx_Eof() = 0 Then
                    If Mid(ApolloAPI.sx_GetString("P_PRODUCT"), 1, w_len_fam) <> Trim(sFam.Text) Then
                        Call ApolloAPI.sx_GoBottom()
                        Call ApolloAPI.sx_Skip(1)
                    End If
                End If
            End If
        Loop

        ' All Apollo tables are closed, including the product table opened by this method.
        Call ApolloAPI.sx_CloseAll()

        ' The connection is disposed and finalizers are run here, so the handle on the file is
        ' released before the report reads it.
        myOleDbConnection.Close()
        myOleDbConnection.ResetState()
        myOleDbConnection.Dispose()
        myOleDbConnection = Nothing
        GC.Collect()
        GC.WaitForPendingFinalizers()


        ' The bar is filled to its maximum, and the message reports how many rows were inserted,
        ' which is only those products with existing photos.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        MsgBox("Seleccionou " & w_imgs & " registos em " & Lasernet1.mTempFolder)
        ' Setting mResult to "1" here is what lets btnPrint_Click continue to save the captions
        ' and close the form.
        Lasernet1.mResult = "1"
        xExtraidados = True

    End Function

End Class
