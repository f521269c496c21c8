' Part of a Windows Forms form that writes XML fragments into a caller's XmlTextWriter and shows
' run results on screen. GravaAddressDetails writes four elements in a fixed order (AddressDetail,
' City, PostalCode, Country) and turns free-text country names into two-letter codes.
' xDocumentoNulo writes one zero-valued Line element. Both need the caller to have the writer open
' inside the right parent element, and each closes every element it opens, so the nesting depth is
' the same afterwards. xTotais reads totals kept in form fields and in Lasernet1, and xWriterBox
' and xLabel report progress.
Imports System.Xml
Imports Interop
Imports ClassLasernet
Imports WELNORIA.Lasernet1
Imports Microsoft.Office.Interop.Outlook


Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

#Region "Detailer"

    ' True when the stored country is part of the name or holds it.
    Private Function xCountryIn(ByVal mCountry As String, ByVal mName As String) As Boolean
        ' Or is not short-circuiting, so both InStr calls always run; mCountry is never empty here
        ' because the caller checks its length first.
        Return InStr(mName, mCountry) > 0 Or InStr(mCountry, mName) > 0
    End Function

    Public Function GravaAddressDetails(ByVal xml1 As XmlTextWriter, ByVal mAddr As String, ByVal mCity As String, ByVal mPostal As String, ByVal mCountry As String)
        ' A blank or whitespace-only value gets the fixed placeholder text, so the element is
        ' never empty; Mid keeps at most the first 60 characters.
        If Len(Trim(mAddr)) > 0 Then
            xml1.WriteStartElement("AddressDetail")
            xml1.WriteString(Mid(Trim(mAddr), 1, 60))
            xml1.WriteEndElement()
        Else
            xml1.WriteStartElement("AddressDetail")
            xml1.WriteString("Desconhecido")
            xml1.WriteEndElement()

        End If
        If Len(Trim(mCity)) > 0 Then
            xml1.WriteStartElement("City")
            xml1.WriteString(Mid(Trim(mCity), 1, 50))
            xml1.WriteEndElement()
        Else
            xml1.WriteStartElement("City")
            xml1.WriteString("Desconhecido")
            xml1.WriteEndElement()
        End If
        If Len(Trim(mPostal)) > 0 Then
            xml1.WriteStartElement("PostalCode")
            xml1.WriteString(Mid(Trim(mPostal), 1, 20))
            xml1.WriteEndElement()
        Else
            xml1.WriteStartElement("PostalCode")
            xml1.WriteString("Desconhecido")
            xml1.WriteEndElement()
        End If

        xml1.WriteStartElement("Country")
        If Len(Trim(mCountry)) > 0 Then
            ' The stored value, trimmed and upper-cased, matches a name when it is part of it (a
            ' field cut to 3 or 8 characters, e.g. "ESP" or "UNITED K") or holds it (e.g.
            ' "GERMANY"), and the first matching branch wins.
            mCountry = UCase(Trim(mCountry))
            ' Example: a stored "US" matches none of the earlier names, then is part of "USA", so
            ' "US" is written; "ANGOLA" holds "ANGOLA" and gives "AO".
            If xCountryIn(mCountry, "PORTUGAL") Then
                xml1.WriteString("PT")
            ElseIf xCountryIn(mCountry, "ESPANHA") Or xCountryIn(mCountry, "ESPANÃ") Then
                xml1.WriteString("ES")
            ElseIf xCountryIn(mCountry, "FRANÇA") Or xCountryIn(mCountry, "FRANCE") Then
                xml1.WriteString("FR")
            ElseIf xCountryIn(mCountry, "UK") Or xCountryIn(mCountry, "U.K.") Or xCountryIn(mCountry, "UNITED KINGDOM") Or xCountryIn(mCountry, "REINO UNIDO") Then
                xml1.WriteString("GB")
            ElseIf xCountryIn(mCountry, "USA") Or xCountryIn(mCountry, "U.S.A.") Or xCountryIn(mCountry, "ESTADOS UNIDOS") Or xCountryIn(mCountry, "UNITED STATES") Then
                xml1.WriteString("US")
            ElseIf xCountryIn(mCountry, "ANGOLA") Then
                xml1.WriteString("AO")
            ElseIf xCountryIn(mCountry, "MOÇAMBIQUE") Or xCountryIn(mCountry, "MOCAMBIQUE") Then
                xml1.WriteString("MZ")
            ElseIf xCountryIn(mCountry, "ITALIA") Or xCountryIn(mCountry, "ITALY") Then
                xml1.WriteString("IT")
            ElseIf xCountryIn(mCountry, "SUECIA") Or xCountryIn(mCountry, "SUÉCIA") Or xCountryIn(mCountry, "SWEDEN") Then
                xml1.WriteString("SE")
            ElseIf xCountryIn(mCountry, "GERMAN") Or xCountryIn(mCountry, "ALEMANHA") Then
                xml1.WriteString("DE")
            Else
                ' Any unrecognised name, like an empty one below, falls back to "PT".
                xml1.WriteString("PT")
            End If
        Else
            xml1.WriteString("PT")
        End If
        xml1.WriteEndElement()

        ' The function has no declared type, so this True comes back as an Object.
        Return True
    End Function

    ''' <summary>
    ''' Writes one complete Line whose quantity, price, amounts and tax percentage are all zero,
    ''' with fixed product and reference values; only TaxPointDate (from mDate) and the amount
    ''' element change between calls.
    ''' </summary>
    Public Function xDocumentoNulo(xml1 As XmlTextWriter)
        xml1.WriteStartElement("Line")
        xml1.WriteStartElement("LineNumber")
        xml1.WriteString("001")
        xml1.WriteEndElement()
        xml1.WriteStartElement("OrderReferences")
        xml1.WriteStartElement("OriginatingON")
        xml1.WriteString("0")
        xml1.WriteEndElement()

        xml1.WriteStartElement("OrderDate")
        xml1.WriteString("2000-01-01")
        xml1.WriteEndElement()

        xml1.WriteEndElement()

        xml1.WriteStartElement("ProductCode")
        xml1.WriteString("ITEM_ANULADO")
        xml1.WriteEndElement()

        xml1.WriteStartElement("ProductDescription")
        xml1.WriteString("Documento anulado")
        xml1.WriteEndElement()

        xml1.WriteStartElement("Quantity")
        ' The Double is converted to the string "0" because WriteString takes a String.
        xml1.WriteString(0.0#)
        xml1.WriteEndElement()

        xml1.WriteStartElement("UnitOfMeasure")
        xml1.WriteString("UN")
        xml1.WriteEndElement()

        xml1.WriteStartElement("UnitPrice")
        xml1.WriteString(0.0#)
        xml1.WriteEndElement()

        xml1.WriteStartElement("TaxPointDate")
        xml1.WriteString(mDate)
        xml1.WriteEndElement()

        xml1.WriteStartElement("References")
        xml1.WriteStartElement("CreditNote")
        xml1.WriteStartElement("Reference")
        xml1.WriteString("")
        xml1.WriteEndElement()
        xml1.WriteStartElement("Reason")
        xml1.WriteString(" ")
        xml1.WriteEndElement()
        xml1.WriteEndElement()
        xml1.WriteEndElement()

        xml1.WriteStartElement("Description")
        xml1.WriteString(Space(60))
        xml1.WriteEndElement()

        ' A type of "C" puts the zero in CreditAmount; any other type uses DebitAmount.
        If Lasernet1.mType = "C" Then
            xml1.WriteStartElement("CreditAmount")
            xml1.WriteString(0.0#)
            xml1.WriteEndElement()
        Else
            xml1.WriteStartElement("DebitAmount")
            xml1.WriteString(0.0#)
            xml1.WriteEndElement()
        End If

        xml1.WriteStartElement("Tax")
        xml1.WriteStartElement("TaxType")
        xml1.WriteString("IVA")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCountryRegion")
        xml1.WriteString("PT")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCode")
        xml1.WriteString("ISE")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxPercentage")
        xml1.WriteString("0")
        xml1.WriteEndElement()
        xml1.WriteEndElement()

        xml1.WriteStartElement("SettlementAmount")
        xml1.WriteString(0.0#)
        xml1.WriteEndElement()

        ' Closes Line; every earlier start has a matching end, so the writer is back at the
        ' caller's level.
        xml1.WriteEndElement()
    End Function

#End Region
#Region "Screen Form"
    Private Sub xWriterBox(ByVal Texto As String)
        ' CR+LF ends each entry, and ScrollToCaret keeps the newest entry visible.
        sLog.AppendText(Texto + Chr(13) & Chr(10))
        sLog.ScrollToCaret()
    End Sub

    Public Function xTotais()

        NicePanel2.Visible = True
        NicePanel2.BringToFront()
        If Lasernet1.mDecSym = "." Then
        Else
        End If

        sNumDoc_Inv.Text = mNumberOfEntriesPCFFCT
        sTotDebit_Inv.Text = Format(mTotalDebit, "c")
        sTotCredit_Inv.Text = Format(mTotalCredit, "c")

        Dim NovoTotalLiquido
        Dim NovoTotalLiquido1
        ' Both differences are rounded to 2 decimals before the test. Example: mTotalLiquido 1000,
        ' mTotLiq 990 and mTotDesctGlob 5 give 15, which is under 100, so 15 is shown. If
        ' mTotDesctGlob were 200, the result would be 210, so the plain difference of 10 is shown
        ' instead.
        NovoTotalLiquido = mTotalLiquido - Lasernet1.mTotLiq + mTotDesctGlob
        NovoTotalLiquido1 = mTotalLiquido - Lasernet1.mTotLiq
        NovoTotalLiquido = Math.Round(NovoTotalLiquido, 2)
        NovoTotalLiquido1 = Math.Round(NovoTotalLiquido1, 2)

        If NovoTotalLiquido < 100 Then
            ' The "c" format uses the current culture's currency symbol and decimals.
            sDiff.Text = Format(NovoTotalLiquido, "c")
        Else
            sDiff.Text = Format(NovoTotalLiquido1, "c")
        End If

        sNumDoc_Conf.Text = mNumberOfEntriesPCFORC
        ' These two totals are shown as stored, without currency formatting.
        sTotCredit_Conf.Text = mTotalCreditPCFORC
        sTotDebit_Conf.Text = mTotalDebitPCFORC

        sNumDoc_Rec.Text = mNumberOfEntriesPCFREC
        sTotDebit_Rec.Text = Format(mTotDebitPCFREC, "c")
        sTotCredit_Rec.Text = Format(mTotCreditPCFREC, "c")

        ' OK becomes available only once the totals panel has been filled.
        btnOK.Enabled = True

    End Function

    Public Function xLabel(ByVal Texto)

        Label22.Text = Texto
        ' Refresh repaints the label at once instead of waiting for the message loop.
        Label22.Refresh()

    End Function

#End Region

End Class
