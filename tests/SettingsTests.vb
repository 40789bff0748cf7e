''' <summary>What the window saves is read back by the next start.</summary>
Public Class SettingsTests
    <Fact>
    Public Sub ErpKaydet_NextStartShowsSqlSettings()
        ' The first run saves the settings and the second run starts a new form, so the second
        ' run's checks show what was read back at start.
        FormThread.Calistir(
            Sub(f)
                f.TabControl1.SelectedTab = f.tpErp
                ' A server given with a comma and port is saved exactly as typed.
                f.txtSqlServer.Text = "127.0.0.1,1433"
                f.txtSqlUser.Text = "sa"
                f.txtSqlPassword.Text = "Gizli.1"
                f.cmbDatabase.Text = "WINNER"
                f.btnSqlSave.PerformClick()
                Assert.Contains("Sql Bilgileri Kayıt Edildi", FormThread.Mesajlar)
            End Sub)
        FormThread.Calistir(
            Sub(f)
                Assert.Equal("127.0.0.1,1433", f.txtSqlServer.Text)
                Assert.Equal("sa", f.txtSqlUser.Text)
                Assert.Equal("Gizli.1", f.txtSqlPassword.Text)
                Assert.Equal("WINNER", f.cmbDatabase.Text)
                ' The date pickers are not restored from settings; both start at today.
                Assert.Equal(Today, f.dtpFirst.Value.Date)
                Assert.Equal(Today, f.dtpLast.Value.Date)
            End Sub)
    End Sub

    ''' <summary>
    ''' Each of the two buttons saves the same provider settings; putting the button name into the
    ''' user name keeps the two runs' values apart.
    ''' </summary>
    <Theory>
    <InlineData("btnQnbSave", 2026000000007)>
    <InlineData("Button1", 2026000000009)>
    Public Sub QnbKaydet_NextStartShowsQnbSettings(dugme As String, no As Decimal)
        FormThread.Calistir(
            Sub(f)
                f.TabControl1.SelectedTab = If(dugme = "Button1", f.tpGenel, f.tpQnb)
                f.txtQnbVkn.Text = "1234567801"
                f.txtQnbUser.Text = "kullanici-" & dugme
                f.txtQnbPassword.Text = "sifre"
                f.txtEFSeri.Text = "EFA"
                f.numEFNo.Value = no
                f.txtEASeri.Text = "EAR"
                ' The e-Arşiv counter is set one above the e-Fatura counter, for example
                ' 2026000000007 and 2026000000008, which shows that the two counters are saved
                ' separately.
                f.numEANo.Value = no + 1
                ' Find with searchAllChildren set to True also reaches buttons inside the tab
                ' pages, and (0) takes the first match.
                CType(f.Controls.Find(dugme, True)(0), Button).PerformClick()
                Assert.Contains("Qnb Efinans Bilgileri Kayıt Edildi", FormThread.Mesajlar)
            End Sub)
        FormThread.Calistir(
            Sub(f)
                Assert.Equal("1234567801", f.txtQnbVkn.Text)
                Assert.Equal("kullanici-" & dugme, f.txtQnbUser.Text)
                Assert.Equal("sifre", f.txtQnbPassword.Text)
                Assert.Equal("EFA", f.txtEFSeri.Text)
                Assert.Equal(no, f.numEFNo.Value)
                Assert.Equal("EAR", f.txtEASeri.Text)
                Assert.Equal(no + 1, f.numEANo.Value)
            End Sub)
    End Sub

    ''' <summary>
    ''' The cargo fields have no save button and are saved when they lose focus.
    ''' </summary>
    <Fact>
    Public Sub CargoFields_SavedWhenTheyLoseFocus()
        FormThread.Calistir(
            Sub(f)
                f.txtCargo.Text = "Hızlı Kargo A.Ş."
                ' OnLostFocus is raised directly because no real focus change happens on the test
                ' form.
                FormThread.Tetikle(f.txtCargo, "OnLostFocus")
                f.txtCargoVkn.Text = "9876543210"
                FormThread.Tetikle(f.txtCargoVkn, "OnLostFocus")
            End Sub)
        FormThread.Calistir(
            Sub(f)
                Assert.Equal("Hızlı Kargo A.Ş.", f.txtCargo.Text)
                Assert.Equal("9876543210", f.txtCargoVkn.Text)
            End Sub)
    End Sub
End Class
