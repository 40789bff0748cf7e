' Lists not-yet-sent invoices from an ERP SQL Server database in a grid and submits the selected
' ones through an e-invoice web service. Connection, service and invoice-series settings are saved
' with SaveSetting and restored in the form's Load handler. The database, movement-type and
' warehouse dropdowns query the server each time they open, using the credentials typed on the
' form, while the invoice list query uses GerenalData.connString(). Sending logs in once, then
' passes each selected row's record id and slip type to qnbEfinans.Gonder.
Imports System.Net
Public Class mainform
    ''' <summary>
    ''' Public field holding the web-service proxy; btnInvoiced_Click gives it a new CookieContainer
    ''' and logs in with it before sending.
    ''' </summary>
    Public login = New tr.com.efinans.userservice.userService

    Private Sub NebimdenListe()
        ' Clearing the data source and column count drops the previous columns before the new
        ' table is bound.
        DGV1.DataSource = Nothing
        DGV1.ColumnCount = 0
        Dim veri As New DataSet
        ' Three UNION ALL branches feed one grid, so each must return ten columns in the same
        ' order. Column 0 (slip type) and column 9 (record id) are read by btnInvoiced_Click.
        ' Branch one takes FS/HS/KF/MF slips with positive net and nGirisCikis >= 3. Branch two
        ' takes FA/HA/KGF slips with negative net and nGirisCikis >= 2. Both skip slips already
        ' listed in tbStokFisiMasterEfatura. Branch three takes retail sales that have no
        ' e-invoice row, or whose row is unsent or has an ID shorter than 10 characters. Quotes in
        ' the combo texts are doubled, and an empty warehouse adds no filter.
        Dim sorgu = "select sFisTipi as [FisTipi], rtrim(tbFirma.sAciklama) as [Alıcı Unvan],rtrim(tbFirma.sVergiNo) as [Alıcı V.K.N], " & _
                    "dteFisTarihi as [Fatura Tarihi],lfisno as [Fatura No], lNetTutar as Tutar,lkdv1+lkdv2+lkdv3+lkdv4+lkdv5 as Kdv, sAciklama4 as [Belge Anahtarı],sAciklama1 as [Açıklama]," & _
                    "convert(nvarchar,tbStokFisiMaster.nStokFisiID) as nStokFisiID " & _
                    " from tbStokFisiMaster with(nolock), tbstokFisiAciklamasi with(nolock),tbFirma with(nolock) " & _
                    " where tbStokFisiMaster.nStokFisiID=tbStokFisiAciklamasi.nStokFisiID and tbStokFisiMaster.nFirmaID=tbFirma.nFirmaID " & _
                    " and tbStokFisiMaster.nStokFisiID not in (select nStokFisiId from tbStokFisiMasterEfatura with(nolock))" & _
                    " and sHareketTipi = '" & Replace(cmbHT.Text, "'", "''") & "' and sFisTipi in ('FS','HS','KF','MF') AND lNetTutar>0 and nGirisCikis >= 3 " & _
                    "  and dtefisTarihi between @ilk and @son " & IIf(cmbDepo.Text <> "", " and tbStokFisiMaster.sDepo='" & Replace(cmbDepo.Text, "'", "''") & "' ", " ") & " " & _
                    " union all " & _
                    "select sFisTipi as [FisTipi], rtrim(tbFirma.sAciklama) as [Alıcı Unvan],rtrim(tbFirma.sVergiNo) as [Alıcı V.K.N], " & _
                    "dteFisTarihi as [Fatura Tarihi],lfisno as [Fatura No], lNetTutar as Tutar,lkdv1+lkdv2+lkdv3+lkdv4+lkdv5 as Kdv, sAciklama4 as [Belge Anahtarı],sAciklama1 as [Açıklama]," & _
                    "convert(nvarchar,tbStokFisiMaster.nStokFisiID) as nStokFisiID " & _
                    " from tbStokFisiMaster with(nolock), tbstokFisiAciklamasi with(nolock),tbFirma with(nolock) " & _
                    " where tbStokFisiMaster.nStokFisiID=tbStokFisiAciklamasi.nStokFisiID and tbStokFisiMaster.nFirmaID=tbFirma.nFirmaID" & _
                    " and tbStokFisiMaster.nStokFisiID not in (select nStokFisiId from tbStokFisiMasterEfatura with(nolock)) " & _
                    " and sHareketTipi = '" & Replace(cmbHT.Text, "'", "''") & "' and sFisTipi in ('FA','HA','KGF') AND lNetTutar<0 and nGirisCikis >= 2 and dtefisTarihi between @ilk and @son" & " " & IIf(cmbDepo.Text <> "", " and tbStokFisiMaster.sDepo='" & Replace(cmbDepo.Text, "'", "''") & "' ", " ") & " " & _
                    " union all " & _
                    "select sFisTipi as [FisTipi], rtrim(tbMusteri.sAdi)+' '+rtrim(tbMusteri.sSoyAdi) as [Alıcı Ünvani],rtrim(tbMusteri.sVergiNo) as [Alıcı V.K.N], " & _
                    "dteFaturaTarihi as [Fatura Tarihi],lfaturano as [Fatura No], case when lVadeFarki>0 then lVadeFarki else lNetTutar end  as Tutar,case when lVadeFarki>0 then lVadeKdv else lkdv1+lkdv2+lkdv3+lkdv4+lkdv5 end  as Kdv,'','',tbAlisveris.nAlisVerisID " & _
                    "from tbAlisVeris with(nolock), tbMusteri with(nolock) " & _
                     " where tbAlisVeris.nMusteriID=tbMusteri.nMusteriID " & _
                     " and sHareketTipi = '" & Replace(cmbHT.Text, "'", "''") & "' and sFisTipi in ('P','KR','K','KS','KVF') AND (lNetTutar>0 or lVadeFarki>0) and dteFaturaTarihi  between @ilk and @son" & " " & IIf(cmbDepo.Text <> "", " and tbAlisVeris.sMagaza='" & Replace(cmbDepo.Text, "'", "''") & "' ", " ") & " " & _
                    " and ( nAlisVerisID in (select nAlisVerisID from tbAlisVerisEFatura with(nolock) where bGonderildi=0 or len(ID)<10 ) or nAlisVerisID not in (select nAlisVerisID from tbAlisVerisEFatura with(nolock)))"
        ' The date bounds are passed as parameters, and .Date strips the time so both bounds fall
        ' at midnight.
        veri = GerenalData.GetDataSetFromAdapter(veri, GerenalData.connString(), sorgu, New SqlClient.SqlParameter("@ilk", dtpFirst.Value.Date), New SqlClient.SqlParameter("@son", dtpLast.Value.Date))
        ' The query returns one result set, so only the first table is bound.
        DGV1.DataSource = veri.Tables(0)
    End Sub
