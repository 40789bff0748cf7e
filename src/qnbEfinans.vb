Module qnbEfinans
    ''' <summary>
    ''' Lines of a slip or of a retail sale, with the item code, name, colour and size that
    ''' LinesCreateXml writes. The caller appends the key condition.
    ''' </summary>
    Private Const SatirSorgu As String = "select tbStok.sKodu, tbStok.sAciklama as sAciklama1, coalesce(tbRenk.sRenkAdi,'') as RenkAdi, tbStok.sBeden, " & _
                    "tbStokFisiDetayi.lGirisMiktar1, tbStokFisiDetayi.lCikisMiktar1, tbStokFisiDetayi.lGirisTutar, tbStokFisiDetayi.lCikisTutar, " & _
                    "tbStokFisiDetayi.lBrutFiyat, tbStokFisiDetayi.lBrutTutar, tbStokFisiDetayi.lIskontoTutari, tbStokFisiDetayi.nKdvOrani " & _
                    "from tbStokFisiDetayi inner join tbStok on tbStokFisiDetayi.nStokID=tbStok.nStokID left join tbRenk on tbStok.sRenk=tbRenk.sRenk where "

    ''' <summary>
    ''' Sends one listed row: a retail sale (FisTipi P, KR, K, KS or KVF, id = nAlisVerisID) or a
    ''' slip (id = nStokFisiID). A registered e-Fatura user gets an e-Fatura from the EF series,
    ''' anyone else an e-Arşiv from the EA series. The cargo name and VKN reach the invoice
    ''' through CreateXml_P, which reads the same form fields. Only an accepted invoice marks
    ''' the row and advances its number; a refusal shows the provider's message.
    ''' </summary>
    Public Sub Gonder(id As String, fisTipi As String, note As String, cargo As String, cargoVkn As String)
        Dim conn As New SqlClient.SqlConnection(GerenalData.connString())
        Dim perakende As Boolean = Array.IndexOf(New String() {"P", "KR", "K", "KS", "KVF"}, fisTipi) >= 0
        Dim fb As DataRow, klm As DataTable, odm As DataTable = Nothing
        If perakende Then
            fb = GerenalData.GDRow("select * from tbAlisVeris, tbMusteri where tbAlisVeris.nMusteriID=tbMusteri.nMusteriID and tbAlisVeris.nAlisVerisID=@id", conn, New SqlClient.SqlParameter("@id", id))
            klm = GerenalData.GDTable(SatirSorgu & "tbStokFisiDetayi.nAlisVerisID=@id", conn, New SqlClient.SqlParameter("@id", id))
            odm = GerenalData.GDTable("select * from tbOdeme where nAlisVerisID=@id", conn, New SqlClient.SqlParameter("@id", id))
        Else
            fb = GerenalData.GDRow("select * from tbStokFisiMaster, tbFirma where tbStokFisiMaster.nFirmaID=tbFirma.nFirmaID and tbStokFisiMaster.nStokFisiID=@id", conn, New SqlClient.SqlParameter("@id", id))
            klm = GerenalData.GDTable(SatirSorgu & "tbStokFisiDetayi.nStokFisiID=@id", conn, New SqlClient.SqlParameter("@id", id))
        End If
        If fb Is Nothing Then Exit Sub
        Dim genel As DataRow = GerenalData.GDRow("select * from tbParamGenel", conn)

        Dim connector As New tr.com.efinans.connector.connectorService
        connector.CookieContainer = mainform.login.CookieContainer
        Dim efatura As Boolean
        Try
            efatura = connector.efaturaKullanicisi(RTrim(fb("sVergiNo")))
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Dim UUID As String = Guid.NewGuid.ToString
        ' The number fields hold the year and the nine-digit sequence: ABC + 2026000000001.
        Dim InvoiceNumber As String = IIf(efatura, mainform.txtEFSeri.Text & mainform.numEFNo.Value, mainform.txtEASeri.Text & mainform.numEANo.Value)
        Dim Senaryo As String = IIf(efatura, "TEMELFATURA", "EARSIVFATURA")
        Dim xml As String
        If perakende Then
            xml = CreateXML.CreateXml_P(fb, odm, klm, UUID, InvoiceNumber, Senaryo, genel)
        Else
            xml = CreateXML.CreateXml_S(fb, klm, UUID, InvoiceNumber, Senaryo, genel)
        End If
        ' The note is one more cbc:Note, which the UBL sequence places before DocumentCurrencyCode.
        If note <> "" Then xml = xml.Replace("<cbc:DocumentCurrencyCode>", "<cbc:Note>" & System.Security.SecurityElement.Escape(note) & "</cbc:Note>    <cbc:DocumentCurrencyCode>")
        Dim veri() As Byte = System.Text.Encoding.UTF8.GetBytes(xml)

        Try
            If efatura Then
                Dim hash As String = BitConverter.ToString(System.Security.Cryptography.MD5.Create().ComputeHash(veri)).Replace("-", "")
                connector.belgeGonder(mainform.txtQnbVkn.Text, "FATURA_UBL", InvoiceNumber, veri, hash, "application/xml", "3.0")
            Else
                Dim earsiv As New tr.com.efinans.earsivconnector.EarsivWebService
                earsiv.CookieContainer = mainform.login.CookieContainer
                Dim belge As New tr.com.efinans.earsivconnector.belge
                belge.belgeFormati = tr.com.efinans.earsivconnector.belgeFormatiEnum.UBL
                belge.belgeFormatiSpecified = True
                belge.belgeIcerigi = veri
                Dim sonuc As tr.com.efinans.earsivconnector.earsivServiceResult = Nothing
                earsiv.faturaOlustur("{""islemId"":""" & UUID & """,""vkn"":""" & mainform.txtQnbVkn.Text & """,""sube"":""DFLT"",""kasa"":""DFLT"",""numaraVerilsinMi"":0}", belge, sonuc)
                If sonuc.resultCode <> "AE00000" Then
                    MsgBox(sonuc.resultText)
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        If perakende Then
            If Not GerenalData.GetSqlBuild(GerenalData.connString(), "update tbAlisVerisEFatura set ID=@uuid, bGonderildi=1 where nAlisVerisID=@id", New SqlClient.SqlParameter("@uuid", UUID), New SqlClient.SqlParameter("@id", id)) Then
                GerenalData.GetSqlBuild(GerenalData.connString(), "insert into tbAlisVerisEFatura (nAlisVerisID, ID, bGonderildi) values (@id, @uuid, 1)", New SqlClient.SqlParameter("@uuid", UUID), New SqlClient.SqlParameter("@id", id))
            End If
        Else
            GerenalData.GetSqlBuild(GerenalData.connString(), "insert into tbStokFisiMasterEfatura (nStokFisiID, ID) values (@id, @uuid)", New SqlClient.SqlParameter("@uuid", UUID), New SqlClient.SqlParameter("@id", id))
        End If
        If efatura Then
            mainform.numEFNo.Value += 1
            SaveSetting(Application.ProductName, "setting", "EFNo", mainform.numEFNo.Value)
        Else
            mainform.numEANo.Value += 1
            SaveSetting(Application.ProductName, "setting", "EANo", mainform.numEANo.Value)
        End If
    End Sub
End Module
