' Rebuilds the compound indexes of a fixed set of xBase tables through the Apollo API, from a form
' that explains the operation before it starts. Load only fills the explanation panel and shows
' the folder boxes, and clicking UltraButton1 runs xIndex on the UI thread. xIndex deletes a list
' of obsolete tables, then walks a table of alias, tag and key-expression rows, opening each table
' exclusively and writing all its tags into a fresh CDX. During each tag build the engine's gauge
' hook points at Button1, whose KeyDown handler turns the incoming value into a percentage on
' Button1 and GaugeBox. The folder paths, the message buffer and the caption come from mPath1,
' mPath3, mMsg and mSystemName, none of which this class declares.
Imports Infragistics.Win.UltraWinEditors
Imports VB = Microsoft.VisualBasic
Imports Apollo.ApolloAPI
Imports System
''' <summary>
''' The form holds the explanation panel Label05, the path boxes, a start button, the current-table
''' labels Label1, Label2 and sTag, and the progress pair Button1 and GaugeBox. Button1 serves here
''' as the window that receives gauge progress from the engine.
''' </summary>
Public Class PCFSYS_Indexação
    ''' <summary>
    ''' Fills the explanation panel and shows the current folder paths. Nothing is deleted or
    ''' indexed until UltraButton1 is clicked.
    ''' </summary>
    Private Sub PCFSYS_Indexação_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Resetting mMsg first means the panel holds only the text assembled below, even if mMsg
        ' kept content from earlier use.
        mMsg = ""

        ' The first paragraph tells the operator that the data stays as it is and only the indexes
        ' are deleted and built again, which matches the CDX deletions in xIndex.
        mMsg = mMsg + "Esta opção reconstrói os indíces da Base de Dados do Lasernet 2000. Os dados não são afectados "
        ' The strings are appended in order, so each fragment continues the sentence started on
        ' the line before it.
        mMsg = mMsg + "apenas os indíces são apagados e novamente contruídos."
        ' The + operator binds tighter than &, so this reads as (mMsg + vbCrLf) & vbCrLf. For
        ' strings both operators concatenate, so the result is the same: two line breaks that
        ' leave one blank line between paragraphs.
        mMsg = mMsg + vbCrLf & vbCrLf
        ' Line continuations join the three literals into one paragraph. It explains that an index
        ' gives an access order unrelated to the physical order of the records, and that this
        ' access is fast.
        mMsg = mMsg + "Indíces são ficheiros que permitem o acesso aos dados em sequências que nada têm a ver com a forma " + _
                      "como os registos estão realmente posicionados nos ficheiros (natural order). Os índices permitem o " + _
                      "acesso aos dados de forma extremamente rápida."
        ' Blank line before the advice paragraph.
        mMsg = mMsg + vbCrLf & vbCrLf
        ' The third paragraph advises reindexing regularly, more often where the system is used
        ' heavily.
        mMsg = mMsg + "Para garantir maior eficácia e precisão deve proceder-se à reindexação dos ficheiros " + _
                      "com alguma frequência (dependendo da utilização mais ou menos intensiva)."
        ' Blank line before the closing warning, which is the one step the operator must act on.
        mMsg = mMsg + vbCrLf & vbCrLf
        ' This warning matches the exclusive open in xIndex.
        mMsg = mMsg + "Quando se procede a uma reindexação TODOS os operadores devem fechar todos os programas " + _
                      "do Lasernet (versão 7.2 e versão 8 Windows) e absterem-se de usar o sistema até a reindexação ser concluída."

        ' The whole text is assigned in one step, after every paragraph has been appended, so the
        ' label never shows a partial message.
        Label05.Text = mMsg
        ' Shows the data and system folders. xIndex builds its paths from mPath1, not from what is
        ' typed in these boxes.
        txPath1.Text = mPath1
        ' mPath3 is only displayed. Nothing in this class reads it or txPath3 afterwards.
        txPath3.Text = mPath3

    End Sub
    ''' <summary>
    ''' Deletes the obsolete tables first. Then, for each table in the list below, it removes the
    ''' CDX, opens the table exclusively and rebuilds every tag listed for it, showing the alias,
    ''' the record count and per-tag progress. All paths come from mPath1; txPath1 and txPath3 are
    ''' not read here. Nothing is returned.
    ''' </summary>
    Function xIndex()
        ' In VB.NET a single As clause at the end of a Dim list types every name before it, so all
        ' of these are String. mAliasname, mTagName, mCDXPath and mDBFPath are set again for each
        ' table or tag that the loop reaches.
        Dim mAliasname, mTagName, mCDXPath, mIDXPath, IndexPath As String, mDBFPath As String
        ' Holds the xBase key expression passed to sx_IndexTag, taken from the third column of the
        ' current row.
        Dim mIndexExpression As String
        ' Declared as Object, so xRecs holds the Double that / produces. Length is always three
        ' times the row count, so the value is a whole number and the later X1 > xRecs test
        ' compares exactly.
        Dim xRecs As Object
        ' X1 is the row cursor shared by the outer and inner loops, and both advance it. X is the
        ' stop flag, an Object compared with False, that ends the outer loop.
        Dim X1 As Integer, X As Object
        ' The single As clause makes a a String as well. It holds the alias of the row that starts
        ' the current group.
        Dim a, selectcase(,) As String
        Dim z As Integer
        Dim tot_tag As Object
        Dim lRetVal, tag As Object
        ' Untyped, so it holds the Date from Now as an Object. DateDiff converts it back at the
        ' end.
        Dim mCurTime

        selectcase = { _
                {"PCFBLK","PCFBLK1","DTOS(H_DATE)+H_TIME"}, _
                {"PCFDCT","PCFDCT1","D_TYPE+D_FILE+D_FLD_NAM"}, _
                {"PCFLOK","PCFLOK1","L_TYPE+L_DOCUM"}, _
                {"PCFOPE","PCFOPE1","O_OPER"}, _
                {"PCFTER","PCFTER1","T_TERMID"}, _
                {"PCFPRT","PCFPRT1","PR_NAME"}}

        ' Each row is the alias, tag name and key expression for one index tag. Rows whose alias
        ' is "------" only separate groups and are skipped. All rows of one table must stay next
        ' to each other: the loop below deletes the table's CDX every time it meets that alias
        ' anew, so a second, separate group would wipe the tags built by the first. The last row
        ' must be a real index row, because a trailing separator would push the row index past the
        ' end of the array. In the expressions, DTOS turns a date into an eight-digit
        ' year-month-day string, so combined keys sort by date. STR(9999999999-x,10,0) reverses
        ' the order: x = 25 gives 9999999974, so larger values come first in an ascending index.
        Dim selectcase_allGOOD(,) As String = _
            {{"PCF999", "PCF9991", "C_SIN+DTOS(C_DATE)"}, _
                {"PCF999", "PCF9992", "C_NUMBER"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFACI", "PCFACI1", "I_ORCAM+I_ACTIVITY+I_LINHA"}, _
                {"PCFACI", "PCFACI2", "I_ORCAM+I_GRUPO+I_CAP+I_SUBCAP+I_INDIC"}, _
                {"PCFACI", "PCFACI3", "I_PRODUCT"}, _
                {"PCFACI", "PCFACI4", "I_ACTIVITY"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFACT", "PCFACT1", "A_ORCAM+A_LINHA"}, _
                {"PCFACT", "PCFACT2", "A_ORCAM+A_GRUPO+A_CAP+A_SUBCAP+A_INDIC+A_LINHA"}, _
                {"PCFACT", "PCFACT3", "A_CLIENT"}, _
                {"PCFACT", "PCFACT4", "A_TYPE"}, _
                {"PCFACT", "PCFACT5", "A_PRODUCT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFALT", "PCFALT1", "A_CLIENT+A_LOCAL"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFARM", "PCFARM1", "A_CODE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFBAR", "PCFBAR1", "B_PRODUCT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFBAN", "PCFBAN1", "B_CODE"}, _
                {"PCFBAN", "PCFBAN2", "B_ACCT_TP+B_NAME"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFBOB", "PCFBOB1", "B_BOBINE+B_PRODUCT"}, _
                {"PCFBOB", "PCFBOB2", "B_LOCAL+B_PRODUCT+B_BOBINE"}, _
                {"PCFBOB", "PCFBOB3", "B_PRODUCT+STR((9999999999-(B_QTY_INI-B_CORTES)),10,0)"}, _
                {"PCFBOB", "PCFBOB4", "B_CHAPA"}, _
                {"PCFBOB", "PCFBOB5", "B_PRODUCT+B_TYPE+B_BOBINE+DTOS(B_DATE)"}, _
                {"PCFBOB", "PCFBOB6", "B_SEL+B_LOCAL"}, _
                {"PCFBOB", "PCFBOB7", "B_TYPE+B_PRODUCT+STR((9999999999-B_QTY_INI+B_CORTES),10,0)"}, _
                {"PCFBOB", "PCFBOB8", "B_PRODUCT+B_RES"}, _
                {"PCFBOB", "PCFBOB9", "B_CERT"}, _
                {"PCFBOB", "PCFBOBA", "B_TYPE+B_STATUS+B_DOCUM+B_BOBINE"}, _
                {"PCFBOB", "PCFBOBB", "B_VIND"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFBOK", "PCFBOK1", "B_BOBINE+B_PRODUCT"}, _
                {"PCFBOK", "PCFBOK2", "B_PRODUCT+B_BOBINE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFBON", "PCFBON1", "B_TYPE+B_CODE+DTOS(B_FROM)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFBSK", "PCFBSK1", "B_MATRIC+DTOS(B_DATE)+B_SEQ"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFCAI", "PCFCAI1", "C_CAMPANHA"}, _
                {"PCFCAI", "PCFCAI2", "C_CLIENT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFCAM", "PCFCAM1", "C_CAMPANHA"}, _
                {"PCFCAM", "PCFCAM2", "DTOS(C_DATE)"}, _
                {"PCFCAM", "PCFCAM3", "C_VEND+DTOS(C_DATE)+C_CAMPANHA"}, _
                {"PCFCAM", "PCFCAM4", "C_STATUS+C_CAMPANHA"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFCAP", "PCFCAP1", "C_PRODUCT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFCBA", "PCFCBA1", "C_BANK+DTOS(C_ENTRY_DT)"}, _
                {"PCFCBA", "PCFCBA2", "DTOS(C_ENTRY_DT)+C_BANK"}, _
                {"PCFCBA", "PCFCBA3", "C_PAYEE+DTOS(C_ENTRY_DT)"}, _
                {"PCFCBA", "PCFCBA4", "C_CHEQUE+C_BANK+C_PAYEE"}, _
                {"PCFCBA", "PCFCBA5", "C_DEPO_NUM"}, _
                {"PCFCBA", "PCFCBA6", "C_EXTRATO+DTOS(C_EXTR_DT)"}, _
                {"PCFCBA", "PCFCBA7", "C_BANK+C_TYPE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFCCI", "PCFCCI1", "C_CLIENT+DTOS(C_ENTRY_DT)+C_TYPE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFCCT", "PCFCCT1", "C_CODE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFCHA", "PCFCHA1", "B_CHAPA+B_MATRIC"}, _
                {"PCFCHA", "PCFCHA2", "B_CLIENT+DTOS(B_INV_DT)"}, _
                {"PCFCHA", "PCFCHA3", "B_NUMBER+B_CHAPA"}, _
                {"PCFCHA", "PCFCHA4", "B_MATRIC+B_CHAPA"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFCHQ", "PCFCHQ1", "C_ACCOUNT+DTOS(C_DATE)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFCLA", "PCFCLA1", "D_CODE"}, _
                {"------", "-------", "--------------------------"}, _
                {"NORVALIA", "NORVALIA1", "C_CLIENT"}, _
                {"NORVALIA", "NORVALIA2", "C_NAME"}, _
                {"NORVALIA", "NORVALIA3", "C_SIN"}, _
                {"NORVALIA", "NORVALIA4", "C_PHONE3"}, _
                {"PCFCMB", "PCFCMB1", "C_MOEDA"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFCOK", "PCFCOK1", "C_PRODUCT+C_BOBINE+DTOS(C_DATE)"}, _
                {"PCFCOK", "PCFCOK2", "C_CORNUM"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFCOM", "PCFCOM1", "C_CLIENT+C_VEND"}, _
                {"PCFCOM", "PCFCOM2", "C_VEND+C_CLIENT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFCON", "PCFCON1", "C_CODE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFCOR", "PCFCOR1", "C_PRODUCT+C_BOBINE+DTOS(C_DATE)"}, _
                {"PCFCOR", "PCFCOR2", "C_BOBINE+C_ENCNUM+C_CORNUM+C_PRODUCT"}, _
                {"PCFCOR", "PCFCOR3", "C_ENCNUM+C_PRODUCT+C_LINHA"}, _
                {"PCFCOR", "PCFCOR4", "C_CORNUM"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFCSM", "PCFCSM1", "C_PRODUCT+C_TYPE+DTOS(C_DATE)"}, _
                {"PCFCSM", "PCFCSM2", "DTOS(C_DATE)+C_PRODUCT+C_TYPE"}, _
                {"PCFCSM", "PCFCSM3", "C_STATUS+C_PRODUCT+C_TYPE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFCUR", "PCFCUR1", "C_CLIENT+DTOS(C_ENTRY_DT)+C_TYPE"}, _
                {"PCFCUR", "PCFCUR2", "C_TYPE+C_DOCUM"}, _
                {"PCFCUR", "PCFCUR3", "C_CLIENT+C_DOCUM+C_TYPE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFDES", "PCFDES1", "D_TYPE+D_CLIENT+D_DESCT_CD+DTOS(D_INICIO)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFDEV", "PCFDEV1", "MATRIC"}, _
                {"PCFDEV", "PCFDEV2", "CLIENT+STR(IVA)+MATRIC"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFDOC", "PCFDOC1", "TYPE+ID"}, _
                {"PCFDOC", "PCFDOC2", "DOCNUM"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFDPT", "PCFDPT1", "A_CODE"}, _
                {"PCFDPT", "PCFDPT2", "A_NAME"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFECL", "PCFECL1", "E_NUMBER"}, _
                {"PCFECL", "PCFECL2", "DTOS(E_DATE)+E_NUMBER"}, _
                {"PCFECL", "PCFECL3", "E_CLIENT+E_ENCNUM"}, _
                {"PCFECL", "PCFECL4", "E_SIN"}, _
                {"PCFECL", "PCFECL5", "E_CLIENT+DTOS(E_DATE)"}, _
                {"PCFECL", "PCFECL6", "E_STATUS+DTOS(E_DATE)"}, _
                {"PCFECL", "PCFECL7", "E_VEND+DTOS(E_DATE)"}, _
                {"PCFECL", "PCFECL8", "E_OBRA"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFECO", "PCFECO1", "E_PRODUCT+DTOS(E_FROM)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFEDI", "PCFEDI1", "I_ESTRUCT"}, _
                {"PCFEDI", "PCFEDI2", "I_NIVEL+I_ESTRUCT"}, _
                {"PCFEDI", "PCFEDI3", "I_ESTRUCT+I_PROD1+I_PROD2+I_PROD2+I_PROD3+I_PROD4+I_PROD5+I_PROD6+I_NIVEL"}, _
                {"PCFEDI", "PCFEDI4", "I_PROD1+I_ESTRUCT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFEDP", "PCFEDP1", "E_ESTRUCT"}, _
                {"PCFEDP", "PCFEDP2", "E_NAME"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFEIT", "PCFEIT1", "I_PRODUCT+I_NUMBER"}, _
                {"PCFEIT", "PCFEIT2", "I_SUPPLIER+I_PRODUCT+DTOS(I_DATE)"}, _
                {"PCFEIT", "PCFEIT3", "I_SUPPLIER+I_PRODUCT"}, _
                {"PCFEIT", "PCFEIT4", "I_NUMBER+I_PRODUCT"}, _
                {"PCFEIT", "PCFEIT5", "I_NUMBER+I_LINHA+I_PRODUCT+I_SUPPLIER"}, _
                {"PCFEIT", "PCFEIT6", "I_STATUS+I_SUPPLIER+I_NUMBER"}, _
                {"PCFEIT", "PCFEIT7", "I_STATUS+I_SUPPLIER+I_PRODUCT"}, _
                {"PCFEIT", "PCFEIT8", "I_STATUS+I_PRODUCT"}, _
                {"PCFEIT", "PCFEIT9", "DTOS(I_DATE)+I_PRODUCT"}, _
                {"PCFEIT", "PCFEITA", "I_CLIENT"}, _
                {"PCFEIT", "PCFEITB", "I_SUPPLIER+DTOS(I_DATE)"}, _
                {"PCFEIT", "PCFEITC", "I_PRODUCT+DTOS(I_DATE)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFENC", "PCFENC1", "E_NUMBER"}, _
                {"PCFENC", "PCFENC2", "DTOS(E_DATE)+E_NUMBER"}, _
                {"PCFENC", "PCFENC3", "E_SUPPLIER+DTOS(E_DATE)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFENT", "PCFENT1", "F_CLIENT+F_NUMBER+F_TYPE"}, _
                {"PCFENT", "PCFENT2", "F_CLIENT+DTOS(F_INV_DT)+F_NUMBER"}, _
                {"PCFENT", "PCFENT3", "DTOS(F_INV_DT)+F_CLIENT+F_NUMBER"}, _
                {"PCFENT", "PCFENT4", "F_TYPE+F_CLIENT+F_NUMBER"}, _
                {"PCFENT", "PCFENT5", "F_DOCNUM"}, _
                {"PCFENT", "PCFENT6", "F_NUMBER"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFFAM", "PCFFAM1", "F_CODE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFFCT", "PCFFCT1", "F_NUMBER"}, _
                {"PCFFCT", "PCFFCT2", "F_CLIENT+DTOS(F_INV_DT)"}, _
                {"PCFFCT", "PCFFCT3", "DTOS(F_INV_DT)+F_NUMBER+F_CLIENT"}, _
                {"PCFFCT", "PCFFCT4", "F_SIN+DTOS(F_INV_DT)+F_NUMBER"}, _
                {"PCFFCT", "PCFFCT5", "F_STATUS+F_CLIENT+DTOS(F_INV_DT)"}, _
                {"PCFFCT", "PCFFCT6", "F_TYPE+DTOS(F_INV_DT)"}, _
                {"PCFFCT", "PCFFCT7", "DTOS(F_RECVD_DT)+F_STATUS"}, _
                {"PCFFCT", "PCFFCT8", "F_OPER+F_TERMID+DTOS(F_INV_DT)"}, _
                {"PCFFCT", "PCFFCT9", "F_TYPE+F_CLIENT+STR(9999999999-VAL(DTOS(F_INV_DT)))"}, _
                {"PCFFCT", "PCFFCTA", "F_STATUS+F_TYPE+DTOS(F_INV_DT)"}, _
                {"PCFFCT", "PCFFCTB", "F_SIN+DTOS(F_INV_DT)"}, _
                {"PCFFCT", "PCFFCTC", "F_TYPE+F_CLIENT+DTOS(F_INV_DT)"}, _
                {"PCFFCT", "PCFFCTD", "F_TYPE+F_NUMBER+DTOS(F_INV_DT)"}, _
                {"PCFFCT", "PCFFCTE", "F_OBRA"}, _
                {"PCFFCT", "PCFFCTF", "F_TYPE+F_STATUS+F_GT_NUM+F_CLIENT+F_LOCAL+F_NUMBER"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFFLU", "PCFFLU1", "F_CLIENT+DTOS(F_DATE)+F_HOUR"}, _
                {"PCFFLU", "PCFFLU2", "F_ORCAM+DTOS(F_DATE)+F_HOUR"}, _
                {"PCFFLU", "PCFFLU3", "DTOS(F_DATE)+F_HOUR"}, _
                {"PCFFLU", "PCFFLU4", "F_OPER+DTOS(F_DATE)+F_HOUR"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFFOR", "PCFFOR1", "F_SUPPLIER"}, _
                {"PCFFOR", "PCFFOR2", "SUBSTR(F_NAME,1,20)"}, _
                {"PCFFOR", "PCFFOR3", "F_SIN"}, _
                {"PCFFOR", "PCFFOR4", "F_PHONE3"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFGRP", "PCFGRP1", "G_CODE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFGTR", "PCFGTR1", "G_NUMBER"}, _
                {"PCFGTR", "PCFGTR2", "G_SEL"}, _
                {"PCFGTR", "PCFGTR3", "DTOS(G_GT_DT)+G_NUMBER"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFHBO", "PCFHBO1", "B_NUMBER+B_CHAPA"}, _
                {"PCFHBO", "PCFHBO2", "B_MATRIC+B_CHAPA+DTOS(B_DATE)+B_TYPE"}, _
                {"PCFHBO", "PCFHBO3", "B_CHAPA+B_MATRIC+DTOS(B_DATE)+B_TYPE"}, _
                {"PCFHBO", "PCFHBO4", "B_NUMBER+B_MATRIC"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFHRS", "PCFHRS1", "DTOS(H_DATE)+H_INICIO+H_EMPNUM+H_OBRA"}, _
                {"PCFHRS", "PCFHRS2", "H_EMPNUM+H_OBRA+DTOS(H_DATE)+H_INICIO"}, _
                {"PCFHRS", "PCFHRS3", "H_OBRA+H_EMPNUM+DTOS(H_DATE)+H_INICIO"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFICL", "PCFICL1", "I_PRODUCT+I_CLIENT+I_LINHA"}, _
                {"PCFICL", "PCFICL2", "I_CLIENT+I_NUMBER+I_PRODUCT+I_LINHA"}, _
                {"PCFICL", "PCFICL3", "I_CLIENT+I_PRODUCT+I_LINHA"}, _
                {"PCFICL", "PCFICL4", "I_STATUS+I_CLIENT+I_NUMBER+I_PRODUCT+I_LINHA"}, _
                {"PCFICL", "PCFICL5", "I_NUMBER+I_PRODUCT+I_LINHA"}, _
                {"PCFICL", "PCFICL6", "I_PED_NUM"}, _
                {"PCFICL", "PCFICL7", "I_STATUS+I_CLIENT+I_PRODUCT+I_LINHA"}, _
                {"PCFICL", "PCFICL8", "I_STATUS+I_PRODUCT+I_LINHA"}, _
                {"PCFICL", "PCFICL9", "DTOS(I_DATE)"}, _
                {"PCFICL", "PCFICLA", "I_NUMBER+I_LINHA"}, _
                {"PCFICL", "PCFICLB", "I_OBRA"}, _
                {"PCFICL", "PCFICLC", "I_PRODUCT+DTOS(I_DATE)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFITE", "PCFITE1", "I_ORCAM+I_LINHA+I_PRODUCT"}, _
                {"PCFITE", "PCFITE2", "I_PRODUCT+DTOS(I_DATE)"}, _
                {"PCFITE", "PCFITE3", "I_CLIENT+I_PRODUCT+DTOS(I_DATE)"}, _
                {"PCFITE", "PCFITE4", "I_OBRA"}, _
                {"PCFITE", "PCFITE5", "I_ORCAM+I_PRODUCT"}, _
                {"PCFITE", "PCFITE6", "DTOS(I_DATE)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFLCL", "PCFLCL1", "L_CLIENT+L_NUMBER"}, _
                {"PCFLCL", "PCFLCL2", "L_FOLHA+L_NUMBER"}, _
                {"PCFLCL", "PCFLCL3", "L_NUMBER"}, _
                {"PCFLCL", "PCFLCL4", "L_SEL+L_CLIENT"}, _
                {"PCFLCL", "PCFLCL5", "DTOS(L_ENTRY_DT)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFLET", "PCFLET1", "L_BANK+DTOS(L_ENTRY_DT)"}, _
                {"PCFLET", "PCFLET2", "L_TYPE+L_DOCUM"}, _
                {"PCFLET", "PCFLET3", "L_CLIENT+DTOS(L_ENTRY_DT)+L_TYPE"}, _
                {"PCFLET", "PCFLET4", "L_CLIENT+DTOS(L_VENC_DT)+L_TYPE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFLOC", "PCFLOC1", "A_CODE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFMAP", "PCFMAP1", "A_MAP+A_TITLE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFMBO", "PCFMBO1", "B_BOBINE+DTOS(B_DATE)+B_TIME"}, _
                {"PCFMBO", "PCFMBO2", "DTOS(B_DATE)+B_TIME"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFMDI", "PCFMDI1", "I_NUMBER+I_ORCAM+I_GRUPO+I_CAP+I_SUBCAP+I_ACTIVITY"}, _
                {"PCFMDI", "PCFMDI2", "I_ACTIVITY+I_OBRA+I_ORCAM+I_LINHA"}, _
                {"PCFMDI", "PCFMDI3", "I_OBRA+I_NUMBER+I_ACTIVITY"}, _
                {"PCFMDI", "PCFMDI4", "I_OBRA+I_ACTIVITY+I_LINHA+I_MED_NUM"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFMED", "PCFMED1", "D_NUMBER"}, _
                {"PCFMED", "PCFMED2", "DTOS(D_DATE)+D_NUMBER"}, _
                {"PCFMED", "PCFMED3", "D_OBRA+D_MED_NUM"}, _
                {"PCFMED", "PCFMED4", "D_CLIENT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFMEM", "PCFMEM1", "A_TYPE+A_CHAVE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFMET", "PCFMET1", "C_CODE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFMKT", "PCFMKT1", "K_CLIENT+DTOS(K_ENTRY_DT)+K_NUMBER"}, _
                {"PCFMKT", "PCFMKT2", "K_NUMBER"}, _
                {"PCFMKT", "PCFMKT3", "K_VEND+DTOS(K_ENTRY_DT)+K_NUMBER"}, _
                {"PCFMKT", "PCFMKT4", "K_CAMPANHA+K_STATUS"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFMOV", "PCFMOV1", "A_TYPE+A_CLIENT+A_NUMBER+A_DOC_TP+A_LINHA"}, _
                {"PCFMOV", "PCFMOV2", "A_TYPE+A_NUMBER+A_PRODUCT"}, _
                {"PCFMOV", "PCFMOV3", "A_PRODUCT+DTOS(A_DATE)+A_TYPE+A_NUMBER"}, _
                {"PCFMOV", "PCFMOV4", "A_TYPE+A_CLIENT+A_PRODUCT+DTOS(A_DATE)"}, _
                {"PCFMOV", "PCFMOV5", "DTOS(A_DATE)+A_TYPE+A_NUMBER"}, _
                {"PCFMOV", "PCFMOV6", "A_TYPE+A_CONTRIB+DTOS(A_DATE)"}, _
                {"PCFMOV", "PCFMOV7", "A_TYPE+A_CLIENT+DTOS(A_DATE)+A_NUMBER"}, _
                {"PCFMOV", "PCFMOV8", "A_TYPE+A_VEND+DTOS(A_DATE)"}, _
                {"PCFMOV", "PCFMOV9", "A_TYPE+A_DOC_TP+A_STOCK_TP+A_CLIENT+A_INV_CR+A_PRODUCT"}, _
                {"PCFMOV", "PCFMOVA", "A_NUMBER+A_TYPE+A_PRODUCT"}, _
                {"PCFMOV", "PCFMOVB", "A_TYPE+A_NUMBER+A_LINHA"}, _
                {"PCFMOV", "PCFMOVC", "A_BOBINE+A_TYPE+A_CLIENT+A_NUMBER"}, _
                {"PCFMOV", "PCFMOVD", "A_NUMBER+A_ENCNUM+A_TYPE"}, _
                {"PCFMOV", "PCFMOVE", "A_ENCNUM+A_ENCLIN"}, _
                {"PCFMOV", "PCFMOVF", "A_CORNUM"}, _
                {"PCFMOV", "PCFMOVG", "A_DOC_TP+A_TYPE+A_STATUS+A_PRODUCT+DTOS(A_DATE)"}, _
                {"PCFMOV", "PCFMOVH", "A_OBRA+DTOS(A_DATE)+A_TYPE"}, _
                {"PCFMOV", "PCFMOVI", "A_TYPE+A_NUMBER+A_PRODUCT+A_LINHA"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFNTF", "PCFNTF1", "DTOS(DATA)+HORA"}, _
                {"PCFNTF", "PCFNTF2", "STATUS+DTOS(DATA)+HORA"}, _
                {"PCFNTF", "PCFNTF3", "FICH+DTOS(DATA)+HORA"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFOBC", "PCFOBC1", "I_OBRA+I_ACTIVITY+I_LINHA"}, _
                {"PCFOBC", "PCFOBC2", "I_ACTIVITY+I_OBRA+I_LINHA"}, _
                {"PCFOBC", "PCFOBC3", "I_PRODUCT+I_OBRA"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFOBI", "PCFOBI1", "I_OBRA+I_ACTIVITY+I_LINHA"}, _
                {"PCFOBI", "PCFOBI2", "I_ACTIVITY+I_LINHA"}, _
                {"PCFOBI", "PCFOBI3", "I_OBRA+I_GRUPO+I_CAP+I_SUBCAP+I_ACTIVITY+I_LINHA"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFOBR", "PCFOBR1", "O_OBRA"}, _
                {"PCFOBR", "PCFOBR2", "DTOS(O_DATE)"}, _
                {"PCFOBR", "PCFOBR3", "O_CLIENT+DTOS(O_DATE)"}, _
                {"PCFOBR", "PCFOBR4", "O_GRUPO+DTOS(O_DATE)"}, _
                {"PCFOBR", "PCFOBR5", "O_PROCESS+DTOS(O_DATE)"}, _
                {"PCFOBR", "PCFOBR6", "O_CLIENT+O_OBRA"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFOFA", "PCFOFA1", "O_NUMBER"}, _
                {"PCFOFA", "PCFOFA2", "O_PRODUCT+O_NUMBER"}, _
                {"PCFOFA", "PCFOFA3", "O_STATUS+O_NUMBER"}, _
                {"PCFOFA", "PCFOFA4", "DTOS(O_START_DT)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFOFI", "PCFOFI1", "I_NUMBER+I_PROD1+I_PROD2+I_PROD2+I_PROD3+I_PROD4+I_PROD5+I_PROD6+I_NIVEL"}, _
                {"PCFOFI", "PCFOFI2", "DTOS(I_DATE)"}, _
                {"PCFOFI", "PCFOFI3", "I_PRODUCT"}, _
                {"PCFOFI", "PCFOFI4", "I_PROD1"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFORC", "PCFORC1", "K_ORCAM"}, _
                {"PCFORC", "PCFORC2", "K_CLIENT+DTOS(K_ORC_DT)+K_ORCAM"}, _
                {"PCFORC", "PCFORC3", "DTOS(K_ORC_DT)+K_ORCAM"}, _
                {"PCFORC", "PCFORC4", "K_STATUS+K_ORCAM"}, _
                {"PCFORC", "PCFORC5", "K_OBRA"}, _
                {"PCFORC", "PCFORC6", "K_REF"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFORX", "PCFORX1", "O_NUMBER"}, _
                {"PCFORX", "PCFORX2", "DTOS(O_DATE)"}, _
                {"PCFORX", "PCFORX3", "O_CLIENT+DTOS(O_DATE)"}, _
                {"PCFORX", "PCFORX4", "O_STATUS+DTOS(O_DATE)"}, _
                {"PCFORX", "PCFORX5", "O_PROCESS+DTOS(O_DATE)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPAG", "PCFPAG1", "R_ACCOUNT+DTOS(R_ENTRY_DT)+R_TYPE"}, _
                {"PCFPAG", "PCFPAG2", "R_DOCUM+R_ACCOUNT"}, _
                {"PCFPAG", "PCFPAG3", "DTOS(R_ENTRY_DT)+R_ACCOUNT"}, _
                {"PCFPAG", "PCFPAG4", "R_TYPE+R_DOCUM"}, _
                {"PCFPAG", "PCFPAG5", "R_TYPE+R_ACCOUNT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPAY", "PCFPAY1", "P_ACCOUNT+DTOS(P_SCHED_DT)+P_DOCUM+STR(P_SEQ,4,0)"}, _
                {"PCFPAY", "PCFPAY2", "DTOS(P_SCHED_DT)+P_ACCOUNT"}, _
                {"PCFPAY", "PCFPAY3", "P_TYPE+P_ACCOUNT+P_DOCUM"}, _
                {"PCFPAY", "PCFPAY4", "P_DOCUM+P_ACCOUNT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPED", "PCFPED1", "P_PED_NUM+P_LOC_SUGE+P_PRODUCT"}, _
                {"PCFPED", "PCFPED2", "P_PED_STA+P_EMBALA+P_PED_NUM+P_LOC_SUGE+P_PRODUCT"}, _
                {"PCFPED", "PCFPED3", "P_NIVEL+P_PED_STA+P_EMBALA+P_PED_NUM+P_LOC_SUGE+P_PRODUCT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPFO", "PCFPFO1", "C_ACCOUNT+DTOS(C_ENTRY_DT)+STR(C_SEQ,4,0)"}, _
                {"PCFPFO", "PCFPFO2", "C_ACCOUNT+C_TYPE+C_DOCUM+DTOS(C_ENTRY_DT)"}, _
                {"PCFPFO", "PCFPFO3", "C_ACCOUNT+C_DOCUM"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPLE", "PCFPLE1", "L_BANK+DTOS(L_ENTRY_DT)"}, _
                {"PCFPLE", "PCFPLE2", "L_ACCOUNT+L_TYPE+L_DOCUM"}, _
                {"PCFPLE", "PCFPLE3", "L_ACCOUNT+DTOS(L_ENTRY_DT)+STR(L_SEQ,4,0)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPLF", "PCFPLF1", "P_CCNUM+DTOS(P_START)"}, _
                {"PCFPLF", "PCFPLF2", "P_CLIENT+DTOS(P_START)"}, _
                {"PCFPLF", "PCFPLF3", "P_SIN+DTOS(P_START)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPNE", "PCFPNE1", "N_PRODUCT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPNI", "PCFPNI1", "I_NUMBER+I_PRODUCT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPOT", "PCFPOT1", "C_ACCOUNT+DTOS(C_ENTRY_DT)+STR(C_SEQ,4,0)"}, _
                {"PCFPOT", "PCFPOT2", "C_ACCOUNT+C_TYPE+C_DOCUM"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPRC", "PCFPRC1", "C_GROUP+C_COMPANY1"}, _
                {"PCFPRC", "PCFPRC2", "C_NAME"}, _
                {"PCFPRC", "PCFPRC3", "C_COMPANY1+C_NAME"}, _
                {"PCFPRC", "PCFPRC4", "C_CONTRIB"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPRO", "PCFPRO1", "P_PRODUCT"}, _
                {"PCFPRO", "PCFPRO2", "SUBSTR(P_NAME,1,35)"}, _
                {"PCFPRO", "PCFPRO3", "P_REF+P_PRODUCT"}, _
                {"PCFPRO", "PCFPRO4", "P_REF_GEN+P_PRODUCT"}, _
                {"PCFPRO", "PCFPRO5", "P_BARRAS"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPRS", "PCFPRS1", "P_NUMBER"}, _
                {"PCFPRS", "PCFPRS2", "DTOS(P_DATE)"}, _
                {"PCFPRS", "PCFPRS3", "P_CLIENT+DTOS(P_DATE)"}, _
                {"PCFPRS", "PCFPRS4", "P_STATUS+DTOS(P_DATE)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPRX", "PCFPRX1", "A_NAME"}, _
                {"PCFPRX", "PCFPRX2", "A_ORIGEM+A_NAME"}, _
                {"PCFPRX", "PCFPRX3", "A_GRUPO+A_SYS+A_NAME"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPSB", "PCFPSB1", "P_ENCNUM+P_ENCLIN"}, _
                {"PCFPSB", "PCFPSB2", "P_PRODUCT+P_ENCNUM+P_ENCLIN"}, _
                {"PCFPSB", "PCFPSB3", "P_CLIENT+P_ENCNUM+P_ENCLIN"}, _
                {"PCFPSB", "PCFPSB4", "P_PED_STA+P_ENCNUM+P_ENCLIN"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPSO", "PCFPSO1", "P_ENCNUM+P_ENCLIN"}, _
                {"PCFPSO", "PCFPSO2", "P_PRODUCT+P_ENCNUM+P_ENCLIN"}, _
                {"PCFPSO", "PCFPSO3", "P_CLIENT+P_ENCNUM+P_ENCLIN"}, _
                {"PCFPSO", "PCFPSO4", "P_PED_STA+P_ENCNUM+P_ENCLIN"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPSP", "PCFPSP1", "P_ENCNUM+P_ENCLIN"}, _
                {"PCFPSP", "PCFPSP2", "P_PRODUCT+P_ENCNUM+P_ENCLIN"}, _
                {"PCFPSP", "PCFPSP3", "P_CLIENT+P_ENCNUM+P_ENCLIN"}, _
                {"PCFPSP", "PCFPSP4", "P_PED_STA+P_ENCNUM+P_ENCLIN"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFPVI", "PCFPVI1", "V_BANK+DTOS(V_ENTRY_DT)"}, _
                {"PCFPVI", "PCFPVI2", "V_ACCOUNT+V_TYPE+V_DOCUM"}, _
                {"PCFPVI", "PCFPVI3", "V_ACCOUNT+DTOS(V_ENTRY_DT)+STR(V_SEQ,4,0)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFRBA", "PCFRBA1", "R_BANK+R_EXTRATO"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFREC", "PCFREC1", "R_CLIENT+DTOS(R_VENC_DT)"}, _
                {"PCFREC", "PCFREC2", "R_DOCUM+R_CLIENT+R_TYPE"}, _
                {"PCFREC", "PCFREC3", "DTOS(R_VENC_DT)+R_CLIENT"}, _
                {"PCFREC", "PCFREC4", "R_RECNUM"}, _
                {"PCFREC", "PCFREC5", "DTOS(R_ENTRY_DT)+R_CLIENT"}, _
                {"PCFREC", "PCFREC6", "R_TYPE+R_CLIENT+DTOS(R_ENTRY_DT)"}, _
                {"PCFREC", "PCFREC7", "R_CLIENT+DTOS(R_ENTRY_DT)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFREG", "PCFREG1", "R_CODE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFREN", "PCFREN1", "R_NUMBER+DTOS(R_DATE)"}, _
                {"PCFREN", "PCFREN2", "R_PRODUCT+DTOS(R_DATE)"}, _
                {"PCFREN", "PCFREN3", "DTOS(R_DATE)+R_PRODUCT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFRES", "PCFRES1", "R_BOBINE"}, _
                {"PCFRES", "PCFRES2", "R_CLIENT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFRFA", "PCFRFA1", "C_REF+C_EMBALA"}, _
                {"PCFRFA", "PCFRFA2", "C_PRODUCT+C_EMBALA"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFRPG", "PCFRPG1", "R_RECNUM+R_DOCUM"}, _
                {"PCFRPG", "PCFRPG2", "R_CLIENT+R_RECNUM"}, _
                {"PCFRPG", "PCFRPG3", "DTOS(R_DATE)+R_RECNUM"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFSER", "PCFSER1", "S_ITEM"}, _
                {"PCFSER", "PCFSER2", "S_PRODUCT+DTOS(S_DATE)+S_TYPE"}, _
                {"PCFSER", "PCFSER3", "S_PRODUCT+S_SERIAL+S_TYPE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFSFA", "PCFSFA1", "S_PRODUCT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFSUB", "PCFSUB1", "F_CLASS+F_CODE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFTAB", "PCFTAB1", "T_TABELA+T_CODE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFTAL", "PCFTAL1", "T_DEPO_NUM"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFTCA", "PCFTCA1", "T_DESCR"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFTPO", "PCFTPO1", "T_CODE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFTRA", "PCFTRA1", "T_NUMBER"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFTRF", "PCFTRF1", "A_PRODUCT+DTOS(A_DATE)"}, _
                {"PCFTRF", "PCFTRF2", "A_NUMBER+A_PRODUCT"}, _
                {"PCFTRF", "PCFTRF3", "DTOS(A_DATE)+A_NUMBER"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFTRS", "PCFTRS1", "T_IDENT"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFVEN", "PCFVEN1", "A_CODE"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFVER", "PCFVER1", "V_TYPE+V_NUMBER+DTOS(V_DATE)+STR(V_VERSION,4,0)"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFWST", "PCFWST1", "L_LOCAL"}, _
                {"------", "-------", "--------------------------"}, _
                {"PCFXPP", "PCFXPP1", "C_GRUPO+C_CLASSE"}}

        ' Delete  obsolete components 
        System.IO.File.Delete(mPath1 + "PCFPRE.DBF")
        ' File.Delete does nothing when the file is missing, so running this more than once is
        ' harmless. It throws if the folder does not exist or the file is open elsewhere, which
        ' stops indexing before any table is rebuilt.
        System.IO.File.Delete(mPath1 + "PCFPRE.CDX")
        ' The same pattern follows for each further obsolete table: the DBF and its CDX are
        ' removed together, so no index is left behind for a table that no longer exists. None of
        ' these names appears in the index list, so the loop never tries to open them again.
        System.IO.File.Delete(mPath1 + "PCFCOS.DBF")
        System.IO.File.Delete(mPath1 + "PCFCOS.CDX")
        System.IO.File.Delete(mPath1 + "PCFBIL.DBF")
        System.IO.File.Delete(mPath1 + "PCFBIL.CDX")
        System.IO.File.Delete(mPath1 + "PCFWEK.DBF")
        System.IO.File.Delete(mPath1 + "PCFWEK.CDX")
        System.IO.File.Delete(mPath1 + "PCFPIT.DBF")
        System.IO.File.Delete(mPath1 + "PCFPIT.CDX")
        System.IO.File.Delete(mPath1 + "PCFPCM.DBF")
        System.IO.File.Delete(mPath1 + "PCFPCM.CDX")
        System.IO.File.Delete(mPath1 + "PCFDEN.DBF")
        System.IO.File.Delete(mPath1 + "PCFDEN.CDX")
        System.IO.File.Delete(mPath1 + "PCFDEX.DBF")
        System.IO.File.Delete(mPath1 + "PCFDEX.CDX")
        System.IO.File.Delete(mPath1 + "PCFCAR.DBF")
        System.IO.File.Delete(mPath1 + "PCFCAR.CDX")
        System.IO.File.Delete(mPath1 + "PCFIMO.DBF")
        System.IO.File.Delete(mPath1 + "PCFIMO.CDX")
        System.IO.File.Delete(mPath1 + "PCFERP.DBF")
        System.IO.File.Delete(mPath1 + "PCFERP.CDX")
        System.IO.File.Delete(mPath1 + "PCFESA.DBF")
        System.IO.File.Delete(mPath1 + "PCFESA.CDX")
        System.IO.File.Delete(mPath1 + "PCFTEC.DBF")
        System.IO.File.Delete(mPath1 + "PCFTEC.CDX")
        System.IO.File.Delete(mPath1 + "PCFTEL.DBF")
        ' All fourteen obsolete tables are removed before the first table is opened, so any
        ' failure here happens before an existing index has been touched.
        System.IO.File.Delete(mPath1 + "PCFTEL.CDX")


        ' The gauge works in percent, matching the values sent to Button1_KeyDown.
        GaugeBox.Maximum = 100
        ' Create new indexes
        mCurTime = Now

        ' Length counts every element of the two-dimensional array. Dividing by the three columns
        ' gives the row count, and subtracting one gives the last row index. With 4 rows, Length
        ' is 12 and xRecs is 3.
        xRecs = selectcase_allGOOD.Length / 3 - 1
        ' Row 0 is the first alias group. The cursor only moves forward, so each row is visited
        ' once.
        X1 = 0
        X = False

        a = selectcase_allGOOD(X1, 0)
        ' Each pass of the outer loop either skips one separator row or handles one complete alias
        ' group. The inner loop leaves X1 on the first row after that group.
        Do While X = False
            ' Reads the alias again at the top of each pass, because the inner loop or the
            ' separator branch has moved X1 since the last read.
            a = selectcase_allGOOD(X1, 0)
            ' Separator rows name no table, so the loop moves on to the next row.
            If a = "------" Then
                ' A separator does not end a group. A change of alias does, so NORVALIA4 followed
                ' directly by PCFCMB1 still closes NORVALIA and opens PCFCMB as a separate table.
                X1 = X1 + 1

            Else
                ' The Refresh calls force an immediate repaint, because the loop keeps the UI
                ' thread busy until indexing ends.
                Label1.Text = a
                ' Label1 names the table in progress, so a run that stops on an exception leaves
                ' the failing table on screen.
                Label1.Refresh()

                ' The table's base name is also its workarea alias, the name given to sx_Use
                ' below.
                mAliasname = a
                ' mPath1 is joined to the file name with no separator, so it must already end with
                ' a directory separator.
                mDBFPath = mPath1 & a & ".DBF"
                ' The compound index shares the table's base name, and every tag of this table is
                ' added to this one file.
                mCDXPath = mPath1 & a & ".CDX"
                ' Removing the CDX before the table is opened means the file ends up holding only
                ' the tags listed for this alias. File.Delete throws IOException if another
                ' process holds the file open. That stops the run with the earlier tables already
                ' rebuilt.
                If System.IO.File.Exists(mCDXPath) = True Then
                    ' Runs only when the file is present, so a table that has never had an index
                    ' simply gets a new CDX.
                    System.IO.File.Delete(mCDXPath)
                End If
                ' The table is opened in exclusive mode, which is why the Load text tells every
                ' operator to close the programs first. Exclusive access cannot be had while
                ' another user has the table open.
                lRetVal = sx_Use(mDBFPath, mAliasname, OPEN_EXCLUSIVE, SDEFOX)
                ' Shows the record count of the table just opened, beside the "Registos" caption.
                Label2.Text = sx_RecCount()
                ' Consecutive rows with the same alias form one table's group, and this loop
                ' builds all of them while the table is open. A row is read here only after the
                ' check below has confirmed that X1 is still inside the array.
                Do While a = selectcase_allGOOD(X1, 0)
                    z = X1
                    ' Within a group every tag name differs, because all of them go into the same
                    ' CDX. After the ninth tag the names continue with letters, so PCFMOV runs
                    ' from PCFMOV1 to PCFMOV9 and then PCFMOVA to PCFMOVI, eighteen tags in all.
                    mTagName = selectcase_allGOOD(X1, 1)
                    ' This is display only. The tag is written into mCDXPath, not into a file
                    ' named after the tag.
                    sTag.Text = mPath1 & selectcase_allGOOD(X1, 1) & ".CDX"
                    ' Repaints the tag box before the build starts, so it shows the tag being
                    ' built rather than the previous one.
                    sTag.Refresh()

                    ' The expression uses xBase syntax. Fields joined with + form one key string,
                    ' so "C_SIN+DTOS(C_DATE)" sorts by C_SIN and then by date. STR(P_SEQ,4,0) pads
                    ' a number to four characters on the left, so 7 becomes "   7" and sorts
                    ' before "  12". SUBSTR(F_NAME,1,20) keys on the first 20 characters of the
                    ' name only.
                    mIndexExpression = selectcase_allGOOD(X1, 2)

                    ' Progress from the engine arrives at Button1's window. Button1_KeyDown reads
                    ' the key data as the percentage and moves GaugeBox.
                    sx_SetGaugeHook(Button1.Handle.ToInt32)

                    tot_tag = 0
                    tag = 1

                    ' Builds one tag from this row's key expression into the shared CDX.
                    lRetVal = sx_IndexTag(mCDXPath, mTagName, mIndexExpression, 0, 0, "")

                    ' Detaches the hook so Button1 gets no progress between tags or after
                    ' indexing.
                    sx_SetGaugeHook(0)

                    ' Moves to the next row. If that row is still inside the array, the Do While
                    ' test compares its alias. For example, after PCF9992 at row 1, row 2 is a
                    ' separator, so the inner loop ends, the table closes, and the outer loop
                    ' skips row 2 and opens PCFACI at row 3.
                    X1 = X1 + 1
                    ' X1 has passed the last row, so both loops end. The flag stops the outer loop
                    ' and Exit Do leaves this one, which still lets sx_Close run for the final
                    ' table.
                    If X1 > xRecs Then
                        ' Tells the outer loop to stop once control returns to it.
                        X = True
                        ' Leaves the inner loop before its Do While test would read row X1, which
                        ' is now one past the last row.
                        Exit Do
                    End If
                Loop
                ' Closes the table so its exclusive open is released before the next table is
                ' opened.
                sx_Close()
            End If
        Loop

        ' Both times keep the full date and time. For example, a start of 10:15:00 and an end of
        ' 10:17:05 give 125 seconds, which TimeSpan.ToString prints as "00:02:05".
        Dim mEndTime = Now
        ' DateDiff with DateInterval.Second gives a count of whole seconds, so any part of a
        ' second is not shown. FromSeconds then turns the count into a TimeSpan for formatting.
        Dim diff2 As TimeSpan = TimeSpan.FromSeconds(DateDiff(DateInterval.Second, mCurTime, mEndTime))
        ' TimeSpan.ToString prints hh:mm:ss, and adds a day prefix such as "1.02:00:00" once the
        ' run passes 24 hours.
        Dim strDiff As String = diff2.ToString()
        ' Reached only when every deletion, open and tag build finished without an exception,
        ' because nothing in xIndex catches one. The box is modal and uses mSystemName as its
        ' caption.
        MsgBox("Indexação completa!" & vbCrLf & "Duração: " & strDiff & " segundos", MsgBoxStyle.Information, mSystemName)

    End Function

    ''' <summary>
    ''' Closes the form. Clicks here cannot be handled while xIndex runs, because the loop holds the
    ''' UI thread until the completion message is closed.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing a form closes its window and releases its controls, including the Button1
        ' handle that xIndex hands to the gauge hook. Every tag build clears that hook as soon as
        ' it ends.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Starts the rebuild. The form stays unresponsive to input for the whole run, and only the
    ''' explicit Refresh calls update what the operator sees.
    ''' </summary>
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click

        ' Runs the whole rebuild synchronously. The click returns only after the modal completion
        ' message is closed.
        xIndex()


    End Sub

    ''' <summary>
    ''' Receives progress from the gauge hook set in xIndex, not real key presses. The key data
    ''' carries the percentage done.
    ''' </summary>
    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
        ' Math.Abs turns the Keys value into a plain number that can be used as a percentage.
        Dim key = Math.Abs(e.KeyData)

        ' "##0" always shows at least one digit: 0 becomes "0%" and 100 becomes "100%".
        Button1.Text = Format(key, "##0") & "%"

        ' ProgressBar.Value must lie between Minimum and Maximum, 0 to 100 here, or it throws
        ' ArgumentOutOfRangeException.
        GaugeBox.Value = Math.Min(key, GaugeBox.Maximum)
        ' xIndex runs on the UI thread, so without Refresh the button text would repaint only
        ' after indexing ends.
        Button1.Refresh()

    End Sub
End Class
