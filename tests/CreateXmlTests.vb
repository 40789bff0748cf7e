Imports System.Xml.Linq

''' <summary>CreateXML's rules that the send tests do not reach.</summary>
Public Class CreateXmlTests
    Private Shared ReadOnly Cbc As XNamespace = "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2"
    Private Shared ReadOnly Cac As XNamespace = "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2"

    ''' <summary>A one-row table from name/value pairs; the first row of the result.</summary>
    Private Shared Function Satir(ParamArray alanlar() As Object) As DataRow
        Dim t As New DataTable
        For i = 0 To alanlar.Length - 1 Step 2
            t.Columns.Add(CStr(alanlar(i)), alanlar(i + 1).GetType())
        Next
        ' The values sit at the odd positions, in the order the columns were added.
        t.Rows.Add(Enumerable.Range(0, alanlar.Length \ 2).Select(Function(i) alanlar(2 * i + 1)).ToArray())
        Return t.Rows(0)
    End Function

    ''' <summary>A retail sale with 100 + 18 VAT in slot 1; the named columns replaced.</summary>
    Private Shared Function Satis(ParamArray degisen() As Object) As DataRow
        ' A sale of 118 net, which is a base of 100 plus 18 VAT at 18 percent. The other amounts
        ' and the address fields are zero or empty.
        Dim alanlar As New List(Of Object) From {"sMagaza", "3", "sVergiNo", "1234567890", "sAdi", "Ali", "sSoyadi", "Kaya", "nGirisCikis", 3,
            "dteFaturaTarihi", #11/2/2026#, "lFaturaNo", 7001, "sIsyeriAdi", "Kaya Ticaret", "sEvAdresi1", "", "sEvAdresi2", "", "sEvSemt", "",
            "sEvIl", "", "sEvPostaKodu", "", "sVergiDairesi", "", "sGSM", "", "sEmail", "", "lNetTutar", 118D, "lMalIskontoTutari", 0D, "lDipIskontoTutari", 0D}
        ' Five VAT slots, each with a tax, a base and a rate; only slot 1 is filled.
        For i = 1 To 5
            alanlar.AddRange({"lKdv" & i, If(i = 1, 18D, 0D), "lKdvMatrahi" & i, If(i = 1, 100D, 0D), "nKdvOrani" & i, If(i = 1, 18, 0)})
        Next
        ' Each replacement name must already be in the list. IndexOf finds the name, and the value
        ' right after it is overwritten, which also sets that column's type.
        For i = 0 To degisen.Length - 1 Step 2
            alanlar(alanlar.IndexOf(degisen(i)) + 1) = degisen(i + 1)
        Next
        Return Satir(alanlar.ToArray())
    End Function

    Private Shared Function Genel() As DataRow
        Return Satir("sFirmaAdi", "Örnek A.Ş.", "sFirmaAdresi", "", "sSemt", "", "sIl", "", "sPostaKodu", "", "sVergiDairesi", "",
                     "sTelefon1", "", "sTelefon3", "", "sFax", "", "sEmail", "")
    End Function

    Private Shared Function Odeme(sekil As String, kod As Integer) As DataTable
        Return Satir("sOdemeSekli", sekil, "nOdemeKodu", kod, "lOdemeTutar", 118D, "sAciklama", "iyzico").Table
    End Function

    ''' <summary>
    ''' The lines table is an empty clone of a one-column table, so no line rows are passed in. The
    ''' payment table and the company row from Genel go in alongside the sale.
    ''' </summary>
    Private Shared Function Olustur(fb As DataRow, odm As DataTable) As XElement
        Return XDocument.Parse(WinnerToQnbEfinans.CreateXML.CreateXml_P(fb, odm, Satir("x", 0).Table.Clone(), "u", "EAS2026000000001", "EARSIVFATURA", Genel())).Root
    End Function

    <Fact>
    Public Sub Lines_ReturnRowsTakeTheGirisColumnsNegated()
        ' The first row is a return, with negative Giris quantity and amounts. The second row,
        ' added in the same column order, is an ordinary sale on the Cikis columns with no colour.
        Dim klm = Satir("lGirisMiktar1", -2D, "lCikisMiktar1", 0D, "lGirisTutar", -200D, "lCikisTutar", 0D, "lBrutTutar", -200D, "lBrutFiyat", -100D,
                        "lIskontoTutari", -10D, "nKdvOrani", 18, "sAciklama1", "Gömlek", "RenkAdi", "Siyah", "sBeden", "M", "sKodu", "G1").Table
        klm.Rows.Add(0D, 3D, 0D, 150D, 150D, 50D, 0D, 8, "Çorap", DBNull.Value, "STD", "C3")
        ' The fragment is wrapped in an element that declares the cbc and cac prefixes, since it
        ' cannot be parsed on its own.
        Dim satirlar = XElement.Parse("<r xmlns:cbc=""" & Cbc.NamespaceName & """ xmlns:cac=""" & Cac.NamespaceName & """>" &
                                      WinnerToQnbEfinans.CreateXML.LinesCreateXml(klm) & "</r>").Elements(Cac + "InvoiceLine").ToList()
        Assert.Equal({"2", "3"}, satirlar.Select(Function(s) s.Element(Cbc + "InvoicedQuantity").Value).ToArray())
        Assert.Equal({"200", "150"}, satirlar.Select(Function(s) CDec(s.Element(Cbc + "LineExtensionAmount").Value).ToString()).ToArray())
        ' Tax follows from amount times rate: 200 × 18% = 36 for the return and 150 × 8% = 12 for
        ' the sale, both positive.
        Assert.Equal({"36", "12"}, satirlar.Select(Function(s) CDec(s.Element(Cac + "TaxTotal").Element(Cbc + "TaxAmount").Value).ToString()).ToArray())
        ' The return's discount of -10 and price of -100 also appear without their sign.
        Assert.Equal("10", CDec(satirlar(0).Descendants(Cbc + "BaseAmount").Single().Value).ToString())
        Assert.Equal("100", CDec(satirlar(0).Descendants(Cbc + "PriceAmount").Single().Value).ToString())
        ' The null colour leaves an empty middle part between the two separators.
        Assert.Equal("Çorap -  - STD", satirlar(1).Element(Cac + "Item").Element(Cbc + "Name").Value)
    End Sub

    <Fact>
    Public Sub TaxTotal_SubtotalsOnlyForNonZeroBasesAndTheTotalIsAbsolute()
        ' Slot 1 keeps 18 tax on a base of 100. Slot 2 gets tax 1 with a zero base, and slot 5 a
        ' return of -30 on -150 at 20%.
        Dim fb = Satis("lKdv5", -30D, "lKdvMatrahi5", -150D, "nKdvOrani5", 20, "lKdv2", 1D)
        Dim toplam = XElement.Parse("<r xmlns:cbc=""" & Cbc.NamespaceName & """ xmlns:cac=""" & Cac.NamespaceName & """>" &
                                    WinnerToQnbEfinans.CreateXML.TaxTotalCreateXml(fb) & "</r>").Element(Cac + "TaxTotal")
        ' The total is the absolute value of the summed taxes: 18 + 1 - 30 = -11, so 11.
        Assert.Equal(11D, CDec(toplam.Element(Cbc + "TaxAmount").Value))
        Dim alt = toplam.Elements(Cac + "TaxSubtotal").ToList()
        ' Slot 2 has no subtotal despite its tax, because its base is zero. Slot 5's amounts are
        ' expected as positive values.
        Assert.Equal({"18", "20"}, alt.Select(Function(s) s.Element(Cbc + "Percent").Value).ToArray())
        Assert.Equal(150D, CDec(alt(1).Element(Cbc + "TaxableAmount").Value))
        Assert.Equal(30D, CDec(alt(1).Element(Cbc + "TaxAmount").Value))
    End Sub

    <Fact>
    Public Sub Buyer_ElevenDigitsOrBlankIsAPersonWithTckn()
        FormThread.Calistir(
            Sub(f)
                ' Each case holds the input tax number, the expected scheme and the expected ID.
                ' Eleven digits stay a TCKN, a blank number becomes TCKN 11111111111, and ten
                ' digits with a trailing space become a trimmed VKN.
                For Each durum In {({"12345678901", "TCKN", "12345678901"}), ({"", "TCKN", "11111111111"}), ({"1234567890 ", "VKN", "1234567890"})}
                    Dim musteri = Olustur(Satis("sVergiNo", durum(0)), Odeme("NKT", 1)).Element(Cac + "AccountingCustomerParty").Element(Cac + "Party")
                    Dim no = musteri.Element(Cac + "PartyIdentification").Element(Cbc + "ID")
                    Assert.Equal(durum(1), no.Attribute("schemeID").Value)
                    Assert.Equal(durum(2), no.Value)
                    Dim kisi = musteri.Element(Cac + "Person")
                    ' A Person element must appear for TCKN only, carrying the names from sAdi and
                    ' sSoyadi.
                    Assert.Equal(durum(1) = "TCKN", kisi IsNot Nothing)
                    If kisi IsNot Nothing Then Assert.Equal("Ali Kaya", kisi.Element(Cbc + "FirstName").Value & " " & kisi.Element(Cbc + "FamilyName").Value)
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' For store 3, the payment form and code map to the two notes. KKÖ names the cargo company
    ''' from txtCargo, PST names sAciklama as the intermediary, and KPN folds sAciklama into the
    ''' method. HVL with code 5 is card with EFT/HAVALE, and an unknown form gives empty notes.
    ''' Store 1 gets neither note.
    ''' </summary>
    <Theory>
    <InlineData("3", "KKÖ", 1, "KAPIDAODEME", "Yurtiçi Kargo")>
    <InlineData("3", "PST", 1, "ODEMEARACISI", "iyzico")>
    <InlineData("3", "KPN", 1, "DIGER - iyzico", "")>
    <InlineData("3", "HVL", 5, "KREDIKARTI/BANKAKARTI", "EFT/HAVALE")>
    <InlineData("3", "XYZ", 1, "", "")>
    <InlineData("1", "HVL", 1, Nothing, Nothing)>
    Public Sub PaymentMethod_MappedOnlyForTheInternetStore(magaza As String, sekil As String, kod As Integer, odemeSekli As String, araci As String)
        FormThread.Calistir(
            Sub(f)
                f.txtCargo.Text = "Yurtiçi Kargo"
                ' The store code is padded with spaces, so these expectations hold only if
                ' trailing spaces are ignored when the store is checked.
                Dim notlar = Olustur(Satis("sMagaza", magaza & "  "), Odeme(sekil, kod)).Elements(Cbc + "Note").Select(Function(n) n.Value).ToList()
                ' Returns the text after a prefix, or Nothing when no note starts with it. Two
                ' matching notes would make SingleOrDefault throw.
                Dim Bul = Function(onek As String) notlar.Where(Function(n) n.StartsWith(onek)).Select(Function(n) n.Substring(onek.Length)).SingleOrDefault()
                Assert.Equal(odemeSekli, Bul("##internetSatis_odemeSekli#Ödeme Şekli:"))
                Assert.Equal(araci, Bul("##internetSatis_odemeAracisi#Ödeme Aracısı Adı:"))
            End Sub)
    End Sub
End Class
