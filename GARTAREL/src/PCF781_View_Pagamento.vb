' Shows one payment record from the file named by Dranovik1.fPCFPAG, lets the user step to the
' next or previous record, and prints a payment document for it. Each handler reopens the payment
' file in shared mode, chooses the index from Dranovik1.mSeq, and moves to the record number in
' Dranovik1.mPointer1. Navigation updates that shared pointer, and loading and printing read it.
' Printing copies payment, supplier and bank fields into a one-row temporary table rebuilt by
' xCriaTempFile, then picks a report file and shows CRPrint.
Imports Microsoft.Office.Interop.Word
Imports Microsoft.VisualBasic.Compatibility
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Windows.Forms
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.ComponentModel.Container
Imports Infragistics.Win.UltraWinGrid
Imports System.IO
Imports System.io.FileStream
Imports C1.Win.C1FlexGrid
Imports C1.C1Excel
Imports C1.Win.C1Sizer
Imports C1.Win.C1SuperTooltip

Imports QRCoder
Imports Rebex.Net

Imports System.Windows.Forms

Imports System.Data.OleDb

Public Class PCF781_View_Pagamento
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub



#End Region

    ''' <summary>
    ''' Base path of the temporary table, without an extension, set by btnPrint_Click. Inside
    ''' xCriaTempFile, the parameter with the same name hides this field.
    ''' </summary>
    Dim w_file As String


    ''' <summary>
    ''' Shows the record at Dranovik1.mPointer1 when the form opens, so the caller must set that
    ''' pointer and Dranovik1.mSeq first.
    ''' </summary>
    Private Sub PCF781_View_Pagamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim retval As Object

        ' Abre Ficheiros
        ' Ficheiros
        retval = DranovikX.XUSE(Dranovik1.fPCFPAG, "SHARE")


        ' mSeq picks the browse order: 1 uses tag PCFPAG3, 2 uses PCFPAG2 and 3 uses PCFPAG1. Any
        ' other value leaves the order as the file was opened.
        Select Case Dranovik1.mSeq
            Case 1
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPAG3"))
            Case 2
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPAG2"))
            Case 3
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPAG1"))
        End Select

        ' sx_Go positions by record number, so the index chosen above only affects the skips in
        ' the navigation buttons.
        Apollo.ApolloAPI.sx_Go(Dranovik1.mPointer1)
        ' ------------------------ Carrega Cabeçalho --------------------------------
        xLoadPagamento(Dranovik1.mPointer1)

        ' The file is closed after each display, so every button handler has to reopen it and set
        ' the order again.
        Apollo.ApolloAPI.sx_Close()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Steps one record forward in the order chosen by mSeq, so "next" follows the index, not the
    ''' physical record number.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim retval As Object

        ' Abre Ficheiros
        ' Ficheiros

        retval = DranovikX.XUSE(Dranovik1.fPCFPAG, "SHARE")

        Select Case Dranovik1.mSeq
            Case 1
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPAG3"))
            Case 2
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPAG2"))
            Case 3
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPAG1"))
        End Select

        ' ------------------------ Posiciona Registo ------------------------- 
        Apollo.ApolloAPI.sx_Go(Dranovik1.mPointer1)
        ' On the last record in index order the skip reaches end of file. The pointer is then left
        ' unchanged and the same record stays on screen.
        Apollo.ApolloAPI.sx_Skip(1)
        If Apollo.ApolloAPI.sx_Eof <> 0 Then
            Apollo.ApolloAPI.sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Stores the new record number so that later clicks and printing start from it.
        Dranovik1.mPointer1 = Apollo.ApolloAPI.sx_RecNo

        ' ------------------------ Carrega Cabeçalho --------------------------------
        xLoadPagamento(Dranovik1.mPointer1)

        Apollo.ApolloAPI.sx_Close()
    End Sub

    ''' <summary>
    ''' Works like btnNext_Click but steps backwards. At the first record in index order it reports
    ''' the start of the file and keeps the current pointer.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Dim retval As Object

        ' Abre Ficheiros
        ' Ficheiros

        retval = DranovikX.XUSE(Dranovik1.fPCFPAG, "SHARE")


        Select Case Dranovik1.mSeq
            Case 1
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPAG3"))
            Case 2
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPAG2"))
            Case 3
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPAG1"))
        End Select

        ' ------------------------ Posiciona Registo ------------------------- 

        Apollo.ApolloAPI.sx_Go(Dranovik1.mPointer1)
        Apollo.ApolloAPI.sx_Skip(-1)
        If Apollo.ApolloAPI.sx_Bof <> 0 Then
            Apollo.ApolloAPI.sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If

        Dranovik1.mPointer1 = Apollo.ApolloAPI.sx_RecNo

        ' ------------------------ Carrega Cabeçalho --------------------------------
        xLoadPagamento(Dranovik1.mPointer1)

        Apollo.ApolloAPI.sx_Close()
    End Sub

    '-------------------------------------------------------------
    ' Load Pagamento
    '-------------------------------------------------------------
    Function xLoadPagamento(ByVal mPointer1)

        ' ---------------------- Carrega Campos ------------------------
        sAccount.Text = Apollo.ApolloAPI.sx_GetString("R_ACCOUNT")

        ' Fills the controls from the current record of the selected work area, so the file must
        ' already be open and positioned. R_TYPE is also kept in Dranovik1.mType.
        Dranovik1.mType = Apollo.ApolloAPI.sx_GetString("R_TYPE")
        ' Only F, L, D and V set Label10. Any other type leaves the caption from the previously
        ' shown record.
        If Dranovik1.mType = "F" Then
            Label10.Text = ("Conta Fornecedores")
        ElseIf Dranovik1.mType = "L" Then
            Label10.Text = ("Conta Letras")
        ElseIf Dranovik1.mType = "D" Then
            Label10.Text = ("Conta Diversos")
        ElseIf Dranovik1.mType = "V" Then
            Label10.Text = ("Cartões de Crédito")
        End If

        sMethod.Text = Apollo.ApolloAPI.sx_GetString("R_METHOD")
        ' An unknown method still gets a caption: for example, method "T" shows "Pagamento tipo
        ' T".
        If sMethod.Text = "P" Then
            Label11.Text = ("Pagamento em Cheque/Dinheiro")
        ElseIf sMethod.Text = "L" Then
            Label11.Text = ("Pagamento por Letra")
        ElseIf sMethod.Text = "V" Then
            Label11.Text = ("Pagamento por Cartão de Crédito")
        Else
            Label11.Text = ("Pagamento tipo " & sMethod.Text)
        End If


        sDocum.Text = Apollo.ApolloAPI.sx_GetString("R_DOCUM")

        sEntryDt.Text = Dranovik4.xx_GetDateString("R_ENTRY_DT")
        sVencDt.Text = Dranovik4.xx_GetDateString("R_VENC_DT")

        sName.Text = Apollo.ApolloAPI.sx_GetString("R_NAME")

        ' The doubles are converted implicitly to text, with no fixed decimal format.
        sValue.Text = Apollo.ApolloAPI.sx_GetDouble("R_VALUE")
        sDesc.Text = Apollo.ApolloAPI.sx_GetDouble("R_DESC")

        sDescr.Text = Apollo.ApolloAPI.sx_GetString("R_DESCR")

        sRef.Text = Apollo.ApolloAPI.sx_GetString("R_REF")

        sBank.Text = Apollo.ApolloAPI.sx_GetString("R_BANK")

    End Function

    '-----------------------------------------------------
    ' Botao Imprime Distribuidora
    '-----------------------------------------------------
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click

        ' The w variables copy the record's fields so they are still available after sx_CloseAll
        ' has closed every source file.
        Dim retval As Object
        Dim x_fFOR As Object
        Dim x_fBAN As Object

        Dim wAccount As Object
        Dim wEntryDt As Object
        Dim wDocum As Object
        Dim wRef As Object
        Dim wValue As Object
        Dim wValueX As Object

        Dim wName As Object
        Dim wAddr1 As Object
        Dim wAddr2 As Object
        Dim wCity As Object
        Dim wPostal As Object
        Dim wPtlNm As Object
        Dim wCountry As Object
        Dim wBankNm As Object


        ' ----------------- Abre Ficheiros ------------------------------
        retval = DranovikX.XUSE(Dranovik1.fPCFFOR, "SHARE")
        ' The supplier and bank files are opened first and their work-area handles kept, because
        ' opening the payment file next makes it the current area.
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFOR1"))

        x_fFOR = retval

        retval = DranovikX.XUSE(Dranovik1.fPCFBAN, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFBAN1"))

        x_fBAN = retval

        retval = DranovikX.XUSE(Dranovik1.fPCFPAG, "SHARE")

        ' BOF and EOF are both set here only when the payment file has no records.
        If Apollo.ApolloAPI.sx_Bof And _
            Apollo.ApolloAPI.sx_Eof Then
            Apollo.ApolloAPI.sx_Close()
            MsgBox(Dranovik1.xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), vbExclamation)
            Exit Sub
        End If

        ' Reads the payment at the shared pointer. The keys for the supplier and bank lookups come
        ' from this record.
        Apollo.ApolloAPI.sx_Go(Dranovik1.mPointer1)

        Dranovik1.mType = Trim(Apollo.ApolloAPI.sx_GetString("R_TYPE"))
        wAccount = Trim(Apollo.ApolloAPI.sx_GetString("R_ACCOUNT"))
        wEntryDt = Dranovik4.xx_GetDateString("R_ENTRY_DT")
        wDocum = Trim(Apollo.ApolloAPI.sx_GetString("R_DOCUM"))
        Dranovik1.mBank = Trim(Apollo.ApolloAPI.sx_GetString("R_BANK"))

        wRef = Trim(Apollo.ApolloAPI.sx_GetString("R_REF"))

        wValue = Apollo.ApolloAPI.sx_GetDouble("R_VALUE")
        ' The formatted text goes to XVALOR and the number itself to VALOR.
        wValueX = Format(wValue, "***,***,**0.00")
        Dranovik1.mExtenso = DranovikX.toWords(wValue)

        ' Find Conta
        Apollo.ApolloAPI.sx_Select(x_fFOR)

        ' The payment's account is the seek key on supplier tag PCFFOR1. The name and address are
        ' read from wherever the seek leaves the area.
        Apollo.ApolloAPI.sx_Seek(wAccount)

        wName = Trim(Apollo.ApolloAPI.sx_GetString("F_NAME"))
        wAddr1 = Trim(Apollo.ApolloAPI.sx_GetString("F_ADDR_1"))
        wAddr2 = Trim(Apollo.ApolloAPI.sx_GetString("F_ADDR_2"))
        wCity = Trim(Apollo.ApolloAPI.sx_GetString("F_CITY"))
        wPostal = Trim(Apollo.ApolloAPI.sx_GetString("F_POSTAL"))
        wPtlNm = Trim(Apollo.ApolloAPI.sx_GetString("F_PTL_NM"))
        wCountry = Trim(Apollo.ApolloAPI.sx_GetString("F_COUNTRY"))

        ' Switches to the bank file and seeks the payment's bank code on tag PCFBAN1 to get the
        ' bank name.
        Apollo.ApolloAPI.sx_Select(x_fBAN)
        Apollo.ApolloAPI.sx_Seek(Dranovik1.mBank)
        wBankNm = Trim(Apollo.ApolloAPI.sx_GetString("B_NAME"))

        Dranovik1.mCliCode = wAccount

        ' All source files are closed before the document check, so the early exit below leaves no
        ' table open.
        Apollo.ApolloAPI.sx_CloseAll()



        ' Payments without a document number are not printed.
        If wDocum = "" Then
            MsgBox("Sem número de Documento - não pode imprimir", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' f781a
        w_file = Dranovik1.mTempFolder & "T0000771"
        ' Rebuilds the table from scratch, so it holds only the row appended below.
        xCriaTempFile(w_file)
        ' Abre Ficheiro Temporário
        retval = Apollo.ApolloAPI.sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)

        ' The table is opened exclusively, one blank record is appended and its fields are set,
        ' then it is committed and closed before the report is chosen.
        Apollo.ApolloAPI.sx_AppendBlank()
        Apollo.ApolloAPI.sx_PutString("TYPE", Dranovik1.mType)
        Apollo.ApolloAPI.sx_PutString("ACCOUNT", wAccount)
        Apollo.ApolloAPI.sx_PutDateString("ENTRY_DT", wEntryDt)
        Apollo.ApolloAPI.sx_PutString("DOCUM", wDocum)
        Apollo.ApolloAPI.sx_PutString("BANK", Dranovik1.mBank)
        Apollo.ApolloAPI.sx_PutString("BANKNM", wBankNm)
        Apollo.ApolloAPI.sx_PutString("REF", wRef)
        Apollo.ApolloAPI.sx_PutString("EXTENSO", Dranovik1.mExtenso)
        Apollo.ApolloAPI.sx_PutDouble("VALOR", wValue)
        Apollo.ApolloAPI.sx_PutString("XVALOR", wValueX)

        Apollo.ApolloAPI.sx_PutString("NAME", wName)
        Apollo.ApolloAPI.sx_PutString("ADDR1", wAddr1)
        Apollo.ApolloAPI.sx_PutString("ADDR2", wAddr2)
        Apollo.ApolloAPI.sx_PutString("CITY", wCity)
        Apollo.ApolloAPI.sx_PutString("POSTAL", wPostal)
        Apollo.ApolloAPI.sx_PutString("PTL_NM", wPtlNm)
        Apollo.ApolloAPI.sx_PutString("COUNTRY", wCountry)

        Apollo.ApolloAPI.sx_Commit()
        Apollo.ApolloAPI.sx_Close()

        ' Vou mandar imprimir
        Dranovik1.mSubFilter = ""
        ' These report settings in Dranovik1 are cleared so that values set by an earlier report
        ' do not carry into this one.
        Dranovik1.mSubRep = ""
        Dranovik1.mSubRep2 = ""
        Dranovik1.mChangeSeq = False
        Dranovik1.mSelectedSort = ""

        Dranovik1.mRepName = "Pagamento a Fornecedor"

        ' A Dranovik1.mFunction of "Print1" selects the CR_PCF770 layouts, and anything else
        ' selects the CR_PCF771 layouts. Within each, one specific Dranovik1.mContrib value
        ' switches to an alternative file under Dranovik1.mPath8.
        If Dranovik1.mFunction = "Print1" Then
            If Dranovik1.mContrib = "502021535" Then
                MsgBox("Formato Peltanix", MsgBoxStyle.OkOnly)
                Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCF770A.rpt" ' peltanix
            Else
                MsgBox("Formato Geral", MsgBoxStyle.OkOnly)
                Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCF770.rpt"
            End If
        Else
            If Dranovik1.mContrib = "502012595" Then
                Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCF771a.rpt" ' Fenraria
            Else
                Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCF771.rpt"
            End If
        End If

        ' CRPrint is shown modally, so this handler ends only after the dialog closes.
        Dim f As New CRPrint
        f.ShowDialog()
        f.Dispose()

    End Sub

    ' -------------------------------------------------------------
    '  Create Temp
    ' -------------------------------------------------------------
    Function xCriaTempFile(ByRef w_file As String)

        ' Deletes any old DBF and CDX with the given base name, defines a fixed column layout,
        ' creates the table, then reopens it to build one index tag.
        Dim retval As Object
        Dim i_file, j_file As String

        i_file = w_file & ".DBF"
        ' File.Delete does not fail when the file is absent, so the first run needs no existence
        ' check.
        File.Delete(i_file)

        j_file = w_file & ".CDX"
        File.Delete(j_file)

        Dim nID As Integer = 18
        retval = Apollo.ApolloAPI.sx_CreateNew(w_file & ".DBF", "Tmp", Dranovik1.SDEFOX, nID)
        Apollo.ApolloAPI.sx_CreateField("TYPE", "C", 1, 0)
        Apollo.ApolloAPI.sx_CreateField("ACCOUNT", "C", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("ENTRY_DT", "D", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("DOCUM", "C", 12, 0)
        Apollo.ApolloAPI.sx_CreateField("BANK", "C", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("BANKNM", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("REF", "C", 225, 0)
        Apollo.ApolloAPI.sx_CreateField("EXTENSO", "C", 150, 0)
        ' VALOR holds 18 digits in total with 2 decimals. XVALOR holds the formatted text in up to
        ' 20 characters.
        Apollo.ApolloAPI.sx_CreateField("VALOR", "N", 18, 2)
        Apollo.ApolloAPI.sx_CreateField("XVALOR", "C", 20, 0)

        Apollo.ApolloAPI.sx_CreateField("NAME", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("ADDR1", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("ADDR2", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("CITY", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("POSTAL", "C", 12, 0)
        Apollo.ApolloAPI.sx_CreateField("PTL_NM", "C", 30, 0)
        Apollo.ApolloAPI.sx_CreateField("COUNTRY", "C", 30, 0)
        Apollo.ApolloAPI.sx_CreateField("LOCAL", "C", 30, 0)

        ' The table is created here from all the fields declared above, so every sx_CreateField
        ' call must come before this line.
        Apollo.ApolloAPI.sx_CreateExec()
        Apollo.ApolloAPI.sx_Close()

        ' The new table is reopened exclusively to build the index. The CDX shares the table's
        ' base name, so the deletes at the top remove both files on the next run.
        retval = Apollo.ApolloAPI.sx_Use(w_file, "Tmp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        ' Tag TmpCdx1 orders the rows by TYPE.
        retval = Apollo.ApolloAPI.sx_IndexTag(j_file, "TmpCdx1", "TYPE", 0, 0, "")
        Apollo.ApolloAPI.sx_Close()

    End Function

End Class