#Region "ERP Ayarları"

    Private Sub cmbDatabase_DropDown(sender As Object, e As EventArgs) Handles cmbDatabase.DropDown
        cmbDatabase.Items.Clear()
        Dim veri As New DataSet
        ' Connects to the Master database with the typed server, user and password, not the saved
        ' ones. sp_helpdb returns one row per database, with its name in the "name" column.
        veri = GerenalData.GetDataSetFromAdapter(veri, "Server=" + txtSqlServer.Text + ";Database='Master';User Id=" + txtSqlUser.Text + ";Password=" + txtSqlPassword.Text + ";", "exec sp_helpdb")
        ' This handler starts only after the query has run, so a failed connection still raises;
        ' only errors inside the loop are skipped.
        On Error Resume Next
        For Each Dr As DataRow In veri.Tables(0).Rows
            cmbDatabase.Items.Add(Dr("name"))
        Next
    End Sub
    ''' <summary>
    ''' Values go to the per-user application settings under section "setting", keyed by product
    ''' name; mainform_Load reads back the same keys.
    ''' </summary>
    Private Sub btnSqlSave_Click(sender As Object, e As EventArgs) Handles btnSqlSave.Click
        SaveSetting(Application.ProductName, "setting", "SqlServer", txtSqlServer.Text)
        SaveSetting(Application.ProductName, "setting", "SqlUser", txtSqlUser.Text)
        SaveSetting(Application.ProductName, "setting", "SqlPassword", txtSqlPassword.Text)
        SaveSetting(Application.ProductName, "setting", "SqlDatabase", cmbDatabase.Text)
        MsgBox("Sql Bilgileri Kayıt Edildi")
    End Sub

    Private Sub mainform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtSqlServer.Text = GetSetting(Application.ProductName, "setting", "SqlServer")
        txtSqlUser.Text = GetSetting(Application.ProductName, "setting", "SqlUser")
        txtSqlPassword.Text = GetSetting(Application.ProductName, "setting", "SqlPassword")
        cmbDatabase.Text = GetSetting(Application.ProductName, "setting", "SqlDatabase")
        txtQnbVkn.Text = GetSetting(Application.ProductName, "setting", "QnbVkn")
        txtQnbUser.Text = GetSetting(Application.ProductName, "setting", "QnbUser")
        txtQnbPassword.Text = GetSetting(Application.ProductName, "setting", "QnbPassword")
        txtEFSeri.Text = GetSetting(Application.ProductName, "setting", "EFSeri")
        ' The current designer value is the default, so the first run keeps it; the stored string
        ' is converted to the numeric value.
        numEFNo.Value=GetSetting(Application.ProductName, "setting", "EFNo", numEFNo.Value)
        txtEASeri.Text = GetSetting(Application.ProductName, "setting", "EASeri")
        numEANo.Value = GetSetting(Application.ProductName, "setting", "EANo", numEANo.Value)
        txtCargo.Text = GetSetting(Application.ProductName, "setting", "Cargo")
        txtCargoVkn.Text = GetSetting(Application.ProductName, "setting", "CargoVkn")
        ' Both pickers start at today, so the first listing covers a single day.
        dtpFirst.Value = Now
        dtpLast.Value = Now
    End Sub
