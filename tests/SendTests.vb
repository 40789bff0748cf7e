Imports System.Xml.Linq

''' <summary>Fatura Oluştur against both stand-ins that scripts/test.sh starts.</summary>
Public Class SendTests
    ''' <summary>
    ''' Every element lookup below joins one of these two UBL namespaces to a local name, because an
    ''' element name without its namespace would not match anything in the written invoice.
    ''' </summary>
    Private Shared ReadOnly Cbc As XNamespace = "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2"
    Private Shared ReadOnly Cac As XNamespace = "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2"

    ''' <summary>The stand-in's output folder, stubs/out above the test's folder.</summary>
    Private Shared Function Fatura(no As String) As XDocument
        ' Walks upward from the test's base directory until it reaches a folder that contains
        ' "stubs".
        Dim klasor = New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not IO.Directory.Exists(IO.Path.Combine(klasor.FullName, "stubs"))
            klasor = klasor.Parent
        End While
        ' The file is named after the series and the number joined together, so series "EFS" and
        ' number 2026000000001 give EFS2026000000001.xml.
        Dim yol = IO.Path.Combine(klasor.FullName, "stubs", "out", no & ".xml")
        ' Returns Nothing when no file was written, which the wrong-password test uses to show
        ' that nothing was sent.
        Return If(IO.File.Exists(yol), XDocument.Load(yol), Nothing)
    End Function

    ''' <summary>
    ''' Connects to SQL through ErpTests.Baglan, then fills in the provider's login and both series;
    ''' sifre lets a test supply a wrong password.
    ''' </summary>
    Private Shared Sub Hazirla(f As WinnerToQnbEfinans.mainform, Optional sifre As String = "qnbpass")
        ErpTests.Baglan(f)
        f.txtQnbVkn.Text = "1234567801"
        f.txtQnbUser.Text = "qnbuser"
        f.txtQnbPassword.Text = sifre
        f.txtEFSeri.Text = "EFS"
        f.txtEASeri.Text = "EAS"
    End Sub

    Private Shared Sub Sec(f As WinnerToQnbEfinans.mainform, id As String)
        ' Clearing the selection first leaves only the chosen row selected when btnInvoiced is
        ' pressed.
        f.DGV1.ClearSelection()
        ' Column 9 holds the same Id that ErpTests.Listele uses as its key; First throws if that
        ' Id was not listed.
        f.DGV1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(9).Value) = id).Selected = True
    End Sub

    ''' <summary>
    ''' Returns the texts of the root's direct cbc:Note children, in document order.
    ''' </summary>
    Private Shared Function Notlar(belge As XDocument) As String()
        Return belge.Root.Elements(Cbc + "Note").Select(Function(n) n.Value).ToArray()
    End Function

    <Fact>
    Public Sub SalesSlipOfRegisteredBuyer_ArrivesAsEFatura()
        FormThread.Calistir(
            Sub(f)
                Hazirla(f)
                f.numEFNo.Value = 2026000000001D
                ErpTests.Listele(f, #11/3/2026#)
                Sec(f, "111")
                ' The < and & in this text must be escaped to produce valid XML, and the parsed
                ' note is expected to read back unchanged.
                f.txtNote.Text = "Teslimat <kapıda> & imza"
                f.btnInvoiced.PerformClick()
                Dim belge = Fatura("EFS2026000000001")
                Assert.NotNull(belge)
                Assert.Equal("TEMELFATURA", belge.Root.Element(Cbc + "ProfileID").Value)
                Assert.Equal("SATIS", belge.Root.Element(Cbc + "InvoiceTypeCode").Value)
                Assert.Contains("Teslimat <kapıda> & imza", Notlar(belge))
                ' Sending one invoice advances the counter by one.
                Assert.Equal(2026000000002D, f.numEFNo.Value)
                ' Once the slip has been sent, it is no longer listed as unsent.
                Assert.DoesNotContain("111", ErpTests.Listele(f, #11/3/2026#).Keys)
            End Sub)
        ' This runs on a new thread with a fresh form, so it shows that the advanced number was
        ' saved and read back at start.
        FormThread.Calistir(Sub(f) Assert.Equal(2026000000002D, f.numEFNo.Value))
    End Sub

    <Fact>
    Public Sub RetailSaleOfUnregisteredBuyer_ArrivesAsEArsivWithInternetSaleNotes()
        FormThread.Calistir(
            Sub(f)
                Hazirla(f)
                f.txtCargo.Text = "Hızlı Kargo"
                f.txtCargoVkn.Text = "9876543210"
                f.numEANo.Value = 2026000000101D
                ErpTests.Listele(f, #11/3/2026#)
                Sec(f, "211")
                f.btnInvoiced.PerformClick()
                Dim belge = Fatura("EAS2026000000101")
                Assert.NotNull(belge)
                Assert.Equal("EARSIVFATURA", belge.Root.Element(Cbc + "ProfileID").Value)
                ' The cargo name and number entered above show up in these internet-sale notes.
                Assert.Contains("##internetSatis_odemeSekli#Ödeme Şekli:EFT/HAVALE", Notlar(belge))
                Assert.Contains("##internetSatis_gonderiTasiyanAd#Gönderi Taşıyan Kişi Ad:Hızlı Kargo", Notlar(belge))
                Assert.Contains("##internetSatis_gonderiTasiyanKimlikNo#Gönderi Taşıyan Kişi Kimlik No:9876543210", Notlar(belge))
                Assert.Equal(2026000000102D, f.numEANo.Value)
                Assert.DoesNotContain("211", ErpTests.Listele(f, #11/3/2026#).Keys)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReturnSlipOfATcknSeller_ArrivesAsIadeWithTheCompanyAsPerson()
        FormThread.Calistir(
            Sub(f)
                Hazirla(f)
                ' An 11-digit number here replaces the 10-digit one that Hazirla sets.
                f.txtQnbVkn.Text = "12345678901"
                f.numEANo.Value = 2026000000201D
                ErpTests.Listele(f, #11/3/2026#)
                Sec(f, "112")
                f.btnInvoiced.PerformClick()
                Dim belge = Fatura("EAS2026000000201")
                Assert.Equal("IADE", belge.Root.Element(Cbc + "InvoiceTypeCode").Value)
                ' Single also checks that the document holds exactly one PayableAmount, written
                ' with two decimals.
                Assert.Equal("118.00", belge.Root.Descendants(Cbc + "PayableAmount").Single().Value)
                Dim satici = belge.Root.Element(Cac + "AccountingSupplierParty").Element(Cac + "Party").Element(Cac + "Person")
                Assert.Equal("Örnek A.Ş.", satici.Element(Cbc + "FirstName").Value & " " & satici.Element(Cbc + "FamilyName").Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongQnbPassword_ShowsTheProvidersMessageAndSendsNothing()
        FormThread.Calistir(
            Sub(f)
                Hazirla(f, "yanlis")
                f.numEFNo.Value = 2026000000301D
                ErpTests.Listele(f, #11/4/2026#)
                Sec(f, "121")
                f.btnInvoiced.PerformClick()
                ' After a failed login, the provider's message is shown, no file is written, the
                ' counter stays put and the slip is still listed.
                Assert.Contains(FormThread.Mesajlar, Function(m) m.Contains("Kullanıcı adı veya şifre hatalı."))
                Assert.Null(Fatura("EFS2026000000301"))
                Assert.Equal(2026000000301D, f.numEFNo.Value)
                Assert.Contains("121", ErpTests.Listele(f, #11/4/2026#).Keys)
            End Sub)
    End Sub
End Class
