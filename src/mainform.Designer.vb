<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainform
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form Tasarımcısı için gerekli
    Private components As System.ComponentModel.IContainer

    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir.
    'Windows Form Tasarımcısı kullanılarak değiştirilebilir.  
    'kod düzenleyicisini kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tpGenel = New System.Windows.Forms.TabPage()
        Me.btnInvoiced = New System.Windows.Forms.Button()
        Me.cmbDepo = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmbHT = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dtpLast = New System.Windows.Forms.DateTimePicker()
        Me.dtpFirst = New System.Windows.Forms.DateTimePicker()
        Me.txtCargo = New System.Windows.Forms.TextBox()
        Me.txtCargoVkn = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNote = New System.Windows.Forms.TextBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.tpErp = New System.Windows.Forms.TabPage()
        Me.btnSqlSave = New System.Windows.Forms.Button()
        Me.cmbDatabase = New System.Windows.Forms.ComboBox()
        Me.txtSqlPassword = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSqlUser = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSqlServer = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tpQnb = New System.Windows.Forms.TabPage()
        Me.btnQnbSave = New System.Windows.Forms.Button()
        Me.txtQnbPassword = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtQnbUser = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtQnbVkn = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numEANo = New System.Windows.Forms.NumericUpDown()
        Me.numEFNo = New System.Windows.Forms.NumericUpDown()
        Me.txtEASeri = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtEFSeri = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tpGenel.SuspendLayout()
        Me.tpErp.SuspendLayout()
        Me.tpQnb.SuspendLayout()
        CType(Me.numEANo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEFNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV1.Location = New System.Drawing.Point(4, 82)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.ReadOnly = True
        Me.DGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV1.Size = New System.Drawing.Size(1199, 267)
        Me.DGV1.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tpGenel)
        Me.TabControl1.Controls.Add(Me.tpErp)
        Me.TabControl1.Controls.Add(Me.tpQnb)
        Me.TabControl1.Location = New System.Drawing.Point(0, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1207, 78)
        Me.TabControl1.TabIndex = 1
        '
        'tpGenel
        '
        Me.tpGenel.Controls.Add(Me.Button1)
        Me.tpGenel.Controls.Add(Me.numEANo)
        Me.tpGenel.Controls.Add(Me.numEFNo)
        Me.tpGenel.Controls.Add(Me.txtEASeri)
        Me.tpGenel.Controls.Add(Me.Label15)
        Me.tpGenel.Controls.Add(Me.txtEFSeri)
        Me.tpGenel.Controls.Add(Me.Label16)
        Me.tpGenel.Controls.Add(Me.btnInvoiced)
        Me.tpGenel.Controls.Add(Me.cmbDepo)
        Me.tpGenel.Controls.Add(Me.Label14)
        Me.tpGenel.Controls.Add(Me.cmbHT)
        Me.tpGenel.Controls.Add(Me.Label13)
        Me.tpGenel.Controls.Add(Me.Label12)
        Me.tpGenel.Controls.Add(Me.Label11)
        Me.tpGenel.Controls.Add(Me.dtpLast)
        Me.tpGenel.Controls.Add(Me.dtpFirst)
        Me.tpGenel.Controls.Add(Me.txtCargo)
        Me.tpGenel.Controls.Add(Me.txtCargoVkn)
        Me.tpGenel.Controls.Add(Me.Label3)
        Me.tpGenel.Controls.Add(Me.Label2)
        Me.tpGenel.Controls.Add(Me.Label1)
        Me.tpGenel.Controls.Add(Me.txtNote)
        Me.tpGenel.Controls.Add(Me.btnRefresh)
        Me.tpGenel.Location = New System.Drawing.Point(4, 22)
        Me.tpGenel.Name = "tpGenel"
        Me.tpGenel.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGenel.Size = New System.Drawing.Size(1199, 52)
        Me.tpGenel.TabIndex = 0
        Me.tpGenel.Text = "Genel"
        Me.tpGenel.UseVisualStyleBackColor = True
        '
        'btnInvoiced
        '
        Me.btnInvoiced.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInvoiced.Location = New System.Drawing.Point(1128, 6)
        Me.btnInvoiced.Name = "btnInvoiced"
        Me.btnInvoiced.Size = New System.Drawing.Size(68, 42)
        Me.btnInvoiced.TabIndex = 15
        Me.btnInvoiced.Text = "Fatura Oluştur"
        Me.btnInvoiced.UseVisualStyleBackColor = True
        '
        'cmbDepo
        '
        Me.cmbDepo.FormattingEnabled = True
        Me.cmbDepo.Location = New System.Drawing.Point(271, 28)
        Me.cmbDepo.Name = "cmbDepo"
        Me.cmbDepo.Size = New System.Drawing.Size(68, 21)
        Me.cmbDepo.TabIndex = 14
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(202, 31)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(39, 13)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Depo :"
        '
        'cmbHT
        '
        Me.cmbHT.FormattingEnabled = True
        Me.cmbHT.Location = New System.Drawing.Point(271, 3)
        Me.cmbHT.Name = "cmbHT"
        Me.cmbHT.Size = New System.Drawing.Size(68, 21)
        Me.cmbHT.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(202, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 13)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Hareket Tipi :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 31)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Bitiş Tarihi :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 13)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Başlangıç Tarihi :"
        '
        'dtpLast
        '
        Me.dtpLast.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpLast.Location = New System.Drawing.Point(104, 28)
        Me.dtpLast.Name = "dtpLast"
        Me.dtpLast.Size = New System.Drawing.Size(92, 20)
        Me.dtpLast.TabIndex = 8
        '
        'dtpFirst
        '
        Me.dtpFirst.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFirst.Location = New System.Drawing.Point(104, 5)
        Me.dtpFirst.Name = "dtpFirst"
        Me.dtpFirst.Size = New System.Drawing.Size(92, 20)
        Me.dtpFirst.TabIndex = 7
        '
        'txtCargo
        '
        Me.txtCargo.Location = New System.Drawing.Point(658, 30)
        Me.txtCargo.Name = "txtCargo"
        Me.txtCargo.Size = New System.Drawing.Size(100, 20)
        Me.txtCargo.TabIndex = 6
        '
        'txtCargoVkn
        '
        Me.txtCargoVkn.Location = New System.Drawing.Point(658, 5)
        Me.txtCargoVkn.Name = "txtCargoVkn"
        Me.txtCargoVkn.Size = New System.Drawing.Size(100, 20)
        Me.txtCargoVkn.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(577, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Kargo Ünvanı:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(577, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Kargo VKN:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(407, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Ek Notlar:"
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(410, 19)
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(161, 31)
        Me.txtNote.TabIndex = 1
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(345, 5)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(59, 46)
        Me.btnRefresh.TabIndex = 0
        Me.btnRefresh.Text = "Listele"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'tpErp
        '
        Me.tpErp.Controls.Add(Me.btnSqlSave)
        Me.tpErp.Controls.Add(Me.cmbDatabase)
        Me.tpErp.Controls.Add(Me.txtSqlPassword)
        Me.tpErp.Controls.Add(Me.Label6)
        Me.tpErp.Controls.Add(Me.txtSqlUser)
        Me.tpErp.Controls.Add(Me.Label7)
        Me.tpErp.Controls.Add(Me.Label5)
        Me.tpErp.Controls.Add(Me.txtSqlServer)
        Me.tpErp.Controls.Add(Me.Label4)
        Me.tpErp.Location = New System.Drawing.Point(4, 22)
        Me.tpErp.Name = "tpErp"
        Me.tpErp.Padding = New System.Windows.Forms.Padding(3)
        Me.tpErp.Size = New System.Drawing.Size(1199, 52)
        Me.tpErp.TabIndex = 1
        Me.tpErp.Text = "ERP"
        Me.tpErp.UseVisualStyleBackColor = True
        '
        'btnSqlSave
        '
        Me.btnSqlSave.Location = New System.Drawing.Point(680, 6)
        Me.btnSqlSave.Name = "btnSqlSave"
        Me.btnSqlSave.Size = New System.Drawing.Size(75, 40)
        Me.btnSqlSave.TabIndex = 15
        Me.btnSqlSave.Text = "Kaydet"
        Me.btnSqlSave.UseVisualStyleBackColor = True
        '
        'cmbDatabase
        '
        Me.cmbDatabase.FormattingEnabled = True
        Me.cmbDatabase.Location = New System.Drawing.Point(537, 3)
        Me.cmbDatabase.Name = "cmbDatabase"
        Me.cmbDatabase.Size = New System.Drawing.Size(136, 21)
        Me.cmbDatabase.TabIndex = 14
        '
        'txtSqlPassword
        '
        Me.txtSqlPassword.Location = New System.Drawing.Point(341, 26)
        Me.txtSqlPassword.Name = "txtSqlPassword"
        Me.txtSqlPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSqlPassword.Size = New System.Drawing.Size(100, 20)
        Me.txtSqlPassword.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(260, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Parola :"
        '
        'txtSqlUser
        '
        Me.txtSqlUser.Location = New System.Drawing.Point(341, 3)
        Me.txtSqlUser.Name = "txtSqlUser"
        Me.txtSqlUser.Size = New System.Drawing.Size(100, 20)
        Me.txtSqlUser.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(260, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Kullanıcı :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(467, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "VeriTabanı :"
        '
        'txtSqlServer
        '
        Me.txtSqlServer.Location = New System.Drawing.Point(89, 3)
        Me.txtSqlServer.Name = "txtSqlServer"
        Me.txtSqlServer.Size = New System.Drawing.Size(165, 20)
        Me.txtSqlServer.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "SQL Server :"
        '
        'tpQnb
        '
        Me.tpQnb.Controls.Add(Me.btnQnbSave)
        Me.tpQnb.Controls.Add(Me.txtQnbPassword)
        Me.tpQnb.Controls.Add(Me.Label8)
        Me.tpQnb.Controls.Add(Me.txtQnbUser)
        Me.tpQnb.Controls.Add(Me.Label9)
        Me.tpQnb.Controls.Add(Me.txtQnbVkn)
        Me.tpQnb.Controls.Add(Me.Label10)
        Me.tpQnb.Location = New System.Drawing.Point(4, 22)
        Me.tpQnb.Name = "tpQnb"
        Me.tpQnb.Size = New System.Drawing.Size(1199, 52)
        Me.tpQnb.TabIndex = 2
        Me.tpQnb.Text = "QNB Efinans"
        Me.tpQnb.UseVisualStyleBackColor = True
        '
        'btnQnbSave
        '
        Me.btnQnbSave.Location = New System.Drawing.Point(397, 6)
        Me.btnQnbSave.Name = "btnQnbSave"
        Me.btnQnbSave.Size = New System.Drawing.Size(75, 40)
        Me.btnQnbSave.TabIndex = 20
        Me.btnQnbSave.Text = "Kaydet"
        Me.btnQnbSave.UseVisualStyleBackColor = True
        '
        'txtQnbPassword
        '
        Me.txtQnbPassword.Location = New System.Drawing.Point(279, 26)
        Me.txtQnbPassword.Name = "txtQnbPassword"
        Me.txtQnbPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtQnbPassword.Size = New System.Drawing.Size(100, 20)
        Me.txtQnbPassword.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(198, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Parola :"
        '
        'txtQnbUser
        '
        Me.txtQnbUser.Location = New System.Drawing.Point(279, 3)
        Me.txtQnbUser.Name = "txtQnbUser"
        Me.txtQnbUser.Size = New System.Drawing.Size(100, 20)
        Me.txtQnbUser.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(198, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Kullanıcı :"
        '
        'txtQnbVkn
        '
        Me.txtQnbVkn.Location = New System.Drawing.Point(83, 3)
        Me.txtQnbVkn.Name = "txtQnbVkn"
        Me.txtQnbVkn.Size = New System.Drawing.Size(100, 20)
        Me.txtQnbVkn.TabIndex = 15
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(2, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 13)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Vergi Kimlik No :"
        '
        'numEANo
        '
        Me.numEANo.Location = New System.Drawing.Point(908, 26)
        Me.numEANo.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.numEANo.Minimum = New Decimal(New Integer() {-929596416, 470, 0, 0})
        Me.numEANo.Name = "numEANo"
        Me.numEANo.Size = New System.Drawing.Size(111, 20)
        Me.numEANo.TabIndex = 34
        Me.numEANo.Value = New Decimal(New Integer() {-929596416, 470, 0, 0})
        '
        'numEFNo
        '
        Me.numEFNo.Location = New System.Drawing.Point(908, 3)
        Me.numEFNo.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.numEFNo.Minimum = New Decimal(New Integer() {-929596416, 470, 0, 0})
        Me.numEFNo.Name = "numEFNo"
        Me.numEFNo.Size = New System.Drawing.Size(111, 20)
        Me.numEFNo.TabIndex = 33
        Me.numEFNo.Value = New Decimal(New Integer() {-929596416, 470, 0, 0})
        '
        'txtEASeri
        '
        Me.txtEASeri.Location = New System.Drawing.Point(865, 26)
        Me.txtEASeri.MaxLength = 3
        Me.txtEASeri.Name = "txtEASeri"
        Me.txtEASeri.Size = New System.Drawing.Size(37, 20)
        Me.txtEASeri.TabIndex = 32
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(766, 29)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(89, 13)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "EArşiv Seri / No :"
        '
        'txtEFSeri
        '
        Me.txtEFSeri.Location = New System.Drawing.Point(865, 3)
        Me.txtEFSeri.MaxLength = 3
        Me.txtEFSeri.Name = "txtEFSeri"
        Me.txtEFSeri.Size = New System.Drawing.Size(37, 20)
        Me.txtEFSeri.TabIndex = 30
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(766, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(93, 13)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Efatura Seri / No :"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1025, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 40)
        Me.Button1.TabIndex = 35
        Me.Button1.Text = "Kaydet"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'mainform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1207, 361)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DGV1)
        Me.MinimumSize = New System.Drawing.Size(860, 400)
        Me.Name = "mainform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wnner To Qnb Efinans"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tpGenel.ResumeLayout(False)
        Me.tpGenel.PerformLayout()
        Me.tpErp.ResumeLayout(False)
        Me.tpErp.PerformLayout()
        Me.tpQnb.ResumeLayout(False)
        Me.tpQnb.PerformLayout()
        CType(Me.numEANo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEFNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpGenel As System.Windows.Forms.TabPage
    Friend WithEvents txtCargo As System.Windows.Forms.TextBox
    Friend WithEvents txtCargoVkn As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents tpErp As System.Windows.Forms.TabPage
    Friend WithEvents btnSqlSave As System.Windows.Forms.Button
    Friend WithEvents cmbDatabase As System.Windows.Forms.ComboBox
    Friend WithEvents txtSqlPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtSqlUser As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSqlServer As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tpQnb As System.Windows.Forms.TabPage
    Friend WithEvents btnQnbSave As System.Windows.Forms.Button
    Friend WithEvents txtQnbPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtQnbUser As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtQnbVkn As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbHT As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents dtpLast As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFirst As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbDepo As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnInvoiced As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents numEANo As System.Windows.Forms.NumericUpDown
    Friend WithEvents numEFNo As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtEASeri As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtEFSeri As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label


End Class
