''' <summary>
''' The database list, the Hareket Tipi and Depo lists and Listele, against the SQL Server
''' stand-in that scripts/test.sh starts.
''' </summary>
Public Class ErpTests
    Public Shared Sub Baglan(f As WinnerToQnbEfinans.mainform, Optional sifre As String = "Winner.2026")
        f.txtSqlServer.Text = "127.0.0.1"
        f.txtSqlUser.Text = "sa"
        f.txtSqlPassword.Text = sifre
        f.cmbDatabase.Text = "WINNER"
    End Sub

    ''' <summary>Presses Listele for one movement type, one day and a warehouse; returns Id → Kdv.</summary>
    Public Shared Function Listele(f As WinnerToQnbEfinans.mainform, gun As Date, Optional depo As String = "") As Dictionary(Of String, Decimal)
        f.TabControl1.SelectedTab = f.tpGenel
        f.cmbHT.Text = "SAT"
        f.cmbDepo.Text = depo
        f.dtpFirst.Value = gun
        f.dtpLast.Value = gun
        f.btnRefresh.PerformClick()
        Return CType(f.DGV1.DataSource, DataTable).Rows.Cast(Of DataRow).ToDictionary(Function(r) CStr(r(9)), Function(r) CDec(r("Kdv")))
    End Function

    <Fact>
    Public Sub DatabaseDropDown_ListsTheServersDatabases()
        FormThread.Calistir(
            Sub(f)
                Baglan(f)
                FormThread.Tetikle(f.cmbDatabase, "OnDropDown")
                Assert.Contains("WINNER", f.cmbDatabase.Items.Cast(Of Object).Select(Function(x) CStr(x)))
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongSqlPassword_ShowsTheServersMessage()
        FormThread.Calistir(
            Sub(f)
                Baglan(f, "yanlis")
                FormThread.Tetikle(f.cmbDatabase, "OnDropDown")
                Assert.Empty(f.cmbDatabase.Items)
                Assert.Contains(FormThread.Mesajlar, Function(m) m.StartsWith("Login failed for user 'sa'."))
            End Sub)
    End Sub

    <Fact>
    Public Sub MovementTypeAndWarehouseDropDowns_ListTheirRows()
        FormThread.Calistir(
            Sub(f)
                Baglan(f)
                FormThread.Tetikle(f.cmbHT, "OnDropDown")
                FormThread.Tetikle(f.cmbDepo, "OnDropDown")
                Assert.Equal({"SAT", "IAD"}, f.cmbHT.Items.Cast(Of Object).Select(Function(x) CStr(x)).ToArray())
                Assert.Equal({"1", "3"}, f.cmbDepo.Items.Cast(Of Object).Select(Function(x) CStr(x)).ToArray())
            End Sub)
    End Sub

    ''' <summary>
    ''' Sales slips 101 (VAT in slot 1) and 102 (slots 2 and 5), return slip 103, retail sales 201
    ''' and 203 (slot 4; its tbAlisVerisEFatura row is unsent). Not listed: 104 (in
    ''' tbStokFisiMasterEfatura), 105 (another movement type), 106 (another day), 202 (sent).
    ''' </summary>
    <Fact>
    Public Sub Listele_ShowsTheUnsentRowsWithTheirVatInAnyCulture()
        FormThread.Calistir(
            Sub(f)
                Baglan(f)
                Dim liste = Listele(f, #11/2/2026#)
                Assert.Equal({"101", "102", "103", "201", "203"}, liste.Keys.OrderBy(Function(k) k).ToArray())
                Assert.Equal(36D, liste("101"))
                Assert.Equal(20D, liste("102"))
                Assert.Equal(-18D, liste("103"))
                Assert.Equal(18D, liste("201"))
                Assert.Equal(9D, liste("203"))
                Assert.Equal({"102", "201"}, Listele(f, #11/2/2026#, "3").Keys.OrderBy(Function(k) k).ToArray())
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                Assert.Equal({"101", "102", "103", "201", "203"}, Listele(f, #11/2/2026#).Keys.OrderBy(Function(k) k).ToArray())
            End Sub)
    End Sub
End Class
