''' <summary>
''' Builds UBL-TR 1.2 invoice documents as XML text by string concatenation, from ADO.NET DataRows
''' and DataTables plus text read from controls on mainform. CreateXml_P and CreateXml_S each
''' assemble a whole Invoice in the same element order: header, signature, supplier party, customer
''' party, the tax total from TaxTotalCreateXml, monetary totals, and finally the invoice lines from
''' LinesCreateXml. CreateXml_P also emits extra Note elements when fb's sMagaza is "3", and it
''' takes its payable amount from a payment table. Both builders trim and default fields of the
''' passed fb row in place before reading them, so the caller's row is changed. Free-text customer
''' and item values go through XmlText, while amounts are written through VB's number-to-text
''' conversion.
''' </summary>
Module CreateXML
    ''' <summary>
    ''' Turns a column value into element text. Nothing and DBNull become an empty string. Anything
    ''' else is converted with CStr, and its &amp;, &lt;, &gt;, double-quote and apostrophe
    ''' characters are replaced by XML entities, so "A&amp;B" becomes "A&amp;amp;B".
    ''' </summary>
    Private Function XmlText(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return System.Security.SecurityElement.Escape(CStr(value))
    End Function
    ''' <summary>
    ''' Builds the document-level cac:TaxTotal from five numbered VAT slots in fb (lKdvMatrahi1..5,
    ''' lKdv1..5, nKdvOrani1..5), so all fifteen columns must exist. The overall TaxAmount element
    ''' has to come before the subtotals, which is why the subtotals are first collected in vergi
    ''' and appended after the total is known.
    ''' </summary>
    Public Function TaxTotalCreateXml(fb As DataRow) As String
        Dim xml As String = "" : Dim lTotalKdv As Decimal = 0
        xml += " <cac:TaxTotal>"
        Dim vergi As String = ""
        For i As Integer = 1 To 5
            ' Every slot's tax is added to the total, including slots skipped below because their
            ' base is zero.
            lTotalKdv += fb("lKdv" & i)
            ' Slots with a zero base produce no TaxSubtotal. For example, when only slot 1 has a
            ' base, exactly one subtotal is written.
            If fb("lKdvMatrahi" & i) <> 0 Then
                vergi += "    <cac:TaxSubtotal>"
                ' A negative base is written as a positive amount: a base of -100 is multiplied by
                ' -1 and becomes TaxableAmount 100.
                vergi += ("		<cbc:TaxableAmount currencyID=""TRY"">" & fb("lKdvMatrahi" & i) * IIf(fb("lKdvMatrahi" & i) < 0, -1, 1) & "</cbc:TaxableAmount>")
                ' The tax is flipped by the sign of the base, not by its own sign. A slot with
                ' base -100, tax -18 and rate 18 therefore yields TaxAmount 18 and Percent 18.
                vergi += ("		<cbc:TaxAmount currencyID=""TRY"">" & fb("lKdv" & i) * IIf(fb("lKdvMatrahi" & i) < 0, -1, 1) & "</cbc:TaxAmount>")
                vergi += "		<cbc:CalculationSequenceNumeric>1.0</cbc:CalculationSequenceNumeric>"
                vergi += ("		<cbc:Percent>" & fb("nKdvOrani" & i) & "</cbc:Percent>")
                vergi += "		<cac:TaxCategory>"
                vergi += "			<cac:TaxScheme>"
                vergi += "				<cbc:Name>Katma Değer Vergisi</cbc:Name>"
                vergi += "				<cbc:TaxTypeCode>0015</cbc:TaxTypeCode>"
                vergi += "			</cac:TaxScheme>"
                vergi += "		</cac:TaxCategory>"
                vergi += "	</cac:TaxSubtotal>"
            End If
        Next
        ' The total is the absolute value of the summed tax, so slot taxes of -18 and -8 give 26.
        ' Numbers are turned into text by VB's conversion, which follows the current culture's
        ' decimal separator.
        xml += "    <cbc:TaxAmount currencyID=""TRY"">" & lTotalKdv * IIf(lTotalKdv < 0, -1, 1) & "</cbc:TaxAmount>"
        xml += vergi
        xml += " </cac:TaxTotal>"

        Return xml
    End Function
    ''' <summary>
    ''' Emits one cac:InvoiceLine per row of klm, numbered 1, 2, 3 and so on in row order, matching
    ''' the LineCountNumeric the builders write from klm.Rows.Count. A row counts as the
    ''' negative-inflow case when lGirisMiktar1 is below zero: quantity, taxable base and tax then
    ''' come from the lGiris columns negated. Otherwise the lCikis columns are used as they are.
    ''' </summary>
    Public Function LinesCreateXml(klm As DataTable) As String
        Dim xml As String = "" : Dim sira As Integer = 0
        ' An empty klm returns an empty string, so the invoice then has no InvoiceLine and a
        ' LineCountNumeric of 0.
        For Each satir As DataRow In klm.Rows
            sira += 1
            xml += "    <cac:InvoiceLine>"
            xml += "		<cbc:ID>" & sira & "</cbc:ID>"
            ' With lGirisMiktar1 = -2 the quantity written is 2. With lGirisMiktar1 = 0 and
            ' lCikisMiktar1 = 3 it is 3. The unitCode is always NIU.
            xml += ("        <cbc:InvoicedQuantity unitCode=""NIU"">" & IIf(satir("lGirisMiktar1") < 0, satir("lGirisMiktar1") * -1, satir("lCikisMiktar1")) & "</cbc:InvoicedQuantity>")
            ' The sign of the gross amount follows lGirisMiktar1, not lBrutTutar itself.
            xml += ("		<cbc:LineExtensionAmount currencyID = ""TRY"" >" & satir("lBrutTutar") * IIf(satir("lGirisMiktar1") < 0, -1, 1) & "</cbc:LineExtensionAmount>")
            xml += "        <cac:AllowanceCharge>"
            xml += "            <cbc:ChargeIndicator>false</cbc:ChargeIndicator>"
            xml += "            <cbc:MultiplierFactorNumeric>0.0</cbc:MultiplierFactorNumeric>"
            xml += "            <cbc:Amount currencyID=""TRY"">0</cbc:Amount>"
            ' The line discount goes into BaseAmount, while Amount and MultiplierFactorNumeric
            ' stay at zero.
            xml += ("            <cbc:BaseAmount currencyID=""TRY"">" & satir("lIskontoTutari") * IIf(satir("lGirisMiktar1") < 0, -1, 1) & "</cbc:BaseAmount>")
            xml += "        </cac:AllowanceCharge>"
            xml += "    	<cac:TaxTotal>"
            ' The tax is the chosen base times the row rate divided by 100, rounded to two
            ' decimals. A base of 200 at rate 20 gives 40, and a base of 12.345 at rate 10 gives
            ' 1.2345, written as 1.23.
            xml += ("            <cbc:TaxAmount currencyID=""TRY"">" & Math.Round(((IIf(satir("lGirisMiktar1") < 0, satir("lGirisTutar") * -1, satir("lCikisTutar"))) * satir("nKdvOrani")) / 100, 2) & "</cbc:TaxAmount>")
            xml += "			<cac:TaxSubtotal>"
            ' Uses the same base as both TaxAmount computations, so the subtotal's base and tax
            ' stay consistent with each other.
            xml += ("                <cbc:TaxableAmount currencyID=""TRY"">" & IIf(satir("lGirisMiktar1") < 0, satir("lGirisTutar") * -1, satir("lCikisTutar")) & "</cbc:TaxableAmount>")
            ' Uses the same formula as the line-level TaxAmount above, so the two values always
            ' match.
            xml += ("				<cbc:TaxAmount currencyID = ""TRY"" >" & Math.Round(((IIf(satir("lGirisMiktar1") < 0, satir("lGirisTutar") * -1, satir("lCikisTutar"))) * satir("nKdvOrani")) / 100, 2) & "</cbc:TaxAmount>")
            xml += ("                <cbc:Percent>" & satir("nKdvOrani") & "</cbc:Percent>")
            xml += "				<cac:TaxCategory>"
            xml += "                    <cac:TaxScheme>"
            xml += "                        <cbc:Name>KDV</cbc:Name>"
            xml += "                        <cbc:TaxTypeCode>0015</cbc:TaxTypeCode>"
            xml += "                    </cac:TaxScheme>"
            xml += "				</cac:TaxCategory>"
            xml += "            </cac:TaxSubtotal>"
            xml += "        </cac:TaxTotal>"
            xml += "        <cac:Item>"
            ' The item name joins sAciklama1, RenkAdi and sBeden with " - ", each part escaped. A
            ' null part leaves an empty slot, as in "Shirt -  - M".
            xml += ("            <cbc:Name>" & XmlText(satir("sAciklama1")) & " - " & XmlText(satir("RenkAdi")) & " - " & XmlText(satir("sBeden")) & "</cbc:Name>")
            xml += "            <cac:SellersItemIdentification>"
            xml += ("                <cbc:ID>" & XmlText(satir("sKodu")) & "</cbc:ID>")
            xml += "            </cac:SellersItemIdentification>"
            xml += "        </cac:Item>"
            xml += "        <cac:Price>"
            ' The unit price is the absolute value of lBrutFiyat, regardless of the sign of
            ' lGirisMiktar1.
            xml += ("            <cbc:PriceAmount currencyID=""TRY"">" & IIf(satir("lBrutFiyat") < 0, satir("lBrutFiyat") * -1, satir("lBrutFiyat")) & "</cbc:PriceAmount>")
            xml += "        </cac:Price>"
            xml += "    </cac:InvoiceLine>"
        Next

        Return xml
    End Function
    ''' <summary>
    ''' Builds a complete invoice for an fb row that comes with a payment table odm. fb supplies the
    ''' customer, totals and VAT slots; klm supplies the lines; genel supplies the supplier data.
    ''' UUID, InvoiceNumber and Senaryo are written verbatim into the header.
    ''' </summary>
    Public Function CreateXml_P(fb As DataRow, odm As DataTable, klm As DataTable, UUID As String, InvoiceNumber As String, Senaryo As String, genel As DataRow) As String
        Dim xml As String = "" : Dim toplamOdeme As Decimal = 0
        ' The sum of the payments' lOdemeTutar becomes PayableAmount, so payments of 60 and 40
        ' give 100.
        For Each satir As DataRow In odm.Rows
            toplamOdeme += satir("lOdemeTutar")
        Next
        Dim odemeSekli As String = "", odemeAraci As String = ""
        ' The payment method and intermediary mapping runs only when there is exactly one payment
        ' and the trimmed sMagaza is "3". Otherwise both values stay empty unless the nOdemeKodu
        ' check below sets odemeSekli.
        If odm.Rows.Count = 1 And RTrim(fb("sMagaza")) = "3" Then
            ' Codes are compared after trailing spaces are trimmed, so a padded "HVL " still
            ' matches. An unlisted code leaves both values empty.
            Select Case RTrim(odm.Rows(0)("sOdemeSekli"))
                Case "HVL"
                    odemeSekli = "EFT/HAVALE" : odemeAraci = "EFT/HAVALE"
                Case "KKÖ"
                    ' KKÖ and KNÖ both take the intermediary name from the text of
                    ' mainform.txtCargo, the same text later written as the carrier name.
                    odemeSekli = "KAPIDAODEME" : odemeAraci = mainform.txtCargo.Text
                Case "KNÖ"
                    odemeSekli = "KAPIDAODEME" : odemeAraci = mainform.txtCargo.Text
                Case "PST"
                    ' PST uses the payment row's sAciklama as the intermediary name.
                    odemeSekli = "ODEMEARACISI" : odemeAraci = odm.Rows(0)("sAciklama")
                Case "KPN"
                    ' KPN sets only odemeSekli, as "DIGER - " followed by sAciklama, and leaves
                    ' odemeAraci empty.
                    odemeSekli = "DIGER - " & odm.Rows(0)("sAciklama")
            End Select
        End If
        ' This runs after the mapping above, whatever the store or payment count. If the first
        ' payment row has nOdemeKodu 5, it replaces odemeSekli while keeping any odemeAraci
        ' already set. Because odm.Rows(0) is read unconditionally, odm needs at least one row.
        If odm.Rows(0)("nOdemeKodu") = 5 Then odemeSekli = "KREDIKARTI/BANKAKARTI"
        ' Writes the trimmed sMagaza and sVergiNo back into fb. This lets the later comparisons
        ' with "3" and the 11-character length tests see values without trailing spaces, and the
        ' caller's row keeps the change.
        fb("sMagaza") = RTrim(fb("sMagaza")) : fb("sVergiNo") = RTrim(fb("sVergiNo"))
        ' An empty tax number is replaced by an 11-character constant. The customer is then
        ' identified with schemeID TCKN and gets a Person element built from sAdi and sSoyadi.
        If fb("sVergiNo") = "" Then fb("sVergiNo") = "11111111111"
        xml += "<?xml version=""1.0"" encoding=""UTF-8""?>"
        ' The namespace declarations and schemaLocation are fixed text, identical to those in
        ' CreateXml_S.
        xml += "<Invoice xmlns=""urn:oasis:names:specification:ubl:schema:xsd:Invoice-2"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:cac=""urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2"" xmlns:ext=""urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2"" xmlns:ds=""http://www.w3.org/2000/09/xmldsig#"" xmlns:xades=""http://uri.etsi.org/01903/v1.3.2#"" xmlns:cbc=""urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2"" xsi:schemaLocation=""urn:oasis:names:specification:ubl:schema:xsd:Invoice-2 ..\xsdrt\maindoc\UBL-Invoice-2.1.xsd"" xmlns:n4=""http://www.altova.com/samplexml/other-namespace"">"
        xml += "    <ext:UBLExtensions>"
        xml += "        <ext:UBLExtension>"
        xml += "            <ext:ExtensionContent/>"
        xml += "        </ext:UBLExtension> "
        xml += "     </ext:UBLExtensions> "
        xml += "    <cbc:UBLVersionID>2.1</cbc:UBLVersionID>"
        xml += "    <cbc:CustomizationID>TR1.2</cbc:CustomizationID>"
        xml += ("    <cbc:ProfileID>" & Senaryo & "</cbc:ProfileID> ")
        xml += ("    <cbc:ID>" & InvoiceNumber & "</cbc:ID>  ")
        xml += "    <cbc:CopyIndicator>false</cbc:CopyIndicator>"
        xml += ("    <cbc:UUID>" & UUID & "</cbc:UUID>")
        ' Issue date and time come from the local clock at build time. The invoice date in fb is
        ' used only in OrderReference and in the payment-date note.
        xml += ("    <cbc:IssueDate>" & Format(Now, "yyyy-MM-dd") & "</cbc:IssueDate>")
        xml += ("    <cbc:IssueTime>" & Format(Now, "HH:mm:ss") & "</cbc:IssueTime>")
        ' InvoiceTypeCode is IADE when nGirisCikis is 4 and SATIS for any other value; CreateXml_S
        ' tests for 2 instead.
        xml += ("    <cbc:InvoiceTypeCode>" & IIf(fb("nGirisCikis") = 4, "IADE", "SATIS") & "</cbc:InvoiceTypeCode>")

        ' These XML comments are part of the emitted text and end up inside the generated
        ' document.
        xml += "	<!-- ## NOTE ALANI SECIMLI BIR ALANDIR. ASAGIDAKI NOTE ALANLARI UBL-TR 1.2 TARAFINDAN DESTEKLENMEYEN EARSIVE OZEL BILGILERIN ALINABILMESI ICIN KULLANILAN ALANLARDIR ##-->"
        xml += "    <!--ZORUNLU - FATURA GONDERIM SEKLI. ""KAGIT"" VEYA ""ELEKTRONIK"" DEGERLERINI ALIR. DEGER ""Gönderim Şekli: "" SABIT IFADESININ YANINA EKLENIR -->"
        xml += ("    <cbc:Note>" & "Gönderim Şekli:ELEKTRONIK" & "</cbc:Note>")
        ' The whole Note block is written only when sMagaza is "3". That also makes every IIf
        ' inside it take its first branch.
        If fb("sMagaza") = "3" Then
            xml += "    <!--KOSULLU ZORUNLU - ALISVERIS YAPILAN WEB SITESININ ADRESI - INTERNET UZERINDEN GERCEKLESTIRILEN SATISLARA AIT FATURAYSA ZORUNLUDUR-->"
            xml += ("    <cbc:Note>" & "##internetSatis_webAdresi#Web Adresi:" & IIf(fb("sMagaza") = "3", "www.shop.example", "") & "</cbc:Note>")
            xml += "      <!--KOSULLU ZORUNLU - ODEME SEKLI - INTERNET UZERINDEN GERCEKLESTIRILEN SATISLARA AIT FATURAYSA ZORUNLUDUR-->"
            xml += "    <!--KREDIKARTI/BANKAKARTI, EFT/HAVALE, KAPIDAODEME, ODEMEARACISI, DIGER - ""Bu alana aciklama girilmelidir"" DEGERLERINI ALABILIR. DIGER SECILDIGINDE YAPILAN ODEME SEKLI MUTLAKA YAZILMALIDIR-->"
            ' Takes odemeSekli from the mapping and nOdemeKodu check above; it is empty when
            ' neither applied.
            xml += ("    <cbc:Note>" & "##internetSatis_odemeSekli#Ödeme Şekli:" & XmlText(odemeSekli) & "</cbc:Note>")
            xml += "    <!--ZORUNLU DEGIL - URUN BEDELI BIR ODEME PLATFORMU YA DA ODEME ARACISI YUZERINDEN TAHSIL EDILIYORSA BU PLATFORMUN YA DA ARACININ ADI VEYA UNVANI YAZILACAKTIR - INTERNET UZERINDEN GERCEKLESTIRILEN SATISLARA AIT FATURALARDA YER ALIR-->"
            xml += ("    <cbc:Note>" & "##internetSatis_odemeAracisi#Ödeme Aracısı Adı:" & XmlText(odemeAraci) & "</cbc:Note>")
            xml += "    <!--KOSULLU ZORUNLU - ODEMENIN YAPILDIGI TARIH - INTERNET UZERINDEN GERCEKLESTIRILEN SATISLARA AIT FATURALARDA ZORUNLUDUR-->"
            ' The payment date is the invoice date dteFaturaTarihi, while the shipment date on the
            ' next Note is today's date.
            xml += ("    <cbc:Note>" & "##internetSatis_odemeTarihi#Ödeme Tarihi:" & IIf(fb("sMagaza") = "3", Format(fb("dteFaturaTarihi"), "yyyy-MM-dd"), "") & "</cbc:Note>")
            xml += "    <!--KOSULLU ZORUNLU - GONDERININ YAPILDIGI TARIH - INTERNET UZERINDEN GERCEKLESTIRILEN SATISLARA AIT FATURALARDA GONDERI BILGILERI YAZILIYORSA ZORUNLUDUR-->"
            xml += ("    <cbc:Note>" & "##internetSatis_gonderimTarihi#Gönderim Tarihi:" & IIf(fb("sMagaza") = "3", Format(Now, "yyyy-MM-dd"), "") & "</cbc:Note>")
            xml += "    <!--KOSULLU ZORUNLU - GONDERI TASIYAN KISI TUZELSE ""Tüzel"", GERCEKSE ""Gerçek"" YAZILMALIDIR - INTERNET UZERINDEN GERCEKLESTIRILEN SATISLARA AIT FATURALARDA GONDERI BILGILERI YAZILIYORSA ZORUNLUDUR-->"
            xml += ("    <cbc:Note>" & "##internetSatis_gonderiTasiyanTuru#Gönderi Taşıyan Kişi Türü:" & IIf(fb("sMagaza") = "3", "Tüzel", "") & "</cbc:Note>")
            xml += "    <!--KOSULLU ZORUNLU - GONDERI TASIYAN KISI TUZELSE VKN BILGISI, GERCEKSE TCKN BILGISI YAZILMALIDIR - INTERNET UZERINDEN GERCEKLESTIRILEN SATISLARA AIT FATURALARDA GONDERI BILGILERI YAZILIYORSA ZORUNLUDUR-->"
            ' The carrier's identity number and name come from the text of mainform's txtCargoVkn
            ' and txtCargo, both escaped.
            xml += ("    <cbc:Note>" & "##internetSatis_gonderiTasiyanKimlikNo#Gönderi Taşıyan Kişi Kimlik No:" & IIf(fb("sMagaza") = "3", XmlText(mainform.txtCargoVkn.Text), "") & "</cbc:Note>")
            xml += "    <!--KOSULLU ZORUNLU - GONDERI TASIYAN KISI TUZELSE UNVAN BILGISI, GERCEKSE AD SOYAD BILGISI YAZILMALIDIR - INTERNET UZERINDEN GERCEKLESTIRILEN SATISLARA AIT FATURALARDA GONDERI BILGILERI YAZILIYORSA ZORUNLUDUR-->"
            xml += ("	<cbc:Note>" & "##internetSatis_gonderiTasiyanAd#Gönderi Taşıyan Kişi Ad:" & IIf(fb("sMagaza") = "3", XmlText(mainform.txtCargo.Text), "") & "</cbc:Note>")
        End If

        xml += "    <cbc:DocumentCurrencyCode>TRY</cbc:DocumentCurrencyCode>"
        ' Matches the number of InvoiceLine elements LinesCreateXml writes, since both come from
        ' klm's rows.
        xml += ("    <cbc:LineCountNumeric>" & klm.Rows.Count & "</cbc:LineCountNumeric>")
        xml += "    <cac:OrderReference>"
        ' OrderReference carries the source document's lFaturaNo and dteFaturaTarihi.
        xml += ("        <cbc:ID>" & fb("lFaturaNo") & "</cbc:ID>")
        xml += ("        <cbc:IssueDate>" & Format(fb("dteFaturaTarihi"), "yyyy-MM-dd") & "</cbc:IssueDate>")
        xml += "    </cac:OrderReference>"
        xml += "    <cac:Signature>"
        ' The signer's ID is the text of mainform.txtQnbVkn, and the same text identifies the
        ' supplier below.
        xml += ("        <cbc:ID schemeID=""VKN_TCKN"">" & mainform.txtQnbVkn.Text & "</cbc:ID>")
        xml += "        <cac:SignatoryParty>"
        xml += "            <cac:PartyIdentification>"
        ' schemeID is TCKN for an 11-character value and VKN for any other length, so a
        ' 10-character number gives VKN.
        xml += ("                <cbc:ID schemeID=""" & IIf(Len(mainform.txtQnbVkn.Text) = 11, "TCKN", "VKN") & """>" & mainform.txtQnbVkn.Text & "</cbc:ID>")
        xml += "            </cac:PartyIdentification>"
        xml += "	        <cac:PostalAddress>"
        xml += ("                <cbc:StreetName>" & genel("sFirmaAdresi") & "</cbc:StreetName>")
        xml += "	            <cbc:BuildingNumber></cbc:BuildingNumber>"
        xml += ("                <cbc:CitySubdivisionName>" & genel("sSemt") & "</cbc:CitySubdivisionName>")
        xml += ("		        <cbc:CityName>" & genel("sIl") & "</cbc:CityName>")
        xml += ("                <cbc:PostalZone>" & genel("sPostaKodu") & "</cbc:PostalZone>")
        xml += "		        <cac:Country>"
        xml += "                    <cbc:Name>Türkiye</cbc:Name>"
        xml += "		        </cac:Country>"
        xml += "            </cac:PostalAddress>"
        xml += "        </cac:SignatoryParty>"
        xml += "        <cac:DigitalSignatureAttachment>"
        xml += "            <cac:ExternalReference>"
        xml += "                <cbc:URI>#Signature</cbc:URI>"
        xml += "            </cac:ExternalReference>"
        xml += "        </cac:DigitalSignatureAttachment>"
        xml += "    </cac:Signature>"
        xml += "   <cac:AccountingSupplierParty>"
        xml += "        <cac:Party>"
        xml += ("            <cbc:WebsiteURI>" & genel("sTelefon3") & "</cbc:WebsiteURI>")
        xml += "            <cac:PartyIdentification>"
        xml += ("                <cbc:ID schemeID=""" & IIf(Len(mainform.txtQnbVkn.Text) = 11, "TCKN", "VKN") & """>" & mainform.txtQnbVkn.Text & "</cbc:ID>")
        xml += "            </cac:PartyIdentification>"
        xml += "            <cac:PartyName>"
        xml += ("                <cbc:Name>" & genel("sFirmaAdi") & "</cbc:Name>")
        xml += "            </cac:PartyName>"
        xml += "            <cac:PostalAddress>"
        ' The supplier's postal address ID is a fixed constant, identical in both builders.
        xml += "                <cbc:ID>1234567890</cbc:ID>"
        xml += ("                <cbc:StreetName>" & genel("sFirmaAdresi") & "</cbc:StreetName>")
        xml += "                <cbc:BuildingNumber></cbc:BuildingNumber>"
        xml += ("                <cbc:CitySubdivisionName>" & genel("sSemt") & "</cbc:CitySubdivisionName>")
        xml += ("                <cbc:CityName>" & genel("sIl") & "</cbc:CityName>")
        xml += ("                <cbc:PostalZone>" & genel("sPostaKodu") & "</cbc:PostalZone>")
        xml += "                <cac:Country>"
        xml += "                    <cbc:Name>Türkiye</cbc:Name>"
        xml += "                </cac:Country>"
        xml += "            </cac:PostalAddress>"
        xml += "            <cac:PartyTaxScheme>"
        xml += "                <cac:TaxScheme>"
        xml += ("                    <cbc:Name>" & genel("sVergiDairesi") & "</cbc:Name>")
        xml += "                </cac:TaxScheme>"
        xml += "            </cac:PartyTaxScheme>"
        xml += "        <cac:Contact>"
        xml += ("            <cbc:Telephone>" & genel("sTelefon1") & "</cbc:Telephone>")
        xml += ("            <cbc:Telefax>" & genel("sFax") & "</cbc:Telefax>")
        xml += ("            <cbc:ElectronicMail>" & genel("sEmail") & "</cbc:ElectronicMail>")
        xml += "        </cac:Contact>"

        ' When the supplier ID has 11 characters, a Person is added. Its first and family names
        ' are the first and last space-separated words of sFirmaAdi: "A B C" gives A and C, and a
        ' single word fills both.
        If Len(mainform.txtQnbVkn.Text) = 11 Then
            Dim adsoyad() As String = Split(genel("sFirmaAdi"), " ")
            xml += "        <cac:Person>"
            xml += ("                    <cbc:FirstName>" & XmlText(adsoyad(0)) & "</cbc:FirstName>")
            xml += ("                    <cbc:FamilyName>" & XmlText(adsoyad(adsoyad.Length - 1)) & "</cbc:FamilyName>")
            xml += "        </cac:Person>"
        End If

        xml += "    </cac:Party>"
        xml += "   </cac:AccountingSupplierParty>"

        xml += "        <cac:AccountingCustomerParty>"
        xml += "            <cac:Party>"
        xml += "                <cac:PartyIdentification>"
        ' The customer ID follows the same length rule as the supplier's, applied to the trimmed,
        ' possibly defaulted sVergiNo.
        xml += ("                    <cbc:ID schemeID=""" & IIf(Len(RTrim(fb("sVergiNo"))) = 11, "TCKN", "VKN") & """>" & XmlText(RTrim(fb("sVergiNo"))) & "</cbc:ID>")
        xml += "                </cac:PartyIdentification>"
        xml += "                <cac:PartyName>"
        xml += ("                    <cbc:Name>" & XmlText(fb("sIsyeriAdi")) & "</cbc:Name>")
        xml += "                </cac:PartyName>"
        xml += "                <cac:PostalAddress>"
        xml += ("                    <cbc:StreetName>" & XmlText(fb("sEvAdresi1")) & " " & XmlText(fb("sEvAdresi2")) & "</cbc:StreetName>")
        xml += "                    <cbc:BuildingNumber></cbc:BuildingNumber>"
        xml += ("                    <cbc:CitySubdivisionName>" & XmlText(fb("sEvSemt")) & "</cbc:CitySubdivisionName>")
        xml += ("                    <cbc:CityName>" & XmlText(fb("sEvIl")) & "</cbc:CityName>")
        xml += ("                    <cbc:PostalZone>" & XmlText(fb("sEvPostaKodu")) & "</cbc:PostalZone>")
        xml += "                    <cac:Country>"
        xml += "                        <cbc:Name>Türkiye</cbc:Name>"
        xml += "                    </cac:Country>"
        xml += "                </cac:PostalAddress>"
        xml += "                <cac:PartyTaxScheme>"
        xml += "                    <cac:TaxScheme>"
        xml += ("                        <cbc:Name>" & XmlText(fb("sVergiDairesi")) & "</cbc:Name>")
        xml += "                    </cac:TaxScheme>"
        xml += "                </cac:PartyTaxScheme>"
        xml += "                <cac:Contact>"
        xml += ("                    <cbc:Telephone>" & XmlText(fb("sGSM")) & "</cbc:Telephone>")
        xml += "                    <cbc:Telefax></cbc:Telefax>"
        xml += ("                    <cbc:ElectronicMail>" & XmlText(fb("sEmail")) & "</cbc:ElectronicMail>")
        xml += "                </cac:Contact>"
        ' For an 11-character customer ID, including the defaulted constant, the Person names come
        ' straight from sAdi and sSoyadi rather than from splitting a name.
        If Len(RTrim(fb("sVergiNo"))) = 11 Then
            xml += "                <cac:Person>"
            xml += ("                    <cbc:FirstName>" & XmlText(fb("sAdi")) & "</cbc:FirstName>")
            xml += ("                    <cbc:FamilyName>" & XmlText(fb("sSoyadi")) & "</cbc:FamilyName>")
            xml += "                </cac:Person>"
        End If
        xml += "            </cac:Party>"
        xml += "        </cac:AccountingCustomerParty>"
        ' The tax total is placed after both parties and before the monetary totals.
        xml += "    " & TaxTotalCreateXml(fb)
        xml += "    <cac:LegalMonetaryTotal>"
        ' LineExtensionAmount and TaxInclusiveAmount both use lNetTutar rounded to two decimals.
        ' Unlike CreateXml_S, no sign flip is applied, so negative values are written as they are.
        xml += ("        <cbc:LineExtensionAmount currencyID=""TRY"">" & Math.Round(fb("lNetTutar"), 2) & "</cbc:LineExtensionAmount>")
        ' TaxExclusiveAmount is the sum of the five VAT bases, for example 100 + 50 + 0 + 0 + 0 =
        ' 150.
        xml += ("        <cbc:TaxExclusiveAmount currencyID = ""TRY"">" & Math.Round(fb("lKdvMatrahi1") + fb("lKdvMatrahi2") + fb("lKdvMatrahi3") + fb("lKdvMatrahi4") + fb("lKdvMatrahi5"), 2) & "</cbc:TaxExclusiveAmount>")
        xml += ("        <cbc:TaxInclusiveAmount currencyID=""TRY"">" & Math.Round(fb("lNetTutar"), 2) & "</cbc:TaxInclusiveAmount>")
        ' Allowances add lMalIskontoTutari to the single lDipIskontoTutari column.
        xml += ("        <cbc:AllowanceTotalAmount currencyID = ""TRY"" >" & Math.Round(fb("lMalIskontoTutari") + fb("lDipIskontoTutari"), 2) & "</cbc:AllowanceTotalAmount>")
        ' PayableAmount is the payment sum from odm, not lNetTutar, so it differs from
        ' TaxInclusiveAmount whenever the payments and the net total differ.
        xml += ("        <cbc:PayableAmount currencyID=""TRY"">" & Math.Round(toplamOdeme, 2) & "</cbc:PayableAmount>")
        xml += "    </cac:LegalMonetaryTotal>"
        ' The lines come last, just before the closing Invoice tag.
        xml += " " & LinesCreateXml(klm)
        xml += "</Invoice>"
        Return xml
    End Function
    ''' <summary>
    ''' Builds an invoice in the same element order as CreateXml_P, but without a payment table or
    ''' internet-sale notes. InvoiceTypeCode is IADE when nGirisCikis is 2. The order reference uses
    ''' lFisNo and dteFisTarihi, the customer name and Person names come from sAciklama, and every
    ''' monetary total is made positive using the sign of lNetTutar.
    ''' </summary>
    Public Function CreateXml_S(fb As DataRow, klm As DataTable, UUID As String, InvoiceNumber As String, Senaryo As String, genel As DataRow) As String
        Dim xml As String = ""
        ' sDepo and sVergiNo are trimmed and written back into fb, changing the caller's row. An
        ' empty tax number then becomes the 11-character constant, which gives schemeID TCKN and a
        ' Person element below.
        fb("sDepo") = RTrim(fb("sDepo"))
        fb("sVergiNo") = RTrim(fb("sVergiNo"))
        If fb("sVergiNo") = "" Then fb("sVergiNo") = "11111111111"
        xml += "<?xml version=""1.0"" encoding=""UTF-8""?>"
        xml += "<Invoice xmlns=""urn:oasis:names:specification:ubl:schema:xsd:Invoice-2"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:cac=""urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2"" xmlns:ext=""urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2"" xmlns:ds=""http://www.w3.org/2000/09/xmldsig#"" xmlns:xades=""http://uri.etsi.org/01903/v1.3.2#"" xmlns:cbc=""urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2"" xsi:schemaLocation=""urn:oasis:names:specification:ubl:schema:xsd:Invoice-2 ..\xsdrt\maindoc\UBL-Invoice-2.1.xsd"" xmlns:n4=""http://www.altova.com/samplexml/other-namespace"">"
        xml += "    <ext:UBLExtensions>"
        xml += "        <ext:UBLExtension>"
        xml += "            <ext:ExtensionContent/>"
        xml += "        </ext:UBLExtension> "
        xml += "     </ext:UBLExtensions> "
        xml += "    <cbc:UBLVersionID>2.1</cbc:UBLVersionID>"
        xml += "    <cbc:CustomizationID>TR1.2</cbc:CustomizationID>"
        xml += ("    <cbc:ProfileID>" & Senaryo & "</cbc:ProfileID> ")
        xml += ("    <cbc:ID>" & InvoiceNumber & "</cbc:ID>  ")
        xml += "    <cbc:CopyIndicator>false</cbc:CopyIndicator>"
        xml += ("    <cbc:UUID>" & UUID & "</cbc:UUID>")
        xml += ("    <cbc:IssueDate>" & Format(Now, "yyyy-MM-dd") & "</cbc:IssueDate>")
        xml += ("    <cbc:IssueTime>" & Format(Now, "HH:mm:ss") & "</cbc:IssueTime>")
        xml += ("    <cbc:InvoiceTypeCode>" & IIf(fb("nGirisCikis") = 2, "IADE", "SATIS") & "</cbc:InvoiceTypeCode>")
        xml += "	<!-- ## NOTE ALANI SECIMLI BIR ALANDIR. ASAGIDAKI NOTE ALANLARI UBL-TR 1.2 TARAFINDAN DESTEKLENMEYEN EARSIVE OZEL BILGILERIN ALINABILMESI ICIN KULLANILAN ALANLARDIR ##-->"
        xml += "    <!--ZORUNLU - FATURA GONDERIM SEKLI. ""KAGIT"" VEYA ""ELEKTRONIK"" DEGERLERINI ALIR. DEGER ""Gönderim Şekli: "" SABIT IFADESININ YANINA EKLENIR -->"
        xml += ("    <cbc:Note>" & "Gönderim Şekli:ELEKTRONIK" & "</cbc:Note>")
        xml += "    <cbc:DocumentCurrencyCode>TRY</cbc:DocumentCurrencyCode>"
        xml += ("    <cbc:LineCountNumeric>" & klm.Rows.Count & "</cbc:LineCountNumeric>")
        xml += "    <cac:OrderReference>"
        ' OrderReference here uses the fiche number and date columns instead of the invoice
        ' columns read by CreateXml_P.
        xml += ("        <cbc:ID>" & fb("lFisNo") & "</cbc:ID>")
        xml += ("        <cbc:IssueDate>" & Format(fb("dteFisTarihi"), "yyyy-MM-dd") & "</cbc:IssueDate>")
        xml += "    </cac:OrderReference>"
        xml += "    <cac:Signature>"
        xml += ("        <cbc:ID schemeID=""VKN_TCKN"">" & mainform.txtQnbVkn.Text & "</cbc:ID>")
        xml += "        <cac:SignatoryParty>"
        xml += "            <cac:PartyIdentification>"
        xml += ("                <cbc:ID schemeID=""" & IIf(Len(mainform.txtQnbVkn.Text) = 11, "TCKN", "VKN") & """>" & mainform.txtQnbVkn.Text & "</cbc:ID>")
        xml += "            </cac:PartyIdentification>"
        xml += "	        <cac:PostalAddress>"
        xml += ("                <cbc:StreetName>" & genel("sFirmaAdresi") & "</cbc:StreetName>")
        xml += "	            <cbc:BuildingNumber></cbc:BuildingNumber>"
        xml += ("                <cbc:CitySubdivisionName>" & genel("sSemt") & "</cbc:CitySubdivisionName>")
        xml += ("		        <cbc:CityName>" & genel("sIl") & "</cbc:CityName>")
        xml += ("                <cbc:PostalZone>" & genel("sPostaKodu") & "</cbc:PostalZone>")
        xml += "		        <cac:Country>"
        xml += "                    <cbc:Name>Türkiye</cbc:Name>"
        xml += "		        </cac:Country>"
        xml += "            </cac:PostalAddress>"
        xml += "        </cac:SignatoryParty>"
        xml += "        <cac:DigitalSignatureAttachment>"
        xml += "            <cac:ExternalReference>"
        xml += "                <cbc:URI>#Signature</cbc:URI>"
        xml += "            </cac:ExternalReference>"
        xml += "        </cac:DigitalSignatureAttachment>"
        xml += "    </cac:Signature>"

        xml += "   <cac:AccountingSupplierParty>"
        xml += "        <cac:Party>"
        xml += ("            <cbc:WebsiteURI>" & genel("sTelefon3") & "</cbc:WebsiteURI>")

        xml += "            <cac:PartyIdentification>"
        xml += ("                <cbc:ID schemeID=""" & IIf(Len(mainform.txtQnbVkn.Text) = 11, "TCKN", "VKN") & """>" & mainform.txtQnbVkn.Text & "</cbc:ID>")
        xml += "            </cac:PartyIdentification>"
        xml += "            <cac:PartyName>"
        xml += ("                <cbc:Name>" & genel("sFirmaAdi") & "</cbc:Name>")
        xml += "            </cac:PartyName>"
        xml += "            <cac:PostalAddress>"
        xml += "                <cbc:ID>1234567890</cbc:ID>"
        xml += ("                <cbc:StreetName>" & genel("sFirmaAdresi") & "</cbc:StreetName>")
        xml += "                <cbc:BuildingNumber></cbc:BuildingNumber>"
        xml += ("                <cbc:CitySubdivisionName>" & genel("sSemt") & "</cbc:CitySubdivisionName>")
        xml += ("                <cbc:CityName>" & genel("sIl") & "</cbc:CityName>")
        xml += ("                <cbc:PostalZone>" & genel("sPostaKodu") & "</cbc:PostalZone>")
        xml += "                <cac:Country>"
        xml += "                    <cbc:Name>Türkiye</cbc:Name>"
        xml += "                </cac:Country>"
        xml += "            </cac:PostalAddress>"
        xml += "            <cac:PartyTaxScheme>"
        xml += "                <cac:TaxScheme>"
        xml += ("                    <cbc:Name>" & genel("sVergiDairesi") & "</cbc:Name>")
        xml += "                </cac:TaxScheme>"
        xml += "            </cac:PartyTaxScheme>"
        xml += "        <cac:Contact>"
        xml += ("            <cbc:Telephone>" & genel("sTelefon1") & "</cbc:Telephone>")
        xml += ("            <cbc:Telefax>" & genel("sFax") & "</cbc:Telefax>")
        xml += ("            <cbc:ElectronicMail>" & genel("sEmail") & "</cbc:ElectronicMail>")
        xml += "        </cac:Contact>"

        If Len(mainform.txtQnbVkn.Text) = 11 Then
            Dim adsoyad() As String = Split(genel("sFirmaAdi"), " ")
            xml += "        <cac:Person>"
            xml += ("                    <cbc:FirstName>" & XmlText(adsoyad(0)) & "</cbc:FirstName>")
            xml += ("                    <cbc:FamilyName>" & XmlText(adsoyad(adsoyad.Length - 1)) & "</cbc:FamilyName>")
            xml += "        </cac:Person>"
        End If

        xml += "    </cac:Party>"
        xml += "   </cac:AccountingSupplierParty>"

        xml += "        <cac:AccountingCustomerParty>"
        xml += "            <cac:Party>"
        xml += "                <cac:PartyIdentification>"
        xml += ("                    <cbc:ID schemeID=""" & IIf(Len(RTrim(fb("sVergiNo"))) = 11, "TCKN", "VKN") & """>" & XmlText(RTrim(fb("sVergiNo"))) & "</cbc:ID>")
        xml += "                </cac:PartyIdentification>"
        xml += "                <cac:PartyName>"
        ' The customer name is sAciklama, the same text that is split for the Person names below.
        xml += ("                    <cbc:Name>" & XmlText(fb("sAciklama")) & "</cbc:Name>")
        xml += "                </cac:PartyName>"
        xml += "                <cac:PostalAddress>"
        xml += ("                    <cbc:StreetName>" & XmlText(fb("sAdres1")) & " " & XmlText(fb("sAdres2")) & "</cbc:StreetName>")
        xml += "                    <cbc:BuildingNumber></cbc:BuildingNumber>"
        xml += ("                    <cbc:CitySubdivisionName>" & XmlText(fb("sSemt")) & "</cbc:CitySubdivisionName>")
        xml += ("                    <cbc:CityName>" & XmlText(fb("sIl")) & "</cbc:CityName>")
        xml += ("                    <cbc:PostalZone>" & XmlText(fb("sPostaKodu")) & "</cbc:PostalZone>")
        xml += "                    <cac:Country>"
        xml += "                        <cbc:Name>Türkiye</cbc:Name>"
        xml += "                    </cac:Country>"
        xml += "                </cac:PostalAddress>"
        xml += "                <cac:PartyTaxScheme>"
        xml += "                    <cac:TaxScheme>"
        xml += ("                        <cbc:Name>" & XmlText(fb("sVergiDairesi")) & "</cbc:Name>")
        xml += "                    </cac:TaxScheme>"
        xml += "                </cac:PartyTaxScheme>"
        xml += "                <cac:Contact>"
        xml += ("                    <cbc:Telephone>" & XmlText(fb("sGSM")) & "</cbc:Telephone>")
        xml += "                    <cbc:Telefax></cbc:Telefax>"
        xml += ("                    <cbc:ElectronicMail>" & XmlText(fb("sEmail")) & "</cbc:ElectronicMail>")
        xml += "                </cac:Contact>"

        If Len(RTrim(fb("sVergiNo"))) = 11 Then
            ' The first and family names are the first and last space-separated words of
            ' sAciklama. A one-word value fills both.
            Dim adsoyad() As String = Split(fb("sAciklama"), " ")
            xml += "                <cac:Person>"
            xml += ("                    <cbc:FirstName>" & XmlText(adsoyad(0)) & "</cbc:FirstName>")
            xml += ("                    <cbc:FamilyName>" & XmlText(adsoyad(adsoyad.Length - 1)) & "</cbc:FamilyName>")
            xml += "                </cac:Person>"
        End If
        xml += "            </cac:Party>"
        xml += "        </cac:AccountingCustomerParty>"
        xml += "    " & TaxTotalCreateXml(fb)
        xml += "    <cac:LegalMonetaryTotal>"
        ' Each total is rounded to two decimals and then multiplied by -1 when lNetTutar is
        ' negative, so lNetTutar = -150.456 gives 150.46.
        xml += ("        <cbc:LineExtensionAmount currencyID=""TRY"">" & Math.Round(fb("lNetTutar"), 2) * IIf(fb("lNetTutar") < 0, -1, 1) & "</cbc:LineExtensionAmount>")
        ' The sum of the VAT bases is flipped by the sign of lNetTutar, not by its own sign.
        xml += ("        <cbc:TaxExclusiveAmount currencyID = ""TRY"">" & Math.Round(fb("lKdvMatrahi1") + fb("lKdvMatrahi2") + fb("lKdvMatrahi3") + fb("lKdvMatrahi4") + fb("lKdvMatrahi5"), 2) * IIf(fb("lNetTutar") < 0, -1, 1) & "</cbc:TaxExclusiveAmount>")
        xml += ("        <cbc:TaxInclusiveAmount currencyID=""TRY"">" & Math.Round(fb("lNetTutar"), 2) * IIf(fb("lNetTutar") < 0, -1, 1) & "</cbc:TaxInclusiveAmount>")

        ' Allowances add lMalIskontoTutari and three lDipIskontoTutari columns, unlike the single
        ' discount column used by CreateXml_P.
        xml += ("        <cbc:AllowanceTotalAmount currencyID = ""TRY"" >" & Math.Round(fb("lMalIskontoTutari") + fb("lDipIskontoTutari1") + fb("lDipIskontoTutari2") + fb("lDipIskontoTutari3"), 2) * IIf(fb("lNetTutar") < 0, -1, 1) & "</cbc:AllowanceTotalAmount>")
        ' With no payment table, PayableAmount is the sign-corrected net total, the same value as
        ' TaxInclusiveAmount.
        xml += ("        <cbc:PayableAmount currencyID=""TRY"">" & Math.Round(fb("lNetTutar"), 2) * IIf(fb("lNetTutar") < 0, -1, 1) & "</cbc:PayableAmount>")
        xml += "    </cac:LegalMonetaryTotal>"
        xml += " " & LinesCreateXml(klm)
        xml += "</Invoice>"
        Return xml
    End Function
End Module