#End Region
#Region "QNB Efinans Ayarları"
    Private Sub btnQnbSave_Click(sender As Object, e As EventArgs) Handles btnQnbSave.Click
        SaveSetting(Application.ProductName, "setting", "QnbVkn", txtQnbVkn.Text)
        SaveSetting(Application.ProductName, "setting", "QnbUser", txtQnbUser.Text)
        SaveSetting(Application.ProductName, "setting", "QnbPassword", txtQnbPassword.Text)
        SaveSetting(Application.ProductName, "setting", "EFSeri", txtEFSeri.Text)
        ' Numeric counters are stored as text and converted back when mainform_Load reads them.
        SaveSetting(Application.ProductName, "setting", "EFNo", numEFNo.Value)
        SaveSetting(Application.ProductName, "setting", "EASeri", txtEASeri.Text)
        SaveSetting(Application.ProductName, "setting", "EANo", numEANo.Value)
        MsgBox("Qnb Efinans Bilgileri Kayıt Edildi")
    End Sub
    Private Sub cmbHT_DropDown(sender As Object, e As EventArgs) Handles cmbHT.DropDown
        cmbHT.Items.Clear()
        Dim veri As New DataSet
        ' Uses the chosen database and keeps only movement types whose bIkinciFormmu is 0; the
        ' selected text filters the invoice query.
        veri = GerenalData.GetDataSetFromAdapter(veri, "Server=" + txtSqlServer.Text + ";Database=" + cmbDatabase.Text + ";User Id=" + txtSqlUser.Text + ";Password=" + txtSqlPassword.Text + ";", "Select * from tbHareketTipi where bIkinciFormmu=0")
        On Error Resume Next
        For Each Dr As DataRow In veri.Tables(0).Rows
            cmbHT.Items.Add(Dr("sHareketTipi"))
        Next
    End Sub
    Private Sub cmbDepo_DropDown(sender As Object, e As EventArgs) Handles cmbDepo.DropDown
        cmbDepo.Items.Clear()
        Dim veri As New DataSet
        ' Lists every warehouse; choosing one limits slips by sDepo and retail sales by sMagaza.
        veri = GerenalData.GetDataSetFromAdapter(veri, "Server=" + txtSqlServer.Text + ";Database=" + cmbDatabase.Text + ";User Id=" + txtSqlUser.Text + ";Password=" + txtSqlPassword.Text + ";", "Select * from tbDepo ")
        On Error Resume Next
        For Each Dr As DataRow In veri.Tables(0).Rows
            cmbDepo.Items.Add(Dr("sDepo"))
        Next
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' Rebuilds the grid from the current movement type, warehouse and date range.
        NebimdenListe()
    End Sub

    Private Sub btnInvoiced_Click(sender As Object, e As EventArgs) Handles btnInvoiced.Click
        ' Keep track of our cookies...
        login.CookieContainer = New CookieContainer()
        Try
            ' A failed login shows the exception text and stops before any invoice is sent.
            login.wsLogin(txtQnbUser.Text, txtQnbPassword.Text, "tr")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Only selected rows are sent, in selection order. Every row gets the same note, cargo
        ' name and cargo tax number.
        For Each Row As DataGridViewRow In DGV1.SelectedRows
            qnbEfinans.Gonder(RTrim(Row.Cells(9).Value), RTrim(Row.Cells(0).Value), txtNote.Text, txtCargo.Text, txtCargoVkn.Text)
        Next
    End Sub
#End Region

    Private Sub txtCargoVkn_LostFocus(sender As Object, e As EventArgs) Handles txtCargoVkn.LostFocus
        ' The cargo fields are saved when they lose focus, because neither save button stores
        ' them.
        SaveSetting(Application.ProductName, "setting", "CargoVkn", txtCargoVkn.Text)
    End Sub
    Private Sub txtCargo_LostFocus(sender As Object, e As EventArgs) Handles txtCargo.LostFocus
        SaveSetting(Application.ProductName, "setting", "Cargo", txtCargo.Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Runs the same save as the service settings button.
        btnQnbSave_Click(sender, e)
    End Sub
End Class
