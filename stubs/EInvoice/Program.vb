' Stand-in for the e-invoice provider's three SOAP services (not the real ones), for running and
' testing the program on a machine without them: an HTTP server on localhost that answers the
' operations the program calls. userService wsLogin checks the user and password it was started
' with and sets a session cookie; every other call needs that session. connectorService
' efaturaKullanicisi answers from the registered-user list (kayitli.txt); belgeGonder and
' EarsivWebService faturaOlustur check the UBL invoice and store it in the output folder.
' Usage: EInvoiceStub [--port 8089] [--user qnbuser] [--password qnbpass] [--list kayitli.txt] [--out out]
Imports System.Net
Imports System.Security
Imports System.Text
Imports System.Xml.Linq

''' <summary>
''' Main reads its flags in pairs and ignores unknown names and a trailing lone flag, then hands
''' each HTTP request to a thread-pool worker running Yanitla. Yanitla takes the first child of the
''' SOAP Body as the operation. wsLogin records a new session id in the concurrent Oturumlar
''' dictionary, and later calls must send that id as the JSESSIONID cookie. Calistir's result is
''' wrapped in an element named after the operation, in the request's namespace; any exception gives
''' a soap:Fault with status 500 instead. Sakla names each stored file by the invoice's trimmed
''' cbc:ID, so a repeated ID overwrites the earlier file.
''' </summary>
Module Program
    Private GirisAdi As String = "qnbuser"
    Private GirisSifresi As String = "qnbpass"
    Private Liste As String = IO.Path.Combine(AppContext.BaseDirectory, "kayitli.txt")
    Private Cikti As String = "out"
    Private ReadOnly Oturumlar As New Concurrent.ConcurrentDictionary(Of String, Boolean)
    Private ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly Cbc As XNamespace = "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2"
    Private ReadOnly Ubl As XNamespace = "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2"

    Sub Main(args As String())
        Dim port = 8089
        For i = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--user" : GirisAdi = args(i + 1)
                Case "--password" : GirisSifresi = args(i + 1)
                Case "--list" : Liste = args(i + 1)
                Case "--out" : Cikti = args(i + 1)
            End Select
        Next
        IO.Directory.CreateDirectory(Cikti)
        Dim dinleyici As New HttpListener
        dinleyici.Prefixes.Add("http://localhost:" & port & "/")
        dinleyici.Start()
        Console.WriteLine("e-invoice stand-in on http://localhost:" & port & "/, invoices in " & IO.Path.GetFullPath(Cikti))
        Do
            Dim baglam = dinleyici.GetContext()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Yanitla(baglam))
        Loop
    End Sub

    Private Sub Yanitla(baglam As HttpListenerContext)
        Dim govde As String, durum = 200
        Try
            Dim istek = XDocument.Load(baglam.Request.InputStream).Root.Element(Soap + "Body").Elements().First()
            Dim islem = istek.Name.LocalName
            Dim oturum = baglam.Request.Cookies("JSESSIONID")
            If islem = "wsLogin" Then
                If CStr(istek.Element("userId")) <> GirisAdi OrElse CStr(istek.Element("password")) <> GirisSifresi Then
                    Throw New ApplicationException("Kullanıcı adı veya şifre hatalı.")
                End If
                Dim yeni = Guid.NewGuid().ToString("N")
                Oturumlar(yeni) = True
                baglam.Response.AppendHeader("Set-Cookie", "JSESSIONID=" & yeni & "; Path=/")
                govde = ""
            ElseIf oturum Is Nothing OrElse Not Oturumlar.ContainsKey(oturum.Value) Then
                Throw New ApplicationException("Oturum açılmamış. Önce wsLogin çağrılmalı.")
            Else
                govde = Calistir(islem, istek)
            End If
            govde = "<ns2:" & islem & "Response xmlns:ns2=""" & istek.Name.NamespaceName & """>" & govde & "</ns2:" & islem & "Response>"
        Catch ex As Exception
            durum = 500
            govde = "<soap:Fault><faultcode>soap:Server</faultcode><faultstring>" & SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>"
        End Try
        Dim bayt = Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" & govde & "</soap:Body></soap:Envelope>")
        baglam.Response.StatusCode = durum
        baglam.Response.ContentType = "text/xml; charset=utf-8"
        baglam.Response.OutputStream.Write(bayt, 0, bayt.Length)
        baglam.Response.Close()
    End Sub

    ''' <summary>The operations that need a session; the answer goes inside the response element.</summary>
    Private Function Calistir(islem As String, istek As XElement) As String
        Select Case islem
            Case "efaturaKullanicisi"
                Dim kayitli = IO.File.ReadAllLines(Liste).Select(Function(s) s.Trim()).Contains(CStr(istek.Element("vergiTcKimlikNo")))
                Return "<return>" & kayitli.ToString().ToLower() & "</return>"
            Case "belgeGonder"
                Dim veri = Convert.FromBase64String(CStr(istek.Element("veri")))
                Dim hash = Convert.ToHexString(System.Security.Cryptography.MD5.HashData(veri))
                If Not hash.Equals(CStr(istek.Element("belgeHash")), StringComparison.OrdinalIgnoreCase) Then Throw New ApplicationException("Belge hash değeri belgeyle uyuşmuyor.")
                Dim no = Sakla(veri)
                If no <> CStr(istek.Element("belgeNo")) Then Throw New ApplicationException("Belge numarası (" & CStr(istek.Element("belgeNo")) & ") faturadaki ID ile (" & no & ") uyuşmuyor.")
                Return "<belgeOid>" & Guid.NewGuid().ToString("N") & "</belgeOid>"
            Case "faturaOlustur"
                Dim girdi = Json.JsonDocument.Parse(CStr(istek.Element("input"))).RootElement
                For Each alan In {"islemId", "vkn"}
                    Dim deger As Json.JsonElement
                    If Not girdi.TryGetProperty(alan, deger) OrElse deger.ToString() = "" Then Throw New ApplicationException("input içinde " & alan & " yok.")
                Next
                Dim fatura = istek.Element("fatura")
                If CStr(fatura.Element("belgeFormati")) <> "UBL" Then Throw New ApplicationException("Belge formatı UBL değil.")
                Sakla(Convert.FromBase64String(CStr(fatura.Element("belgeIcerigi"))))
                Return "<return><resultCode>AE00000</resultCode><resultText>Fatura oluşturuldu.</resultText></return>"
            Case Else
                Throw New ApplicationException(islem & " bu stand-in'de yok.")
        End Select
    End Function

    ''' <summary>Checks that the bytes are a UBL Invoice, stores them under its cbc:ID and returns that ID.</summary>
    Private Function Sakla(veri As Byte()) As String
        Dim belge = XDocument.Parse(Encoding.UTF8.GetString(veri))
        If belge.Root.Name <> Ubl + "Invoice" Then Throw New ApplicationException("Belge bir UBL Invoice değil.")
        Dim no = CStr(belge.Root.Element(Cbc + "ID")).Trim()
        IO.File.WriteAllBytes(IO.Path.Combine(Cikti, no & ".xml"), veri)
        Return no
    End Function
End Module
