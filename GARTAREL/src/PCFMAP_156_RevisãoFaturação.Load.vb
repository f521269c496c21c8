' Fills the family combo, sets default filters and grid headers when the form loads, and runs
' extraction on demand through a rebuilt temporary table. The Extract click builds the temp file
' path, recreates that table through xCriaTempFile, then hands off to xExtraiDados and
' xLoadFlexGrid. The table is created, closed, reopened exclusively to build its index, and closed
' again before extraction begins.
Imports Apollo.ApolloAPI
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports System.IO
Imports System.Math

Partial Public Class PCFMAP_156_RevisãoFaturação
  Inherits System.Windows.Forms.Form

  Friend WithEvents sFam As AxPOWERCOMBOLib.AxPowerCombo


  Private Sub PCFMAP_156_RevisãoFaturação_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    ' Opens the family table in shared mode and orders it by the PCFFAM1 tag, so the combo lists
    ' families in that index order.
    DranovikX.XUSE(Dranovik1.fPCFFAM, "SHARE")

    sx_SetOrder(sx_TagArea("PCFFAM1"))
    sFam.MaxVisible = 8
    sx_GoTop()
    Dim vI = 0
    ' vI matches the row just added by AddRow, so each code and name pair fills its own combo row.
    Do While sx_Eof = 0
      sFam.AddRow()
      sFam.itemtext(vI, 0) = sx_GetString("F_CODE")
      sFam.itemtext(vI, 1) = sx_GetString("F_NAME")
      vI = vI + 1
      sx_Skip(1)
    Loop
    sx_Close()

    ' In January, Month - 1 is 0, which DateSerial rolls back to December 1 of the previous year.
    sDateFrom.value = DateSerial(Today.Year, Today.Month - 1, 1)
    sDateTo.Value = Today

    ' One specific contributor value gets extra exclusion codes appended to its own ID.
    If Trim(Dranovik1.mContrib) = "502884347" Then
      sExclude.Text = (Trim(Dranovik1.mBobId) + ",00,AA,BB,CC,RR") + Space(20)
    Else
      sExclude.Text = (Trim(Dranovik1.mBobId)) + Space(20)
    End If

    sP4.Checked = True

    btnExport.Enabled = False

    sTipoMapa.CheckedIndex = 1
    xGridHeaders()


  End Sub


  Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

    Me.Dispose()

  End Sub

  Private Sub btnExtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtract.Click


    btnExtract.Enabled = False

    lCancel = False

    ' The order matters: the temp table must exist before xExtraiDados fills it and xLoadFlexGrid
    ' reads it.
    w_file = Dranovik1.mTempFolder + "T0000156"
    xCriaTempFile(w_file)
    xExtraiDados()
    xLoadFlexGrid()

    btnExtract.Enabled = True

    If Grid1.Rows.Count > 1 Then
      btnExport.Enabled = True
    End If

  End Sub

  Function xCriaTempFile(ByRef w_file As String)
    ' File.Delete does not raise an error when the file is absent, so a first run succeeds.
    File.Delete(w_file + ".DBF")
    Dim w_cdx = w_file + ".CDX"
    File.Delete(w_cdx)
    Dim w_ret

    Dim nLen As Integer = 30

    w_ret = sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, nLen)

    sx_CreateField("GRUPO", "C", 2, 0)
    sx_CreateField("PRODUTO", "C", 12, 0)
    sx_CreateField("NOME", "C", 35, 0)
    sx_CreateField("PROD_ESP", "C", 12, 0)
    sx_CreateField("NOME_ESP", "C", 35, 0)
    sx_CreateField("DOC", "C", 1, 0)
    sx_CreateField("CLIENTE", "C", 8, 0)
    sx_CreateField("NOMBRE_CLI", "C", 40, 0)
    sx_CreateField("RAPPEL", "N", 5, 2)
    sx_CreateField("NUM_DOC", "C", 8, 0)
    sx_CreateField("DATA", "D", 8, 0)
    sx_CreateField("REGIAO", "C", 4, 0)
    sx_CreateField("QUANT", "N", 12, 0)
    sx_CreateField("PESO", "N", 12, 5)
    sx_CreateField("PRCX", "N", 12, 5)
    sx_CreateField("PRCY", "N", 12, 5)
    sx_CreateField("PRCZ", "N", 12, 5)
    sx_CreateField("LIQUIDO", "N", 12, 2)
    sx_CreateField("EUR_POR_KG", "N", 12, 2)
    sx_CreateField("PRC_EUR_KM", "N", 12, 2)
    sx_CreateField("PRC_NRP", "N", 12, 2)
    sx_CreateField("MIN_GRA_DST", "N", 12, 2)
    sx_CreateField("NRP_VS_GDIT", "N", 10, 5)
    sx_CreateField("PERCENT2", "N", 10, 5)
    sx_CreateField("PERCENT3", "N", 10, 5)
    sx_CreateField("TOT_FACT", "N", 12, 2)
    sx_CreateField("TOT_NRP", "N", 12, 2)
    sx_CreateField("KG_CU_KM", "N", 12, 2)
    sx_CreateField("KG_CU", "N", 12, 2)
    sx_CreateField("PRC_EUR_KG", "N", 12, 2)
    sx_CreateExec()
    sx_Close()

    ' The table is reopened exclusively so the compound index on GRUPO plus PROD_ESP can be built
    ' on it.
    w_ret = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
    w_ret = sx_IndexTag(w_cdx, "TmpCdx", "GRUPO+PROD_ESP", 0, 0, "")

    sx_Close()

  End Function


End Class
