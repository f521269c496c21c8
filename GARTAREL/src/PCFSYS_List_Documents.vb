' Lists archived document records from the PCFDOC table in a grid, either for one owning record
' (client, supplier, product, budget, order or entry) or for all documents. On load it uses the
' shared mCallFrom code and record pointers to read the owner's code and name and set the header,
' and every activation reloads the grid. Viewing and deleting take two steps: a button, menu item
' or key arms the grid by setting mGridActive and mFunction, then the next click or Enter on a row
' runs xDecideWhatToDo. That method acts on the record number held in the grid's last column.
' Printing passes the report path and settings to CRPrint through shared globals.
Option Strict Off
Option Explicit On

Imports Microsoft.Win32
Imports System
Imports System.IO
Imports C1.Win.C1FlexGrid
Imports Apollo.ApolloAPI


Public Class PCFSYS_List_Documents
    Inherits System.Windows.Forms.Form
    Dim Tbl As New System.Data.DataTable("Table")
    ''' <summary>
    ''' True only while the grid is armed for a View or Delete pick. Escape, the Add buttons, each
    ''' activation and choosing View all clear it.
    ''' </summary>
    Dim mGridActive As Boolean

    ''' <summary>
    ''' Creates PCFDOC.DBF under mPath1 if it is missing, then works out mAECode and zCliName. Each
    ''' owner branch opens its table shared, moves to the owner's record, reads its code and name,
    ''' and closes the table. Client, supplier and product use mPointerP2; the other owners use
    ''' mPointer1.
    ''' </summary>
    Private Sub PCFSYS_List_Documents_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If File.Exists(mPath1 & "PCFDOC.DBF") = False Then xCreatePCFDOC()
        xSetTooltips()
        ' Cleared first so that "B" and "X", which read no record, never reuse a code left from an
        ' earlier opening. For "B" the listing then matches records of type "B" whose trimmed ID
        ' is empty.
        mAECode = ""
        If mCallFrom = "C" Then
            XUSE(fNORVALIA, "SHARE")
            sx_Go(mPointerP2)
            mAECode = sx_GetString("C_CLIENT")
            zCliName = sx_GetString("C_NAME")
            sx_Close()

            NicePanel1.HeaderText = "Arquivo de Documentos do Cliente " & mAECode
        ElseIf mCallFrom = "F" Then
            XUSE(fPCFFOR, "SHARE")
            sx_Go(mPointerP2)
            mAECode = sx_GetString("F_SUPPLIER")
            zCliName = sx_GetString("F_NAME")
            sx_Close()

            NicePanel1.HeaderText = "Arquivo de Documentos do Fornecedor " & mAECode
        ElseIf mCallFrom = "P" Then
            XUSE(fPCFPRO, "SHARE")
            sx_Go(mPointerP2)
            mAECode = sx_GetString("P_PRODUCT")
            zCliName = sx_GetString("P_NAME")
            sx_Close()

            NicePanel1.HeaderText = "Arquivo de Documentos do Produto " & mAECode
        ElseIf mCallFrom = "O" Then
            XUSE(fPCFORC, "SHARE")
            sx_Go(mPointer1)
            mAECode = sx_GetString("K_ORCAM")
            zCliName = sx_GetString("K_NAME")
            sx_Close()

            NicePanel1.HeaderText = "Arquivo de Documentos do Orçamento " & mAECode
        ElseIf mCallFrom = "L" Then
            XUSE(fPCFECL, "SHARE")
            sx_Go(mPointer1)
            mAECode = sx_GetString("E_NUMBER")
            zCliName = sx_GetString("E_NAME")
            sx_Close()

            NicePanel1.HeaderText = "Arquivo de Documentos de Encomenda de Cliente " & mAECode
        ElseIf mCallFrom = "N" Then
            XUSE(fPCFENT, "SHARE")
            sx_Go(mPointer1)
            mAECode = sx_GetString("F_NUMBER")
            zCliName = sx_GetString("F_NAME")
            sx_Close()

            NicePanel1.HeaderText = "Arquivo de Documentos de Fornecedor " & mAECode
        ElseIf mCallFrom = "E" Then
            XUSE(fPCFENC, "SHARE")
            sx_Go(mPointer1)
            mAECode = sx_GetString("E_NUMBER")
            zCliName = sx_GetString("E_NAME")
            sx_Close()

            NicePanel1.HeaderText = "Arquivo de Documentos da Encomenda a Fornecedor " & mAECode
        ElseIf mCallFrom = "B" Then
            NicePanel1.HeaderText = "Arquivo de Documentos Bancários"
        ElseIf mCallFrom = "X" Then
            NicePanel1.HeaderText = "Arquivo Geral de Documentos"
        Else
            ' An unknown code only shows a message; the form still opens, and Get_Table_Items then
            ' seeks that code.
            MsgBox("mCallFrom inválido:" & mCallFrom)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from PCFDOC. Setting Rows.Count to 1 keeps only the header row. Each row
    ''' is a tab-separated string that starts with a tab, so the first grid column stays empty. The
    ''' record number comes last because xDecideWhatToDo reads the grid's last column as the record
    ''' number.
    ''' </summary>
    Private Sub Get_Table_Items()

        Dim myRec As String
        Grid3.Rows.Count = 1

        Grid3.AllowEditing = False
        Grid3.SelectionMode = SelectionModeEnum.Row
        Grid3.FocusRect = FocusRectEnum.None
        Grid3.HighLight = HighLightEnum.Never
        Grid3.FocusRect = FocusRectEnum.None
        Grid3.ShowCursor = False

        ' Opened exclusively just for this read and closed at the end, before any dialog or
        ' deletion reopens the table.
        XUSE(fPCFDOC, "EXCLUSIVE")

        If mCallFrom = "X" Then
            ' "X" lists every record in PCFDOC2 order with no filter.
            sx_SetOrder(sx_TagArea("PCFDOC2"))
            sx_GoTop()
            Do Until sx_Eof()

                myRec = vbTab
                myRec = myRec & sx_GetString("DOCNUM") & vbTab
                myRec = myRec & sx_GetString("TYPE") & vbTab
                myRec = myRec & sx_GetString("ID") & vbTab
                myRec = myRec & sx_GetString("DESCR") & vbTab
                myRec = myRec & sx_GetString("FILE") & vbTab
                myRec = myRec & sx_GetDouble("PAGES") & vbTab
                myRec = myRec & sx_GetString("OPER1") & vbTab
                myRec = myRec & xx_GetDateString("DATE1") & vbTab
                myRec = myRec & sx_GetString("TIME1") & vbTab
                myRec = myRec & sx_GetString("ASSUNTO") & vbTab
                myRec = myRec & sx_GetString("GRUPO") & vbTab
                myRec = myRec & sx_RecNo() & vbTab

                Grid3.AddItem(myRec)
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("PCFDOC1"))
            ' Seeks the combined key of type plus code, for example "C" and "123" give "C123". The
            ' loop then reads forward while the type still equals mCallFrom, the trimmed ID equals
            ' the trimmed code and the end of file has not been reached. The condition is checked
            ' before the first row, so a seek that lands on a non-matching record adds no rows.
            sx_Seek(mCallFrom & mAECode)
            Do While (sx_GetString("TYPE") = mCallFrom) And (Trim(sx_GetString("ID")) = Trim(mAECode)) And sx_Eof() = 0

                myRec = vbTab
                myRec = myRec & sx_GetString("DOCNUM") & vbTab
                myRec = myRec & sx_GetString("TYPE") & vbTab
                myRec = myRec & sx_GetString("ID") & vbTab
                myRec = myRec & sx_GetString("DESCR") & vbTab
                myRec = myRec & sx_GetString("FILE") & vbTab
                myRec = myRec & sx_GetDouble("PAGES") & vbTab
                myRec = myRec & sx_GetString("OPER1") & vbTab
                myRec = myRec & xx_GetDateString("DATE1") & vbTab
                myRec = myRec & sx_GetString("TIME1") & vbTab
                myRec = myRec & sx_GetString("ASSUNTO") & vbTab
                myRec = myRec & sx_GetString("GRUPO") & vbTab
                myRec = myRec & sx_RecNo() & vbTab

                Grid3.AddItem(myRec)
                sx_Skip(1)
            Loop
        End If
        sx_Close()
        Grid3.Refresh()
        ' Clears the pending mode so that a View or Delete choice does not outlive a reload;
        ' callers manage mGridActive themselves.
        mFunction = ""
        Me.Focus()
        Grid3.Focus()
    End Sub
    ''' <summary>
    ''' Has no effect beyond returning True.
    ''' </summary>
    Function xSetTooltips()
        Return True
    End Function

    ''' <summary>
    ''' Opens the scan form modally. The list is refreshed by the Activated handler when this form
    ''' regains focus.
    ''' </summary>
    Private Sub mAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mAdd.Click
        mGridActive = False
        Dim myForm As New PCFSYS_Scan
        myForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Arms the grid for viewing, shown by the highlight and green focus colour; the next row click
    ''' or Enter opens the viewer.
    ''' </summary>
    Private Sub mView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mView.Click
        Grid3.HighLight = HighLightEnum.Always
        Grid3.FocusRect = FocusRectEnum.Solid
        Grid3.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Grid3.Refresh()
        Grid3.Focus()
        mGridActive = True
        mFunction = "View"
    End Sub
    Private Sub miDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mDel.Click
        Grid3.HighLight = HighLightEnum.Always
        Grid3.FocusRect = FocusRectEnum.Solid
        Grid3.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Grid3.Refresh()
        Grid3.Focus()
        mGridActive = True
        mFunction = "Delete"
    End Sub

    ''' <summary>
    ''' Uses the report file under mPath8 with an empty filter and no subreport; a missing file only
    ''' shows a message.
    ''' </summary>
    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPrint.Click
        mReport = mPath8 & "CR_PCFDOC.rpt"
        If File.Exists(mReport) Then
            mFilter = ""
            mSubRep = ""

            mChangeSeq = True
            mRepName = "Documentos em Arquivo"

            Dim myCRPrint As New CRPrint
            myCRPrint.ShowDialog()
            myCRPrint.Dispose()
            Exit Sub
        Else
            MsgBox("O mapa " & mReport & " ainda não está definido", MsgBoxStyle.Critical)
        End If

    End Sub

    ''' <summary>
    ''' Every click is routed here; xDecideWhatToDo ignores clicks unless the grid is armed.
    ''' </summary>
    Private Sub Grid3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid3.Click
        xDecideWhatToDo()
    End Sub
    ''' <summary>
    ''' Acts only when the grid is armed and has at least one data row, since row 0 is the header.
    ''' It copies the last column of the current row into the shared mTblRec and restores the
    ''' unarmed look. After either action Get_Table_Items clears mFunction, so a later click only
    ''' resets the styling until a mode is chosen again.
    ''' </summary>
    Function xDecideWhatToDo()
        If mGridActive = True And Grid3.Rows.Count > 1 Then
            mTblRec = Grid3.GetData(Grid3.Row, Grid3.Cols.Count - 1)
            Grid3.FocusRect = FocusRectEnum.None
            Grid3.HighLight = HighLightEnum.Never
            Grid3.FocusRect = FocusRectEnum.None
            Grid3.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            If mFunction = "View" Then
                ' Disarms before the modal viewer opens, then reloads the list once the viewer
                ' closes.
                mGridActive = False
                Dim myForm As New PCFSYS_View_Document
                myForm.ShowDialog()
                Get_Table_Items()
            ElseIf mFunction = "Delete" Then

                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then

                    ' Reads the stored file path before deleting the record and closing the table.
                    ' The file on disk is then removed only if it exists, so a missing file still
                    ' leaves the record deleted.
                    XUSE(fPCFDOC, "RW")
                    sx_Go(mTblRec)
                    Dim xxx As Object = Trim(sx_GetString("FILE"))
                    sx_Delete()
                    sx_Close()
                    If File.Exists(xxx) Then
                        File.Delete(xxx)
                    End If
                    Get_Table_Items()
                End If
            End If
        End If
        Return True

    End Function
    Private Sub Grid3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid3.KeyPress
        Dim Caracter As Short
        ' Asc gives the character code, which for Escape (27) and Enter (13) equals the Keys
        ' values compared below.
        Caracter = Asc(e.KeyChar)
        'IF user presses Escape
        If Caracter = Keys.Escape Then
            mGridActive = False
            Grid3.FocusRect = FocusRectEnum.None
            Grid3.HighLight = HighLightEnum.Never
            Grid3.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            'If user preses FOWARD SLASH
        ElseIf CStr(e.KeyChar) = "/" Then
            ContextMenu1.Show(Me, New System.Drawing.Point(450, 200))
            'IF the user presses enter then query
        ElseIf Caracter = Keys.Enter Then
            If mGridActive Then
                xDecideWhatToDo()
            End If

        ElseIf CStr(e.KeyChar) = "A" Or CStr(e.KeyChar) = "a" Then
            Dim myForm As New PCFSYS_Scan
            myForm.ShowDialog()


        ElseIf CStr(e.KeyChar) = "V" Or CStr(e.KeyChar) = "v" Then
            Grid3.HighLight = HighLightEnum.Always
            Grid3.FocusRect = FocusRectEnum.Solid
            Grid3.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            Grid3.Refresh()
            Grid3.Focus()
            mGridActive = True
            mFunction = "View"
        ElseIf CStr(e.KeyChar) = "E" Or CStr(e.KeyChar) = "e" Then
            Grid3.HighLight = HighLightEnum.Always
            Grid3.FocusRect = FocusRectEnum.Solid
            Grid3.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            Grid3.Refresh()
            Grid3.Focus()
            mGridActive = True
            mFunction = "Delete"

        ElseIf CStr(e.KeyChar) = "I" Or CStr(e.KeyChar) = "i" Then
            mReport = mPath8 & "CR_PCFDOC.rpt"
            If Not File.Exists(mReport) Then
                MsgBox("O mapa " & mReport & " ainda não está definido", MsgBoxStyle.Critical)
                Exit Sub
            End If
            mFilter = ""
            mSubRep = ""
            mChangeSeq = True
            mRepName = "Documentos em Arquivo"

            Dim myCRPrint As New CRPrint
            myCRPrint.ShowDialog()
            myCRPrint.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Runs on each activation, including when a modal dialog closes, so the grid always shows the
    ''' current table contents and starts unarmed.
    ''' </summary>
    Private Sub PCFSYS_List_Documents_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Get_Table_Items()
        Grid3.Focus()
        mGridActive = False
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        mGridActive = False
        Dim myForm As New PCFSYS_Scan
        myForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same report flow as the print menu item.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        mReport = mPath8 & "CR_PCFDOC.rpt"
        If File.Exists(mReport) Then
            mFilter = ""
            mSubRep = ""

            mChangeSeq = True
            mRepName = "Documentos em Arquivo"

            Dim myCRPrint As New CRPrint
            myCRPrint.ShowDialog()
            myCRPrint.Dispose()
            Exit Sub
        Else
            MsgBox("O mapa " & mReport & " ainda não está definido", MsgBoxStyle.Critical)
        End If


    End Sub

    ''' <summary>
    ''' Same as the delete menu item: arms the grid in Delete mode.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Grid3.HighLight = HighLightEnum.Always
        Grid3.FocusRect = FocusRectEnum.Solid
        Grid3.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Grid3.Refresh()
        Grid3.Focus()
        mGridActive = True
        mFunction = "Delete"
    End Sub

    ''' <summary>
    ''' Same as the view menu item: arms the grid in View mode.
    ''' </summary>
    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        Grid3.HighLight = HighLightEnum.Always
        Grid3.FocusRect = FocusRectEnum.Solid
        Grid3.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Grid3.Refresh()
        Grid3.Focus()
        mGridActive = True
        mFunction = "View"

    End Sub

    ''' <summary>
    ''' Clears mCallFrom so the next opening must set it again, then disposes the form, which closes
    ''' it.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        mCallFrom = ""
        Me.Dispose()
    End Sub


End Class
