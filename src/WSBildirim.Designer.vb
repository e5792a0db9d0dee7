<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WSBildirim
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WSBildirim))
        Me.textboxUserName = New System.Windows.Forms.TextBox()
        Me.textBoxPassword = New System.Windows.Forms.TextBox()
        Me.textBoxCode = New System.Windows.Forms.TextBox()
        Me.btnEtiket = New System.Windows.Forms.Button()
        Me.btnTopluKunye = New System.Windows.Forms.Button()
        Me.btnBildirimSorgula = New System.Windows.Forms.Button()
        Me.btnKayitliKisiSorgula = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.grpHalIslemleri = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_sGramajGr = New DevExpress.XtraEditors.SpinEdit()
        Me.txt_sGramajKg = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.Label54 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_sDepo = New System.Windows.Forms.TextBox()
        Me.Label52 = New DevExpress.XtraEditors.LabelControl()
        Me.Label51 = New DevExpress.XtraEditors.LabelControl()
        Me.Label50 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_sAktifFiyatTipi = New System.Windows.Forms.TextBox()
        Me.Label49 = New DevExpress.XtraEditors.LabelControl()
        Me.Label48 = New DevExpress.XtraEditors.LabelControl()
        Me.Label47 = New DevExpress.XtraEditors.LabelControl()
        Me.Label46 = New DevExpress.XtraEditors.LabelControl()
        Me.Label45 = New DevExpress.XtraEditors.LabelControl()
        Me.sec_bOtomatikEnter = New System.Windows.Forms.CheckBox()
        Me.txt_dateformat = New System.Windows.Forms.TextBox()
        Me.btnBaglan = New System.Windows.Forms.Button()
        Me.txt_sBarcodestd = New System.Windows.Forms.TextBox()
        Me.txt_sFiyatM = New System.Windows.Forms.TextBox()
        Me.txt_sFiyatA = New System.Windows.Forms.TextBox()
        Me.txt_sFiyat3 = New System.Windows.Forms.TextBox()
        Me.txt_sFiyat2 = New System.Windows.Forms.TextBox()
        Me.txt_sFiyat1 = New System.Windows.Forms.TextBox()
        Me.Label19 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_sqlPassword = New System.Windows.Forms.TextBox()
        Me.Label24 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_sqlLoginName = New System.Windows.Forms.TextBox()
        Me.txt_sqlServer = New System.Windows.Forms.TextBox()
        Me.Label28 = New DevExpress.XtraEditors.LabelControl()
        Me.Label29 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_sqlDatabase = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpHalIslemleri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpHalIslemleri.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txt_sGramajGr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_sGramajKg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'textboxUserName
        '
        Me.textboxUserName.Location = New System.Drawing.Point(67, 38)
        Me.textboxUserName.Name = "textboxUserName"
        Me.textboxUserName.Size = New System.Drawing.Size(151, 20)
        Me.textboxUserName.TabIndex = 0
        Me.textboxUserName.Text = "0000000000"
        '
        'textBoxPassword
        '
        Me.textBoxPassword.Location = New System.Drawing.Point(67, 58)
        Me.textBoxPassword.Name = "textBoxPassword"
        Me.textBoxPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.textBoxPassword.Size = New System.Drawing.Size(151, 20)
        Me.textBoxPassword.TabIndex = 1
        Me.textBoxPassword.Text = "PASSWORD_PLACEHOLDER"
        '
        'textBoxCode
        '
        Me.textBoxCode.Location = New System.Drawing.Point(67, 78)
        Me.textBoxCode.Name = "textBoxCode"
        Me.textBoxCode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.textBoxCode.Size = New System.Drawing.Size(151, 20)
        Me.textBoxCode.TabIndex = 2
        Me.textBoxCode.Text = "SERVICE_CODE_PLACEHOLDER"
        '
        'btnEtiket
        '
        Me.btnEtiket.Location = New System.Drawing.Point(53, 24)
        Me.btnEtiket.Name = "btnEtiket"
        Me.btnEtiket.Size = New System.Drawing.Size(200, 100)
        Me.btnEtiket.TabIndex = 3
        Me.btnEtiket.Text = "Etiket"
        Me.btnEtiket.UseVisualStyleBackColor = True
        '
        'btnTopluKunye
        '
        Me.btnTopluKunye.Location = New System.Drawing.Point(259, 24)
        Me.btnTopluKunye.Name = "btnTopluKunye"
        Me.btnTopluKunye.Size = New System.Drawing.Size(200, 100)
        Me.btnTopluKunye.TabIndex = 4
        Me.btnTopluKunye.Text = "Toplu Künye"
        Me.btnTopluKunye.UseVisualStyleBackColor = True
        '
        'btnBildirimSorgula
        '
        Me.btnBildirimSorgula.Location = New System.Drawing.Point(53, 122)
        Me.btnBildirimSorgula.Name = "btnBildirimSorgula"
        Me.btnBildirimSorgula.Size = New System.Drawing.Size(200, 100)
        Me.btnBildirimSorgula.TabIndex = 5
        Me.btnBildirimSorgula.Text = "Bildirim Sorgula"
        Me.btnBildirimSorgula.UseVisualStyleBackColor = True
        '
        'btnKayitliKisiSorgula
        '
        Me.btnKayitliKisiSorgula.Location = New System.Drawing.Point(260, 122)
        Me.btnKayitliKisiSorgula.Name = "btnKayitliKisiSorgula"
        Me.btnKayitliKisiSorgula.Size = New System.Drawing.Size(200, 100)
        Me.btnKayitliKisiSorgula.TabIndex = 6
        Me.btnKayitliKisiSorgula.Text = "Kayıtlı Kişi Sorgula"
        Me.btnKayitliKisiSorgula.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Kullanıcı"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Şifre"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Servis Kodu"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = My.Resources.Resources.Lanlatra
        Me.PictureBox1.Location = New System.Drawing.Point(12, 32)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(506, 87)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(506, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Gümrük ve Ticaret Bakanlığı Hal Kayıt Sistemi Entegrasyonu"
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(506, 20)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Örnek Firma A.Ş."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 637)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(535, 22)
        Me.StatusStrip1.TabIndex = 13
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'grpHalIslemleri
        '
        Me.grpHalIslemleri.Controls.Add(Me.btnEtiket)
        Me.grpHalIslemleri.Controls.Add(Me.btnTopluKunye)
        Me.grpHalIslemleri.Controls.Add(Me.btnBildirimSorgula)
        Me.grpHalIslemleri.Controls.Add(Me.btnKayitliKisiSorgula)
        Me.grpHalIslemleri.Enabled = False
        Me.grpHalIslemleri.Location = New System.Drawing.Point(12, 408)
        Me.grpHalIslemleri.Name = "grpHalIslemleri"
        Me.grpHalIslemleri.Size = New System.Drawing.Size(506, 228)
        Me.grpHalIslemleri.TabIndex = 14
        Me.grpHalIslemleri.Text = "Hal İşlemleri"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupControl2)
        Me.GroupBox3.Controls.Add(Me.LabelControl42)
        Me.GroupBox3.Controls.Add(Me.txt_sGramajGr)
        Me.GroupBox3.Controls.Add(Me.txt_sGramajKg)
        Me.GroupBox3.Controls.Add(Me.LabelControl51)
        Me.GroupBox3.Controls.Add(Me.Label54)
        Me.GroupBox3.Controls.Add(Me.txt_sDepo)
        Me.GroupBox3.Controls.Add(Me.Label52)
        Me.GroupBox3.Controls.Add(Me.Label51)
        Me.GroupBox3.Controls.Add(Me.Label50)
        Me.GroupBox3.Controls.Add(Me.txt_sAktifFiyatTipi)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Controls.Add(Me.Label45)
        Me.GroupBox3.Controls.Add(Me.sec_bOtomatikEnter)
        Me.GroupBox3.Controls.Add(Me.txt_dateformat)
        Me.GroupBox3.Controls.Add(Me.btnBaglan)
        Me.GroupBox3.Controls.Add(Me.txt_sBarcodestd)
        Me.GroupBox3.Controls.Add(Me.txt_sFiyatM)
        Me.GroupBox3.Controls.Add(Me.txt_sFiyatA)
        Me.GroupBox3.Controls.Add(Me.txt_sFiyat3)
        Me.GroupBox3.Controls.Add(Me.txt_sFiyat2)
        Me.GroupBox3.Controls.Add(Me.txt_sFiyat1)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.txt_sqlPassword)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.txt_sqlLoginName)
        Me.GroupBox3.Controls.Add(Me.txt_sqlServer)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.txt_sqlDatabase)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 145)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(506, 268)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Business Zalledor icin Server Bağlantı Ayarı"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.textBoxCode)
        Me.GroupControl2.Controls.Add(Me.textboxUserName)
        Me.GroupControl2.Controls.Add(Me.Label3)
        Me.GroupControl2.Controls.Add(Me.textBoxPassword)
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Controls.Add(Me.Label1)
        Me.GroupControl2.Location = New System.Drawing.Point(11, 104)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(227, 122)
        Me.GroupControl2.TabIndex = 156
        Me.GroupControl2.Text = "Hal Bağlantısı"
        '
        'LabelControl42
        '
        Me.LabelControl42.Location = New System.Drawing.Point(403, 196)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(15, 13)
        Me.LabelControl42.TabIndex = 155
        Me.LabelControl42.Text = "Gr:"
        '
        'txt_sGramajGr
        '
        Me.txt_sGramajGr.EditValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.txt_sGramajGr.Location = New System.Drawing.Point(432, 189)
        Me.txt_sGramajGr.Name = "txt_sGramajGr"
        Me.txt_sGramajGr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_sGramajGr.Size = New System.Drawing.Size(55, 20)
        Me.txt_sGramajGr.TabIndex = 154
        '
        'txt_sGramajKg
        '
        Me.txt_sGramajKg.EditValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txt_sGramajKg.Location = New System.Drawing.Point(432, 171)
        Me.txt_sGramajKg.Name = "txt_sGramajKg"
        Me.txt_sGramajKg.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_sGramajKg.Size = New System.Drawing.Size(55, 20)
        Me.txt_sGramajKg.TabIndex = 153
        '
        'LabelControl51
        '
        Me.LabelControl51.Location = New System.Drawing.Point(400, 175)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(16, 13)
        Me.LabelControl51.TabIndex = 152
        Me.LabelControl51.Text = "Kg:"
        '
        'Label54
        '
        Me.Label54.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label54.Location = New System.Drawing.Point(371, 21)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(47, 13)
        Me.Label54.TabIndex = 69
        Me.Label54.Text = "Magaza:"
        '
        'txt_sDepo
        '
        Me.txt_sDepo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_sDepo.Location = New System.Drawing.Point(432, 23)
        Me.txt_sDepo.Name = "txt_sDepo"
        Me.txt_sDepo.Size = New System.Drawing.Size(59, 20)
        Me.txt_sDepo.TabIndex = 68
        Me.txt_sDepo.Text = "D001"
        '
        'Label52
        '
        Me.Label52.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label52.Location = New System.Drawing.Point(340, 214)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(76, 13)
        Me.Label52.TabIndex = 67
        Me.Label52.Text = "TarihFormatı:"
        '
        'Label51
        '
        Me.Label51.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label51.Location = New System.Drawing.Point(349, 149)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(68, 13)
        Me.Label51.TabIndex = 66
        Me.Label51.Text = "GramajFlag:"
        '
        'Label50
        '
        Me.Label50.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label50.Location = New System.Drawing.Point(340, 131)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(78, 13)
        Me.Label50.TabIndex = 65
        Me.Label50.Text = "AktifFiyatTipi:"
        '
        'txt_sAktifFiyatTipi
        '
        Me.txt_sAktifFiyatTipi.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_sAktifFiyatTipi.Location = New System.Drawing.Point(432, 131)
        Me.txt_sAktifFiyatTipi.Name = "txt_sAktifFiyatTipi"
        Me.txt_sAktifFiyatTipi.Size = New System.Drawing.Size(27, 20)
        Me.txt_sAktifFiyatTipi.TabIndex = 64
        Me.txt_sAktifFiyatTipi.Text = "1"
        '
        'Label49
        '
        Me.Label49.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label49.Location = New System.Drawing.Point(371, 115)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(45, 13)
        Me.Label49.TabIndex = 63
        Me.Label49.Text = "Maliyet:"
        '
        'Label48
        '
        Me.Label48.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label48.Location = New System.Drawing.Point(371, 97)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(23, 13)
        Me.Label48.TabIndex = 62
        Me.Label48.Text = "Alış:"
        '
        'Label47
        '
        Me.Label47.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label47.Location = New System.Drawing.Point(371, 78)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(41, 13)
        Me.Label47.TabIndex = 61
        Me.Label47.Text = "3.Fiyat:"
        '
        'Label46
        '
        Me.Label46.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label46.Location = New System.Drawing.Point(371, 60)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(41, 13)
        Me.Label46.TabIndex = 60
        Me.Label46.Text = "2.Fiyat:"
        '
        'Label45
        '
        Me.Label45.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label45.Location = New System.Drawing.Point(371, 42)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(41, 13)
        Me.Label45.TabIndex = 59
        Me.Label45.Text = "1.Fiyat:"
        '
        'sec_bOtomatikEnter
        '
        Me.sec_bOtomatikEnter.AutoSize = True
        Me.sec_bOtomatikEnter.Location = New System.Drawing.Point(428, 237)
        Me.sec_bOtomatikEnter.Name = "sec_bOtomatikEnter"
        Me.sec_bOtomatikEnter.Size = New System.Drawing.Size(71, 17)
        Me.sec_bOtomatikEnter.TabIndex = 58
        Me.sec_bOtomatikEnter.Text = "Oto Enter"
        Me.sec_bOtomatikEnter.UseVisualStyleBackColor = True
        '
        'txt_dateformat
        '
        Me.txt_dateformat.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_dateformat.Location = New System.Drawing.Point(432, 211)
        Me.txt_dateformat.Name = "txt_dateformat"
        Me.txt_dateformat.Size = New System.Drawing.Size(37, 20)
        Me.txt_dateformat.TabIndex = 57
        Me.txt_dateformat.Text = "MDY"
        '
        'btnBaglan
        '
        Me.btnBaglan.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.btnBaglan.Location = New System.Drawing.Point(78, 232)
        Me.btnBaglan.Name = "btnBaglan"
        Me.btnBaglan.Size = New System.Drawing.Size(160, 23)
        Me.btnBaglan.TabIndex = 56
        Me.btnBaglan.Text = "&Bağlan"
        '
        'txt_sBarcodestd
        '
        Me.txt_sBarcodestd.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_sBarcodestd.Location = New System.Drawing.Point(432, 149)
        Me.txt_sBarcodestd.Name = "txt_sBarcodestd"
        Me.txt_sBarcodestd.Size = New System.Drawing.Size(28, 20)
        Me.txt_sBarcodestd.TabIndex = 47
        Me.txt_sBarcodestd.Text = "27"
        '
        'txt_sFiyatM
        '
        Me.txt_sFiyatM.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_sFiyatM.Location = New System.Drawing.Point(432, 112)
        Me.txt_sFiyatM.Name = "txt_sFiyatM"
        Me.txt_sFiyatM.Size = New System.Drawing.Size(27, 20)
        Me.txt_sFiyatM.TabIndex = 46
        Me.txt_sFiyatM.Text = "M"
        '
        'txt_sFiyatA
        '
        Me.txt_sFiyatA.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_sFiyatA.Location = New System.Drawing.Point(432, 94)
        Me.txt_sFiyatA.Name = "txt_sFiyatA"
        Me.txt_sFiyatA.Size = New System.Drawing.Size(27, 20)
        Me.txt_sFiyatA.TabIndex = 45
        Me.txt_sFiyatA.Text = "A"
        '
        'txt_sFiyat3
        '
        Me.txt_sFiyat3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_sFiyat3.Location = New System.Drawing.Point(432, 77)
        Me.txt_sFiyat3.Name = "txt_sFiyat3"
        Me.txt_sFiyat3.Size = New System.Drawing.Size(27, 20)
        Me.txt_sFiyat3.TabIndex = 44
        Me.txt_sFiyat3.Text = "3"
        '
        'txt_sFiyat2
        '
        Me.txt_sFiyat2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_sFiyat2.Location = New System.Drawing.Point(432, 60)
        Me.txt_sFiyat2.Name = "txt_sFiyat2"
        Me.txt_sFiyat2.Size = New System.Drawing.Size(27, 20)
        Me.txt_sFiyat2.TabIndex = 43
        Me.txt_sFiyat2.Text = "2"
        '
        'txt_sFiyat1
        '
        Me.txt_sFiyat1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_sFiyat1.Location = New System.Drawing.Point(432, 42)
        Me.txt_sFiyat1.Name = "txt_sFiyat1"
        Me.txt_sFiyat1.Size = New System.Drawing.Size(27, 20)
        Me.txt_sFiyat1.TabIndex = 42
        Me.txt_sFiyat1.Text = "1"
        '
        'Label19
        '
        Me.Label19.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.Location = New System.Drawing.Point(16, 78)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 13)
        Me.Label19.TabIndex = 48
        Me.Label19.Text = "Sifre:"
        '
        'txt_sqlPassword
        '
        Me.txt_sqlPassword.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_sqlPassword.Location = New System.Drawing.Point(78, 78)
        Me.txt_sqlPassword.Name = "txt_sqlPassword"
        Me.txt_sqlPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_sqlPassword.Size = New System.Drawing.Size(160, 20)
        Me.txt_sqlPassword.TabIndex = 41
        '
        'Label24
        '
        Me.Label24.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.Location = New System.Drawing.Point(16, 60)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 13)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "Kullanıcı:"
        '
        'txt_sqlLoginName
        '
        Me.txt_sqlLoginName.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_sqlLoginName.Location = New System.Drawing.Point(78, 60)
        Me.txt_sqlLoginName.Name = "txt_sqlLoginName"
        Me.txt_sqlLoginName.Size = New System.Drawing.Size(160, 20)
        Me.txt_sqlLoginName.TabIndex = 40
        Me.txt_sqlLoginName.Text = "sa"
        '
        'txt_sqlServer
        '
        Me.txt_sqlServer.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_sqlServer.Location = New System.Drawing.Point(78, 24)
        Me.txt_sqlServer.Name = "txt_sqlServer"
        Me.txt_sqlServer.Size = New System.Drawing.Size(160, 20)
        Me.txt_sqlServer.TabIndex = 38
        Me.txt_sqlServer.Text = "(LOCAL)"
        '
        'Label28
        '
        Me.Label28.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(11, 42)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 13)
        Me.Label28.TabIndex = 54
        Me.Label28.Text = "Database:"
        '
        'Label29
        '
        Me.Label29.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.Location = New System.Drawing.Point(31, 26)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 13)
        Me.Label29.TabIndex = 55
        Me.Label29.Text = "Server:"
        '
        'txt_sqlDatabase
        '
        Me.txt_sqlDatabase.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_sqlDatabase.Location = New System.Drawing.Point(78, 42)
        Me.txt_sqlDatabase.Name = "txt_sqlDatabase"
        Me.txt_sqlDatabase.Size = New System.Drawing.Size(160, 20)
        Me.txt_sqlDatabase.TabIndex = 39
        Me.txt_sqlDatabase.Text = "BUSINESS"
        '
        'WSBildirim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(535, 659)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.grpHalIslemleri)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "WSBildirim"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DrasaLio"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpHalIslemleri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpHalIslemleri.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txt_sGramajGr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_sGramajKg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents textboxUserName As System.Windows.Forms.TextBox
    Friend WithEvents textBoxPassword As System.Windows.Forms.TextBox
    Friend WithEvents textBoxCode As System.Windows.Forms.TextBox
    Friend WithEvents btnEtiket As System.Windows.Forms.Button
    Friend WithEvents btnTopluKunye As System.Windows.Forms.Button
    Friend WithEvents btnBildirimSorgula As System.Windows.Forms.Button
    Friend WithEvents btnKayitliKisiSorgula As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents grpHalIslemleri As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_sGramajGr As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txt_sGramajKg As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl51 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label54 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_sDepo As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label51 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_sAktifFiyatTipi As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label47 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label46 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sec_bOtomatikEnter As System.Windows.Forms.CheckBox
    Friend WithEvents txt_dateformat As System.Windows.Forms.TextBox
    Friend WithEvents btnBaglan As System.Windows.Forms.Button
    Friend WithEvents txt_sBarcodestd As System.Windows.Forms.TextBox
    Friend WithEvents txt_sFiyatM As System.Windows.Forms.TextBox
    Friend WithEvents txt_sFiyatA As System.Windows.Forms.TextBox
    Friend WithEvents txt_sFiyat3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_sFiyat2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_sFiyat1 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_sqlPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_sqlLoginName As System.Windows.Forms.TextBox
    Friend WithEvents txt_sqlServer As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_sqlDatabase As System.Windows.Forms.TextBox
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl

End Class
