' Stand-in for the ERP's SQL Server (not the real one): a small TDS server on loopback for
' running and testing the program on a machine without SQL Server. It answers PRELOGIN (no
' encryption), LOGIN7, SQL batches and sp_executesql RPC calls, and runs the program's T-SQL,
' turned into SQLite's forms, on SQLite files in its data folder, one file a database. The
' sample database WINNER is made from winner.sql when its file is missing.
' Usage: SqlServerStub [--port 1433] [--user sa] [--password Winner.2026] [--data data]
Imports System.Globalization
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Module Program
    Private GirisAdi As String = "sa"
    Private GirisSifresi As String = "Winner.2026"
    Private VeriKlasoru As String = "data"
    Private ReadOnly Harmanlama As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private Class Baglanti
        Public Akim As NetworkStream
        Public Db As SqliteConnection
    End Class

    Sub Main(args As String())
        Dim port = 1433
        For i = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--user" : GirisAdi = args(i + 1)
                Case "--password" : GirisSifresi = args(i + 1)
                Case "--data" : VeriKlasoru = args(i + 1)
            End Select
        Next
        IO.Directory.CreateDirectory(VeriKlasoru)
        Dim ornek = IO.Path.Combine(VeriKlasoru, "WINNER.db")
        If Not IO.File.Exists(ornek) Then
            Using c As New SqliteConnection("Data Source=" & ornek)
                c.Open()
                Using k = c.CreateCommand()
                    k.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppContext.BaseDirectory, "winner.sql"))
                    k.ExecuteNonQuery()
                End Using
            End Using
        End If
        Dim dinleyici As New TcpListener(IPAddress.Loopback, port)
        dinleyici.Start()
        Console.WriteLine("SQL Server stand-in on 127.0.0.1:" & port & ", data in " & IO.Path.GetFullPath(VeriKlasoru))
        Do
            Dim istemci = dinleyici.AcceptTcpClient()
            Dim t As New Threading.Thread(Sub() Oturum(istemci)) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub

    Private Sub Oturum(istemci As TcpClient)
        Dim b As New Baglanti With {.Akim = istemci.GetStream()}
        Try
            Do
                Dim tip As Byte
                Dim veri = Oku(b.Akim, tip)
                If veri Is Nothing Then Exit Do
                Dim w As New Yazici
                Select Case tip
                    Case &H12 : PreloginYaniti(w)
                    Case &H10 : Giris(b, veri, w)
                    Case &H1
                        Dim bas = BitConverter.ToInt32(veri, 0)
                        Calistir(b, w, Encoding.Unicode.GetString(veri, bas, veri.Length - bas), Nothing, &HFD)
                    Case &H3 : Rpc(b, veri, w)
                    Case Else : Done(w, &H20, 0, &HFD)
                End Select
                Gonder(b.Akim, w.ToArray())
            Loop
        Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is SocketException
        Finally
            If b.Db IsNot Nothing Then b.Db.Dispose()
            istemci.Dispose()
        End Try
    End Sub

    ''' <summary>One client message, the payloads of its packets up to the end-of-message one.</summary>
    Private Function Oku(akim As NetworkStream, ByRef tip As Byte) As Byte()
        Dim ms As New IO.MemoryStream
        Do
            Dim baslik(7) As Byte
            If Not TamOku(akim, baslik) Then Return Nothing
            tip = baslik(0)
            Dim govde(baslik(2) * 256 + baslik(3) - 9) As Byte
            If Not TamOku(akim, govde) Then Return Nothing
            ms.Write(govde, 0, govde.Length)
            If (baslik(1) And 1) = 1 Then Return ms.ToArray()
        Loop
    End Function

    Private Function TamOku(akim As NetworkStream, tampon As Byte()) As Boolean
        Dim okunan = 0
        While okunan < tampon.Length
            Dim n = akim.Read(tampon, okunan, tampon.Length - okunan)
            If n = 0 Then Return False
            okunan += n
        End While
        Return True
    End Function

    ''' <summary>Sends a tabular result in packets of at most 4096 bytes.</summary>
    Private Sub Gonder(akim As NetworkStream, veri As Byte())
        Dim kon = 0, no = 1
        Do
            Dim n = Math.Min(4088, veri.Length - kon)
            Dim son = kon + n >= veri.Length
            Dim p(n + 7) As Byte
            p(0) = 4 : p(1) = If(son, 1, 0) : p(2) = (n + 8) >> 8 : p(3) = (n + 8) And &HFF : p(6) = no And &HFF
            Array.Copy(veri, kon, p, 8, n)
            akim.Write(p, 0, p.Length)
            kon += n : no += 1
            If son Then Exit Do
        Loop
    End Sub

    Private Sub PreloginYaniti(w As Yazici)
        ' VERSION, ENCRYPTION (2: not supported), INSTOPT, THREADID and MARS, then their data.
        Dim boylar = {6, 1, 1, 4, 1}
        Dim ofset = boylar.Length * 5 + 1
        For i = 0 To boylar.Length - 1
            w.B(i) : w.B(ofset >> 8) : w.B(ofset And &HFF) : w.B(0) : w.B(boylar(i))
            ofset += boylar(i)
        Next
        w.B(&HFF)
        w.Bytes({15, 0, 7, 208, 0, 0, 2, 0, 0, 0, 0, 0, 0})
    End Sub

    Private Function Alan(v As Byte(), yer As Integer) As String
        Return Encoding.Unicode.GetString(v, BitConverter.ToUInt16(v, yer), BitConverter.ToUInt16(v, yer + 2) * 2)
    End Function

    Private Sub Giris(b As Baglanti, v As Byte(), w As Yazici)
        Dim kullanici = Alan(v, 40), db = Alan(v, 68)
        ' LOGIN7 hides the password: each byte has its nibbles swapped and is XORed with A5.
        Dim sifre = Encoding.Unicode.GetBytes(Alan(v, 44))
        For i = 0 To sifre.Length - 1
            Dim x = sifre(i) Xor &HA5
            sifre(i) = ((x << 4) Or (x >> 4)) And &HFF
        Next
        ' An empty database name opens master, which in this stub is an empty in-memory SQLite
        ' database. In SQL Server, an empty name means the login's default database, and master
        ' holds the system catalog.
        If db = "" Then db = "master"
        Dim yol = IO.Path.Combine(VeriKlasoru, db & ".db")
        If kullanici <> GirisAdi OrElse Encoding.Unicode.GetString(sifre) <> GirisSifresi Then
            Hata(w, 18456, "Login failed for user '" & kullanici & "'.")
        ElseIf db.ToLower <> "master" AndAlso Not IO.File.Exists(yol) Then
            Hata(w, 4060, "Cannot open database """ & db & """ requested by the login. The login failed.")
        Else
            b.Db = New SqliteConnection(If(db.ToLower = "master", "Data Source=:memory:", "Data Source=" & yol))
            b.Db.Open()
            DegisimBildir(w, 1, db)
            ' The packet size is announced as 4096 whatever size the client asked for, while SQL
            ' Server normally grants the size the client requests in LOGIN7.
            DegisimBildir(w, 4, "4096")
            ' The SQL collation, which the client writes into its string parameters.
            w.B(&HE3) : w.U16(8) : w.B(7) : w.B(5) : w.Bytes(Harmanlama) : w.B(0)
            Dim ack As New Yazici
            ack.B(1) : ack.Bytes({v(7), v(6), v(5), v(4)}) : ack.BVarChar("Microsoft SQL Server") : ack.Bytes({15, 0, 7, 208})
            w.B(&HAD) : w.U16(ack.Uzunluk) : w.Bytes(ack.ToArray())
            Done(w, 0, 0, &HFD)
            Return
        End If
        Done(w, 2, 0, &HFD)
    End Sub

    Private Sub DegisimBildir(w As Yazici, tur As Integer, deger As String)
        Dim e As New Yazici
        e.B(tur) : e.BVarChar(deger) : e.BVarChar("")
        w.B(&HE3) : w.U16(e.Uzunluk) : w.Bytes(e.ToArray())
    End Sub

    Private Sub Hata(w As Yazici, no As Integer, mesaj As String)
        Dim e As New Yazici
        e.I32(no) : e.B(1) : e.B(14) : e.UsVarChar(mesaj) : e.BVarChar("STUB") : e.BVarChar("") : e.I32(1)
        w.B(&HAA) : w.U16(e.Uzunluk) : w.Bytes(e.ToArray())
    End Sub

    Private Sub Done(w As Yazici, durum As Integer, sayi As Long, jeton As Byte)
        w.B(jeton) : w.U16(durum) : w.U16(0) : w.Bytes(BitConverter.GetBytes(sayi))
    End Sub

    ''' <summary>sp_executesql: the statement, the declarations, then the parameters.</summary>
    Private Sub Rpc(b As Baglanti, v As Byte(), w As Yazici)
        Dim i = BitConverter.ToInt32(v, 0)
        Dim adUzunlugu = BitConverter.ToUInt16(v, i) : i += 2
        Dim ad As String
        If adUzunlugu = &HFFFF Then
            ad = If(BitConverter.ToUInt16(v, i) = 10, "sp_executesql", "#" & BitConverter.ToUInt16(v, i)) : i += 2
        Else
            ad = Encoding.Unicode.GetString(v, i, adUzunlugu * 2) : i += adUzunlugu * 2
        End If
        i += 2
        Dim degerler As New List(Of KeyValuePair(Of String, Object))
        While i < v.Length
            Dim pAd = Encoding.Unicode.GetString(v, i + 1, v(i) * 2) : i += 1 + v(i) * 2 + 1
            degerler.Add(New KeyValuePair(Of String, Object)(pAd, Deger(v, i)))
        End While
        ' Any procedure other than sp_executesql fails here with error 2812, which SQL Server
        ' gives only when the procedure does not exist.
        If ad.ToLower <> "sp_executesql" Then
            Hata(w, 2812, "Could not find stored procedure '" & ad & "'.")
            Done(w, 2, 0, &HFE)
            Return
        End If
        ' The declaration string is skipped, and values are bound by name with no conversion to
        ' the declared types, which SQL Server does apply.
        Calistir(b, w, CStr(degerler(0).Value), degerler.Skip(2), &HFF)
        w.B(&H79) : w.I32(0)
        Done(w, 0, 0, &HFE)
    End Sub

    ''' <summary>An RPC parameter's TYPE_INFO and value: the character types, INTN, BITN and DATETIMN.</summary>
    Private Function Deger(v As Byte(), ByRef i As Integer) As Object
        Dim tip = v(i) : i += 1
        Select Case tip
            Case &HE7, &HEF, &HA7, &HAF
                Dim enUzun = BitConverter.ToUInt16(v, i) : i += 7
                Dim bayt As New IO.MemoryStream
                If enUzun = &HFFFF Then
                    If BitConverter.ToInt64(v, i) = -1 Then i += 8 : Return DBNull.Value
                    i += 8
                    Do
                        Dim parca = BitConverter.ToInt32(v, i) : i += 4
                        If parca = 0 Then Exit Do
                        bayt.Write(v, i, parca) : i += parca
                    Loop
                Else
                    Dim uzunluk = BitConverter.ToUInt16(v, i) : i += 2
                    If uzunluk = &HFFFF Then Return DBNull.Value
                    bayt.Write(v, i, uzunluk) : i += uzunluk
                End If
                Return If(tip = &HE7 OrElse tip = &HEF, Encoding.Unicode, Encoding.Latin1).GetString(bayt.ToArray())
            Case &H63
                i += 4 + 5
                Dim gosterge = v(i) : i += 1
                If gosterge = 0 Then Return DBNull.Value
                i += gosterge + 8
                Dim uzunluk = BitConverter.ToInt32(v, i) : i += 4
                Dim s = Encoding.Unicode.GetString(v, i, uzunluk) : i += uzunluk
                Return s
            Case &H26, &H68
                Dim uzunluk = v(i + 1) : i += 2
                Dim sonuc As Long = 0
                For k = uzunluk - 1 To 0 Step -1
                    sonuc = (sonuc << 8) Or v(i + k)
                Next
                i += uzunluk
                If uzunluk = 0 Then Return DBNull.Value
                If uzunluk = 4 Then Return CLng(BitConverter.ToInt32(BitConverter.GetBytes(sonuc), 0))
                Return sonuc
            Case &H6F
                Dim uzunluk = v(i + 1) : i += 2
                If uzunluk = 0 Then Return DBNull.Value
                Dim t = New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(v, i)).AddMilliseconds(BitConverter.ToUInt32(v, i + 4) * 10 / 3)
                i += uzunluk
                Return t.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            Case Else
                Throw New NotSupportedException("parameter type " & tip)
        End Select
    End Function

    ''' <summary>The T-SQL that the program sends, in SQLite's forms.</summary>
    Public Function Cevir(sql As String) As String
        Dim m = Regex.Match(sql, "^\s*set\s+dateformat\s+dmy\s*", RegexOptions.IgnoreCase)
        If m.Success Then
            sql = sql.Substring(m.Length)
            sql = Regex.Replace(sql, "'(\d{1,2})[./-](\d{1,2})[./-](\d{4})(?:\s+(\d{1,2}):(\d{2})(?::(\d{2}))?)?'",
                Function(x) String.Format("'{0}-{1:00}-{2:00} {3:00}:{4:00}:{5:00}'", x.Groups(3).Value, CInt(x.Groups(2).Value), CInt(x.Groups(1).Value), Val(x.Groups(4).Value), Val(x.Groups(5).Value), Val(x.Groups(6).Value)))
        End If
        sql = Regex.Replace(sql, "with\s*\(\s*nolock\s*\)", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "convert\s*\(\s*nvarchar\s*,\s*([^)]*)\)", "cast($1 as text)", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\blen\s*\(", "length(", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "(?<=[)'])\s*\+\s*(?=rtrim\s*\(|')", "||", RegexOptions.IgnoreCase)
        Return sql
    End Function

    Private Sub Calistir(b As Baglanti, w As Yazici, sql As String, parametreler As IEnumerable(Of KeyValuePair(Of String, Object)), jeton As Byte)
        Try
            Dim metin = Cevir(sql)
            Using k = b.Db.CreateCommand()
                ' sp_helpdb gives only a name column here: master plus one row per .db file. SQL
                ' Server instead returns several columns for each database.
                If Regex.IsMatch(metin, "^\s*exec\s+sp_helpdb\s*$", RegexOptions.IgnoreCase) Then
                    metin = "select 'master' as name" & String.Concat(IO.Directory.GetFiles(VeriKlasoru, "*.db").Select(Function(f) " union all select '" & IO.Path.GetFileNameWithoutExtension(f).Replace("'", "''") & "'"))
                End If
                k.CommandText = metin
                If parametreler IsNot Nothing Then
                    For Each p In parametreler
                        k.Parameters.AddWithValue(p.Key, p.Value)
                    Next
                End If
                ' Only text that starts with select returns rows here. SQL Server also returns
                ' result sets from batches where a select follows other statements.
                If Regex.IsMatch(metin, "^\s*select", RegexOptions.IgnoreCase) Then
                    Using r = k.ExecuteReader()
                        Sonuc(w, r)
                    End Using
                    Done(w, &H10, w.SatirSayisi, jeton)
                Else
                    Done(w, &H10, k.ExecuteNonQuery(), jeton)
                End If
            End Using
        Catch ex As Exception
            Console.WriteLine(ex.Message & " (" & sql & ")")
            ' Every failure becomes error 50000 with severity 14, where SQL Server reports each
            ' error with its own number and severity.
            Hata(w, 50000, ex.Message)
            Done(w, 2, 0, jeton)
        End Try
    End Sub

    ''' <summary>COLMETADATA and ROWs. A declared column type decides the TDS type; an
    ''' expression's type comes from its values.</summary>
    Private Sub Sonuc(w As Yazici, r As SqliteDataReader)
        Dim n = r.FieldCount
        Dim satirlar As New List(Of Object())
        Dim turler(n - 1) As String
        While r.Read()
            Dim s(n - 1) As Object
            r.GetValues(s)
            If satirlar.Count = 0 Then
                For c = 0 To n - 1
                    turler(c) = r.GetDataTypeName(c).ToUpper
                Next
            End If
            satirlar.Add(s)
        End While
        For c = 0 To n - 1
            If turler(c) Is Nothing OrElse {"INTEGER", "REAL", "TEXT", "BLOB"}.Contains(turler(c)) Then
                Dim degerler = satirlar.Select(Function(s) s(c)).Where(Function(d) Not IsDBNull(d)).ToList()
                turler(c) = If(degerler.Count = 0 OrElse degerler.Any(Function(d) TypeOf d Is String), "NVARCHAR",
                            If(degerler.Any(Function(d) TypeOf d Is Double), "MONEY", "INT"))
            End If
            ' Decimal and numeric columns reach the client as money with four decimal places,
            ' where SQL Server sends them as decimal with their own precision and scale.
            turler(c) = If(turler(c).Contains("INT"), "INT", If(turler(c).Contains("BIT"), "BIT",
                        If(turler(c).Contains("MONEY") OrElse turler(c).Contains("DEC") OrElse turler(c).Contains("NUM"), "MONEY",
                        If(turler(c).Contains("DATE"), "DATETIME", "NVARCHAR"))))
        Next
        w.B(&H81) : w.U16(n)
        For c = 0 To n - 1
            w.I32(0) : w.U16(1)
            Select Case turler(c)
                Case "INT" : w.B(&H26) : w.B(4)
                Case "BIT" : w.B(&H68) : w.B(1)
                Case "MONEY" : w.B(&H6E) : w.B(8)
                Case "DATETIME" : w.B(&H6F) : w.B(8)
                Case Else : w.B(&HE7) : w.U16(8000) : w.Bytes(Harmanlama)
            End Select
            w.BVarChar(r.GetName(c))
        Next
        For Each s In satirlar
            w.B(&HD1)
            For c = 0 To n - 1
                Dim d = s(c)
                If turler(c) = "NVARCHAR" Then
                    If IsDBNull(d) Then
                        w.U16(&HFFFF)
                    Else
                        Dim bayt = Encoding.Unicode.GetBytes(Convert.ToString(d, CultureInfo.InvariantCulture))
                        w.U16(bayt.Length) : w.Bytes(bayt)
                    End If
                ElseIf IsDBNull(d) Then
                    w.B(0)
                Else
                    Select Case turler(c)
                        Case "INT" : w.B(4) : w.I32(Convert.ToInt32(d))
                        Case "BIT" : w.B(1) : w.B(If(Convert.ToInt64(d) <> 0, 1, 0))
                        Case "MONEY"
                            Dim m = CLng(Decimal.Round(Convert.ToDecimal(d, CultureInfo.InvariantCulture) * 10000D))
                            w.B(8) : w.I32(CInt(m >> 32)) : w.Bytes(BitConverter.GetBytes(CUInt(m And &HFFFFFFFFL)))
                        Case "DATETIME"
                            Dim t = DateTime.Parse(CStr(d), CultureInfo.InvariantCulture)
                            w.B(8) : w.I32((t.Date - New DateTime(1900, 1, 1)).Days)
                            w.Bytes(BitConverter.GetBytes(CUInt(Math.Round(t.TimeOfDay.TotalMilliseconds * 0.3))))
                    End Select
                End If
            Next
        Next
        w.SatirSayisi = satirlar.Count
    End Sub

    Private Class Yazici
        Private ReadOnly ms As New IO.MemoryStream
        Public SatirSayisi As Long
        Public ReadOnly Property Uzunluk As Integer
            Get
                Return CInt(ms.Length)
            End Get
        End Property
        Public Sub B(x As Integer)
            ms.WriteByte(CByte(x And &HFF))
        End Sub
        Public Sub U16(x As Integer)
            B(x) : B(x >> 8)
        End Sub
        Public Sub I32(x As Integer)
            Bytes(BitConverter.GetBytes(x))
        End Sub
        Public Sub Bytes(x As Byte())
            ms.Write(x, 0, x.Length)
        End Sub
        Public Sub BVarChar(s As String)
            B(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
        End Sub
        Public Sub UsVarChar(s As String)
            U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
        End Sub
        Public Function ToArray() As Byte()
            Return ms.ToArray()
        End Function
    End Class
End Module
