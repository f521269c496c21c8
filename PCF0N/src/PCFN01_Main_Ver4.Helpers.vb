Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ' Namespace introduced for compatibility with MGA02 Module

    ' Initializa as variaveis utilizadas no ficheiro xml

    ' True when the stored country is part of the name or holds it.
    Private Function xCountryIn(ByVal mCountry As String, ByVal mName As String) As Boolean
        Return InStr(mName, mCountry) > 0 Or InStr(mCountry, mName) > 0
    End Function

    ''' <summary>
    ''' Writes AddressDetail, City, PostalCode and Country in that fixed order. Blank or
    ''' whitespace-only values become "Desconhecido", so each element is always written and never
    ''' empty. Always returns True.
    ''' </summary>
    Public Function GravaAddressDetails(ByVal xml1 As Xml.XmlTextWriter, ByVal mAddr As String, ByVal mCity As String, ByVal mPostal As String, ByVal mCountry As String)
        If Len(Trim(mAddr)) > 0 Then
            xml1.WriteStartElement("AddressDetail")
            ' Trims first, then keeps at most 60 characters. A 75-character address keeps its
            ' first 60 characters.
            xml1.WriteString(Mid$(Trim(mAddr), 1, 60))
            xml1.WriteEndElement()
        Else
            ' 20070823 Em caso de Moradas desconhecidas como COMPLEMENTO do N.I.F.
            xml1.WriteStartElement("AddressDetail")
            xml1.WriteString("Desconhecido")
            xml1.WriteEndElement()
        End If
        If Len(Trim(mCity)) > 0 Then
            xml1.WriteStartElement("City")
            ' Trimmed and cut to 50 characters.
            xml1.WriteString(Mid$(Trim(mCity), 1, 50))
            xml1.WriteEndElement()
        Else
            ' 20070823 Em caso de Moradas desconhecidas como COMPLEMENTO do N.I.F.
            xml1.WriteStartElement("City")
            xml1.WriteString("Desconhecido")
            xml1.WriteEndElement()
        End If
        If Len(Trim(mPostal)) > 0 Then
            xml1.WriteStartElement("PostalCode")
            ' Trimmed and cut to 20 characters.
            xml1.WriteString(Mid$(Trim(mPostal), 1, 20))
            xml1.WriteEndElement()
        Else
            ' 20070823 Em caso de Moradas desconhecidas como COMPLEMENTO do N.I.F.
            xml1.WriteStartElement("PostalCode")
            xml1.WriteString("Desconhecido")
            xml1.WriteEndElement()
        End If
        xml1.WriteStartElement("Country")
        If Len(Trim(mCountry)) > 0 Then
            ' The stored value, trimmed and upper-cased, matches a name when it is part of it (a
            ' field cut to 3 or 8 characters, e.g. "ESP" or "UNITED K") or holds it (e.g.
            ' "GERMANY"). The first matching test wins, so the order of the checks decides the
            ' code. A value that matches none of them is written as "PT".
            mCountry = UCase(Trim(mCountry))
            xml1.WriteString(If(xCountryIn(mCountry, "PORTUGAL"), "PT", _
                            If(xCountryIn(mCountry, "ESPANHA") Or xCountryIn(mCountry, "ESPANÃ"), "ES", _
                            If(xCountryIn(mCountry, "FRANÇA") Or xCountryIn(mCountry, "FRANCE"), "FR", _
                            If(xCountryIn(mCountry, "UK") Or xCountryIn(mCountry, "U.K.") Or xCountryIn(mCountry, "UNITED KINGDOM") Or xCountryIn(mCountry, "REINO UNIDO"), "GB", _
                            If(xCountryIn(mCountry, "USA") Or xCountryIn(mCountry, "U.S.A.") Or xCountryIn(mCountry, "ESTADOS UNIDOS") Or xCountryIn(mCountry, "UNITED STATES"), "US", _
                            If(xCountryIn(mCountry, "ANGOLA"), "AO", _
                            If(xCountryIn(mCountry, "MOÇAMBIQUE") Or xCountryIn(mCountry, "MOCAMBIQUE"), "MZ", _
                            If(xCountryIn(mCountry, "ITALIA") Or xCountryIn(mCountry, "ITALY"), "IT", _
                            If(xCountryIn(mCountry, "SUECIA") Or xCountryIn(mCountry, "SUÉCIA") Or xCountryIn(mCountry, "SWEDEN"), "SE", _
                            If(xCountryIn(mCountry, "GERMAN") Or xCountryIn(mCountry, "ALEMANHA"), "DE", _
                            "PT")))))))))))
        Else
            ' A blank country is written as "PT", the same as an unmatched one.
            xml1.WriteString("PT")
        End If
        xml1.WriteEndElement()
        Return True
    End Function

    ''' <summary>
    ''' Writes one complete Line element with zero amounts for a cancelled document. Every
    ''' WriteStartElement has a matching WriteEndElement, so the writer is back at the caller's
    ''' depth afterwards.
    ''' </summary>
    Public Function xDocumentoNulo(ByVal xml1 As Xml.XmlTextWriter)
        ' ============================================
        ' Gerar xml de item inhalido "DOCUMENTO NULO"
        ' ============================================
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
        ' Closes OrderReferences and returns to the Line level.
        xml1.WriteEndElement()
        xml1.WriteStartElement("ProductCode")
        xml1.WriteString("ITEM_ANULADO")
        xml1.WriteEndElement()
        xml1.WriteStartElement("ProductDescription")
        xml1.WriteString("Documento anulado")
        xml1.WriteEndElement()
        xml1.WriteStartElement("Quantity")
        xml1.WriteString(0.0)
        xml1.WriteEndElement()
        xml1.WriteStartElement("UnitOfMeasure")
        xml1.WriteString("UN")
        xml1.WriteEndElement()
        xml1.WriteStartElement("UnitPrice")
        xml1.WriteString(0.0)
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
        ' Closes CreditNote. The next WriteEndElement closes References.
        xml1.WriteEndElement()
        xml1.WriteEndElement()
        xml1.WriteStartElement("Description")
        xml1.WriteString(Space(60))
        xml1.WriteEndElement()
        Dim mCreditDebit
        If mCreditDebit = "C" Then
            xml1.WriteStartElement("CreditAmount")
            xml1.WriteString(0.0)
            xml1.WriteEndElement()
        Else
            xml1.WriteStartElement("DebitAmount")
            xml1.WriteString(0.0)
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
        xml1.WriteString(0.0)
        xml1.WriteEndElement()
        ' Closes the Line opened at the start of this method.
        xml1.WriteEndElement()
    End Function


    Private Sub xWriterBox(ByVal Texto As String)
        ' Ends each entry with CR+LF so every message sits on its own line.
        sLog.AppendText(Texto & Chr(13) & Chr(10))
        sLog.ScrollToCaret()
    End Sub

    Public Function xTotais()
        ' Brings the summary panel to the front so other controls do not cover it.
        NicePanel2.Visible = True
        NicePanel2.BringToFront()
        If mDecSym = "." Then
        Else
        End If

        sNumDoc_Inv.Text = mNumberOfEntriesPCFFCT
        ' The "c" format uses the current culture's currency symbol and separators.
        sTotDebit_Inv.Text = Format(mTotalDebit, "c")
        sTotCredit_Inv.Text = Format(mTotalCredit, "c")
        ' ==========================================================================
        ' Quando a empresa tem produtos com taxas de iva diferenciadas no xml
        ' o analista deve gerar duas linhas de detalhe (dois itens);
        ' Os valores do xml podem ser inferiores, do valor da fatura, por causa dos descontos financeiros;
        ' Neste caso gera-se um produto "fictício" para acertar os totais;
        ' Este "bug" surgiu pela nova versão 1.0.0.42c6 que foi codificado para tratar Organizações
        ' contabilisticas com mais de uma empresa.
        ' Na nova versão 1.0.0.42c6 certifiquei-me que nunca ocorre o mesmo problema,
        ' Neste "Release" verifiquei e alterei esta parte do programa para ter comportamento identico.
        Dim mdiff, a1
        ' Adds the global discount back to the net difference. With mTotalLiquido 1000, mTotLiq
        ' 990 and mTotDesctGlob 5, mdiff is 15 and a1 is 10.
        mdiff = mTotalLiquido - mTotLiq + mTotDesctGlob
        a1 = mTotalLiquido - mTotLiq
        ' Both values are rounded to 2 decimals before the check below, so the threshold applies
        ' to the rounded amounts.
        mdiff = Math.Round(mdiff, 2)
        a1 = Math.Round(a1, 2)
        ' The discount-adjusted difference is shown only when it is below 100; otherwise the plain
        ' difference a1 is shown. Any negative difference passes this test.
        If mdiff < 100 Then
            sDiff.Text = Format(mdiff, "c")
        Else
            sDiff.Text = Format(a1, "c")
        End If

        sNumDoc_Conf.Text = mNumberOfEntriesPCFORC
        sTotCredit_Conf.Text = mTotalCreditPCFORC
        sTotDebit_Conf.Text = mTotalDebitPCFORC
        sNumDoc_Rec.Text = mNumberOfEntriesPCFREC
        sTotDebit_Rec.Text = Format(mTotDebitPCFREC, "c")
        sTotCredit_Rec.Text = Format(mTotCreditPCFREC, "c")
        ' OK is enabled only after all the totals have been filled in.
        btnOK.Enabled = True
    End Function

    Public Function xLabel(ByVal Texto)
        Label22.Text = Texto
        ' Refresh repaints the label at once, so the text changes while the thread is still busy.
        Label22.Refresh()
    End Function


End Class
