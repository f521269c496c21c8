' PCF0J's jobs on one guide, in the session its start sets up: PCFJ10 saves the guide's postal codes and plate,
' PCFJ20 refuses a bad AT code and stores a good one; each checks PCFFCT and the PCFLOG line after.
Imports Apollo.ApolloAPI
Imports PCF0J
Imports PCF0N

''' <summary>
''' Each test gets a fresh root, a started PCF0J session and one guide in PCFFCT, so no test sees
''' another's saves.
''' </summary>
Public Class GuiaTests
    Public Sub New()
        ' The culture is set first, so anything the forms format or parse in this test follows
        ' Portuguese conventions.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        TestEnv.NewWinRoot()
        ' The start sets up the session before PCFFCT is opened through fPCFFCT.
        PCF0J_Start.xInicializa()
        sx_Use(fPCFFCT, "PCFFCT", OPEN_READWRITE, SDEFOX)
        sx_AppendBlank()
        ' Guide GR000123 of customer C0001 with postal code 1000-001, the value J10 first expects
        ' to see shown.
        sx_PutString("F_NUMBER", "GR000123") : sx_PutString("F_CLIENT", "C0001") : sx_PutString("F_POSTAL", "1000-001")
        sx_Commit() : sx_Close()
        ' Guia seeks the guide by mGuiaNum, so it must match the F_NUMBER just written.
        mGuiaNum = "GR000123"
    End Sub

    Private Shared Function Guia(ParamArray fields() As String) As String
        sx_Use(fPCFFCT, "PCFFCT", OPEN_READONLY, SDEFOX)
        sx_SetOrder(sx_TagArea("PCFFCT1")) : sx_Seek(mGuiaNum)
        ' Fields are trimmed and joined with "|"; for example, F_POSTAL, F_LPOSTAL and F_TRANSP
        ' give "2000-123|4000-002|ZZ-99-XX" after J10's save.
        Guia = String.Join("|", fields.Select(Function(f) Trim(sx_GetString(f)))) : sx_Close()
    End Function

    ' The log's lines: action, document, customer, product.
    Private Shared Function Log() As String
        sx_Use(fPCFLOG, "PCFLOG", OPEN_READONLY, SDEFOX)
        sx_GoTop() : Log = ""
        Do While sx_Eof() = 0
            ' Each record gives its four trimmed fields joined by "|" and closed by ";", so an
            ' empty log gives "".
            Log &= String.Join("|", {"H_ACTION", "H_DOCUM", "H_CLIFOR", "H_PRODUCT"}.Select(Function(f) Trim(sx_GetString(f)))) & ";"
            sx_Skip(1)
        Loop
        sx_Close()
    End Function

    <Fact>
    Public Sub J10_shows_the_guide_and_saves_postal_codes_and_plate()
        Dim f As New PCFJ10_Dados_da_Guia
        f.Show()
        Assert.Equal("1000-001", Trim(f.sPostal1.Text))
        f.sPostal1.Text = "2000-123" : f.sPostal2.Text = "4000-002" : f.sTransp.Text = "ZZ-99-XX"
        ' The OK answer is given before the save, whose handler shows the message checked at the
        ' end.
        Dialogs.Press("OK")
        f.btnSave.PerformClick()
        Assert.Equal("2000-123|4000-002|ZZ-99-XX", Guia("F_POSTAL", "F_LPOSTAL", "F_TRANSP"))
        Assert.Equal("ACT DADOS|GR000123|C0001|2000-123;", Log())
        Assert.Contains("Dados Actualizados", String.Join(";", Dialogs.Seen))
    End Sub

    <Fact>
    Public Sub J20_refuses_a_bad_code_and_stores_a_good_one()
        Dim f As New PCFJ20_Inset_Code
        f.Show()
        ' A nine-digit code and one with letters: each refusal shows one dialog, so two in all.
        For Each bad In {"123456789", "12345ABCDE"}
            f.sCodeAT.Text = bad : f.btnSave.PerformClick()
        Next
        Assert.Equal(2, Dialogs.Seen.Count)
        ' Both halves must be empty: no code is stored and no log line is written.
        Assert.Equal("", Guia("F_AT_CODE") & Log())
        f.sCodeAT.Text = "1234567890" : f.btnSave.PerformClick()
        ' A good code is stored with type M, status 0 and today's date as yyyyMMdd.
        Assert.Equal("1234567890|M|0|" & Today.ToString("yyyyMMdd"), Guia("F_AT_CODE", "F_AT_TYPE", "F_AT_STAT", "F_AT_DATE"))
        Assert.Matches("^\d\d:\d\d$", Guia("F_AT_TIME"))
        Assert.Equal("INTRODUZIO|GR000123|C0001|1234567890;", Log())
    End Sub

    <Fact>
    Public Sub Start_without_a_guide_says_so()
        PCF0J_Start.Main({})
        Assert.Contains("Falta o número da guia", String.Join(";", Dialogs.Seen))
    End Sub
End Class
