<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BildirimSorguPresenter
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sec_Sube = New System.Windows.Forms.ComboBox()
        Me.txtUniqueId = New System.Windows.Forms.TextBox()
        Me.label4 = New System.Windows.Forms.Label()
        Me.chkKalanMiktariSifirdanBuyukOlanlar = New System.Windows.Forms.CheckBox()
        Me.btnSorgula = New System.Windows.Forms.Button()
        Me.dtBitisTarihi = New System.Windows.Forms.DateTimePicker()
        Me.label3 = New System.Windows.Forms.Label()
        Me.dtBaslangicTarihi = New System.Windows.Forms.DateTimePicker()
        Me.label2 = New System.Windows.Forms.Label()
        Me.nmKunyeNo = New System.Windows.Forms.NumericUpDown()
        Me.label10 = New System.Windows.Forms.Label()
        Me.cmbKunyeTuru = New System.Windows.Forms.ComboBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.panel2 = New System.Windows.Forms.Panel()
        Me.btnEtiket = New System.Windows.Forms.Button()
        Me.txt_sBelgeNo = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnBildirimYap = New System.Windows.Forms.Button()
        Me.txt_sPlakaNo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnDagit = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.panel3 = New System.Windows.Forms.Panel()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAnalizStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBelgeNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBelgeTipi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBildirimTarihi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBildirimTuru = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBildirimciTcKimlikVergiNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGidecekIsyeriId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGidecekYerTuruId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKalanMiktar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKunyeNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMalinAdi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMalinCinsKodNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMalinCinsi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMalinKodNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMalinMiktari = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMalinSahibiTcKimlikVergiNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMalinSatisFiyati = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMalinTuru = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMalinTuruKodNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMiktarBirimId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMiktarBirimiAd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRusumMiktari = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUniqueId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUreticiTcKimlikVergiNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAracPlakaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMalinKodu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMalinEskiFiyati = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.bsBildirimSorgu = New System.Windows.Forms.BindingSource(Me.components)
        Me.ds_Etiket = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.bsBildirimEtiket = New System.Windows.Forms.BindingSource(Me.components)
        Me.panel1.SuspendLayout()
        CType(Me.nmKunyeNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel2.SuspendLayout()
        Me.panel3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBildirimSorgu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ds_Etiket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBildirimEtiket, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.Label7)
        Me.panel1.Controls.Add(Me.sec_Sube)
        Me.panel1.Controls.Add(Me.txtUniqueId)
        Me.panel1.Controls.Add(Me.label4)
        Me.panel1.Controls.Add(Me.chkKalanMiktariSifirdanBuyukOlanlar)
        Me.panel1.Controls.Add(Me.btnSorgula)
        Me.panel1.Controls.Add(Me.dtBitisTarihi)
        Me.panel1.Controls.Add(Me.label3)
        Me.panel1.Controls.Add(Me.dtBaslangicTarihi)
        Me.panel1.Controls.Add(Me.label2)
        Me.panel1.Controls.Add(Me.nmKunyeNo)
        Me.panel1.Controls.Add(Me.label10)
        Me.panel1.Controls.Add(Me.cmbKunyeTuru)
        Me.panel1.Controls.Add(Me.label1)
        Me.panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.panel1.Location = New System.Drawing.Point(0, 0)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(999, 118)
        Me.panel1.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(393, 93)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 77
        Me.Label7.Text = "Şube:"
        '
        'sec_Sube
        '
        Me.sec_Sube.DisplayMember = "Id"
        Me.sec_Sube.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sec_Sube.FormattingEnabled = True
        Me.sec_Sube.Location = New System.Drawing.Point(470, 90)
        Me.sec_Sube.Name = "sec_Sube"
        Me.sec_Sube.Size = New System.Drawing.Size(201, 21)
        Me.sec_Sube.TabIndex = 76
        Me.sec_Sube.ValueMember = "Id"
        '
        'txtUniqueId
        '
        Me.txtUniqueId.Location = New System.Drawing.Point(471, 65)
        Me.txtUniqueId.Margin = New System.Windows.Forms.Padding(2)
        Me.txtUniqueId.Name = "txtUniqueId"
        Me.txtUniqueId.Size = New System.Drawing.Size(199, 20)
        Me.txtUniqueId.TabIndex = 63
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(384, 69)
        Me.label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(50, 13)
        Me.label4.TabIndex = 62
        Me.label4.Text = "UniqueId"
        '
        'chkKalanMiktariSifirdanBuyukOlanlar
        '
        Me.chkKalanMiktariSifirdanBuyukOlanlar.AutoSize = True
        Me.chkKalanMiktariSifirdanBuyukOlanlar.Checked = True
        Me.chkKalanMiktariSifirdanBuyukOlanlar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKalanMiktariSifirdanBuyukOlanlar.Location = New System.Drawing.Point(103, 67)
        Me.chkKalanMiktariSifirdanBuyukOlanlar.Name = "chkKalanMiktariSifirdanBuyukOlanlar"
        Me.chkKalanMiktariSifirdanBuyukOlanlar.Size = New System.Drawing.Size(185, 17)
        Me.chkKalanMiktariSifirdanBuyukOlanlar.TabIndex = 61
        Me.chkKalanMiktariSifirdanBuyukOlanlar.Text = "Kalan Miktarı 0'dan Büyük Olanlar"
        Me.chkKalanMiktariSifirdanBuyukOlanlar.UseVisualStyleBackColor = True
        '
        'btnSorgula
        '
        Me.btnSorgula.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSorgula.Location = New System.Drawing.Point(840, 10)
        Me.btnSorgula.Name = "btnSorgula"
        Me.btnSorgula.Size = New System.Drawing.Size(123, 52)
        Me.btnSorgula.TabIndex = 60
        Me.btnSorgula.Text = "Sorgula"
        Me.btnSorgula.UseVisualStyleBackColor = True
        '
        'dtBitisTarihi
        '
        Me.dtBitisTarihi.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtBitisTarihi.Location = New System.Drawing.Point(471, 39)
        Me.dtBitisTarihi.Name = "dtBitisTarihi"
        Me.dtBitisTarihi.Size = New System.Drawing.Size(200, 20)
        Me.dtBitisTarihi.TabIndex = 59
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(382, 39)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(55, 13)
        Me.label3.TabIndex = 58
        Me.label3.Text = "Bitiş Tarihi"
        '
        'dtBaslangicTarihi
        '
        Me.dtBaslangicTarihi.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtBaslangicTarihi.Location = New System.Drawing.Point(470, 10)
        Me.dtBaslangicTarihi.Name = "dtBaslangicTarihi"
        Me.dtBaslangicTarihi.Size = New System.Drawing.Size(200, 20)
        Me.dtBaslangicTarihi.TabIndex = 57
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(382, 13)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(82, 13)
        Me.label2.TabIndex = 56
        Me.label2.Text = "Başlangıç Tarihi"
        '
        'nmKunyeNo
        '
        Me.nmKunyeNo.Location = New System.Drawing.Point(103, 37)
        Me.nmKunyeNo.Maximum = New Decimal(New Integer() {1661992959, 1808227885, 5, 0})
        Me.nmKunyeNo.Name = "nmKunyeNo"
        Me.nmKunyeNo.Size = New System.Drawing.Size(215, 20)
        Me.nmKunyeNo.TabIndex = 55
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(13, 39)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(54, 13)
        Me.label10.TabIndex = 54
        Me.label10.Text = "Künye No"
        '
        'cmbKunyeTuru
        '
        Me.cmbKunyeTuru.FormattingEnabled = True
        Me.cmbKunyeTuru.Items.AddRange(New Object() {"Referans", "Nihai Tüketim"})
        Me.cmbKunyeTuru.Location = New System.Drawing.Point(103, 10)
        Me.cmbKunyeTuru.Name = "cmbKunyeTuru"
        Me.cmbKunyeTuru.Size = New System.Drawing.Size(215, 21)
        Me.cmbKunyeTuru.TabIndex = 1
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(13, 13)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(62, 13)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Künye Türü"
        '
        'panel2
        '
        Me.panel2.Controls.Add(Me.btnEtiket)
        Me.panel2.Controls.Add(Me.txt_sBelgeNo)
        Me.panel2.Controls.Add(Me.Label6)
        Me.panel2.Controls.Add(Me.btnBildirimYap)
        Me.panel2.Controls.Add(Me.txt_sPlakaNo)
        Me.panel2.Controls.Add(Me.Label5)
        Me.panel2.Controls.Add(Me.btnDagit)
        Me.panel2.Controls.Add(Me.btnClose)
        Me.panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panel2.Location = New System.Drawing.Point(0, 535)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(999, 56)
        Me.panel2.TabIndex = 1
        '
        'btnEtiket
        '
        Me.btnEtiket.Enabled = False
        Me.btnEtiket.Location = New System.Drawing.Point(754, 19)
        Me.btnEtiket.Name = "btnEtiket"
        Me.btnEtiket.Size = New System.Drawing.Size(123, 29)
        Me.btnEtiket.TabIndex = 69
        Me.btnEtiket.Text = "Etiket"
        Me.btnEtiket.UseVisualStyleBackColor = True
        '
        'txt_sBelgeNo
        '
        Me.txt_sBelgeNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txt_sBelgeNo.Location = New System.Drawing.Point(445, 19)
        Me.txt_sBelgeNo.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_sBelgeNo.Name = "txt_sBelgeNo"
        Me.txt_sBelgeNo.Size = New System.Drawing.Size(186, 29)
        Me.txt_sBelgeNo.TabIndex = 68
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(393, 19)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "BelgeNo"
        '
        'btnBildirimYap
        '
        Me.btnBildirimYap.Enabled = False
        Me.btnBildirimYap.Location = New System.Drawing.Point(636, 19)
        Me.btnBildirimYap.Name = "btnBildirimYap"
        Me.btnBildirimYap.Size = New System.Drawing.Size(123, 29)
        Me.btnBildirimYap.TabIndex = 66
        Me.btnBildirimYap.Text = "Bildirim Yap"
        Me.btnBildirimYap.UseVisualStyleBackColor = True
        '
        'txt_sPlakaNo
        '
        Me.txt_sPlakaNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txt_sPlakaNo.Location = New System.Drawing.Point(190, 19)
        Me.txt_sPlakaNo.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_sPlakaNo.Name = "txt_sPlakaNo"
        Me.txt_sPlakaNo.Size = New System.Drawing.Size(199, 29)
        Me.txt_sPlakaNo.TabIndex = 65
        Me.txt_sPlakaNo.Text = "06ABC123"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(151, 19)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Plaka"
        '
        'btnDagit
        '
        Me.btnDagit.Location = New System.Drawing.Point(4, 19)
        Me.btnDagit.Name = "btnDagit"
        Me.btnDagit.Size = New System.Drawing.Size(123, 29)
        Me.btnDagit.TabIndex = 61
        Me.btnDagit.Text = "Dağıt"
        Me.btnDagit.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(869, 19)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(118, 29)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Kapat"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'panel3
        '
        Me.panel3.Controls.Add(Me.GridControl1)
        Me.panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel3.Location = New System.Drawing.Point(0, 118)
        Me.panel3.Name = "panel3"
        Me.panel3.Padding = New System.Windows.Forms.Padding(4)
        Me.panel3.Size = New System.Drawing.Size(999, 417)
        Me.panel3.TabIndex = 2
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(4, 4)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(991, 409)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.Empty.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAnalizStatus, Me.colBelgeNo, Me.colBelgeTipi, Me.colBildirimTarihi, Me.colBildirimTuru, Me.colBildirimciTcKimlikVergiNo, Me.colGidecekIsyeriId, Me.colGidecekYerTuruId, Me.colKalanMiktar, Me.colKunyeNo, Me.colMalinAdi, Me.colMalinCinsKodNo, Me.colMalinCinsi, Me.colMalinKodNo, Me.colMalinMiktari, Me.colMalinSahibiTcKimlikVergiNo, Me.colMalinSatisFiyati, Me.colMalinTuru, Me.colMalinTuruKodNo, Me.colMiktarBirimId, Me.colMiktarBirimiAd, Me.colRusumMiktari, Me.colUniqueId, Me.colUreticiTcKimlikVergiNo, Me.colAracPlakaNo, Me.colMalinKodu, Me.colMalinEskiFiyati})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupPanelText = "Gruplamak İstediğiniz Kolonu Buraya Sürükleyiniz..."
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.Click
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colAnalizStatus
        '
        Me.colAnalizStatus.FieldName = "AnalizStatus"
        Me.colAnalizStatus.Name = "colAnalizStatus"
        Me.colAnalizStatus.OptionsColumn.ReadOnly = True
        '
        'colBelgeNo
        '
        Me.colBelgeNo.FieldName = "BelgeNo"
        Me.colBelgeNo.Name = "colBelgeNo"
        Me.colBelgeNo.OptionsColumn.ReadOnly = True
        Me.colBelgeNo.Visible = True
        Me.colBelgeNo.VisibleIndex = 12
        '
        'colBelgeTipi
        '
        Me.colBelgeTipi.FieldName = "BelgeTipi"
        Me.colBelgeTipi.Name = "colBelgeTipi"
        Me.colBelgeTipi.OptionsColumn.ReadOnly = True
        '
        'colBildirimTarihi
        '
        Me.colBildirimTarihi.FieldName = "BildirimTarihi"
        Me.colBildirimTarihi.Name = "colBildirimTarihi"
        Me.colBildirimTarihi.OptionsColumn.ReadOnly = True
        Me.colBildirimTarihi.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "BildirimTarihi", "{0}")})
        Me.colBildirimTarihi.Visible = True
        Me.colBildirimTarihi.VisibleIndex = 0
        '
        'colBildirimTuru
        '
        Me.colBildirimTuru.FieldName = "BildirimTuru"
        Me.colBildirimTuru.Name = "colBildirimTuru"
        Me.colBildirimTuru.OptionsColumn.ReadOnly = True
        '
        'colBildirimciTcKimlikVergiNo
        '
        Me.colBildirimciTcKimlikVergiNo.FieldName = "BildirimciTcKimlikVergiNo"
        Me.colBildirimciTcKimlikVergiNo.Name = "colBildirimciTcKimlikVergiNo"
        Me.colBildirimciTcKimlikVergiNo.OptionsColumn.ReadOnly = True
        '
        'colGidecekIsyeriId
        '
        Me.colGidecekIsyeriId.Caption = "GidecekIsyeriId"
        Me.colGidecekIsyeriId.FieldName = "GidecekIsyeriId"
        Me.colGidecekIsyeriId.Name = "colGidecekIsyeriId"
        Me.colGidecekIsyeriId.OptionsColumn.ReadOnly = True
        '
        'colGidecekYerTuruId
        '
        Me.colGidecekYerTuruId.FieldName = "GidecekYerTuruId"
        Me.colGidecekYerTuruId.Name = "colGidecekYerTuruId"
        Me.colGidecekYerTuruId.OptionsColumn.ReadOnly = True
        '
        'colKalanMiktar
        '
        Me.colKalanMiktar.FieldName = "KalanMiktar"
        Me.colKalanMiktar.Name = "colKalanMiktar"
        Me.colKalanMiktar.OptionsColumn.ReadOnly = True
        Me.colKalanMiktar.Visible = True
        Me.colKalanMiktar.VisibleIndex = 1
        '
        'colKunyeNo
        '
        Me.colKunyeNo.FieldName = "KunyeNo"
        Me.colKunyeNo.Name = "colKunyeNo"
        Me.colKunyeNo.OptionsColumn.ReadOnly = True
        Me.colKunyeNo.Visible = True
        Me.colKunyeNo.VisibleIndex = 2
        '
        'colMalinAdi
        '
        Me.colMalinAdi.FieldName = "MalinAdi"
        Me.colMalinAdi.Name = "colMalinAdi"
        Me.colMalinAdi.OptionsColumn.ReadOnly = True
        Me.colMalinAdi.Visible = True
        Me.colMalinAdi.VisibleIndex = 3
        '
        'colMalinCinsKodNo
        '
        Me.colMalinCinsKodNo.FieldName = "MalinCinsKodNo"
        Me.colMalinCinsKodNo.Name = "colMalinCinsKodNo"
        Me.colMalinCinsKodNo.OptionsColumn.ReadOnly = True
        '
        'colMalinCinsi
        '
        Me.colMalinCinsi.FieldName = "MalinCinsi"
        Me.colMalinCinsi.Name = "colMalinCinsi"
        Me.colMalinCinsi.OptionsColumn.ReadOnly = True
        Me.colMalinCinsi.Visible = True
        Me.colMalinCinsi.VisibleIndex = 4
        '
        'colMalinKodNo
        '
        Me.colMalinKodNo.FieldName = "MalinKodNo"
        Me.colMalinKodNo.Name = "colMalinKodNo"
        Me.colMalinKodNo.OptionsColumn.ReadOnly = True
        '
        'colMalinMiktari
        '
        Me.colMalinMiktari.FieldName = "MalinMiktari"
        Me.colMalinMiktari.Name = "colMalinMiktari"
        Me.colMalinMiktari.OptionsColumn.ReadOnly = True
        Me.colMalinMiktari.Visible = True
        Me.colMalinMiktari.VisibleIndex = 8
        '
        'colMalinSahibiTcKimlikVergiNo
        '
        Me.colMalinSahibiTcKimlikVergiNo.FieldName = "MalinSahibiTcKimlikVergiNo"
        Me.colMalinSahibiTcKimlikVergiNo.Name = "colMalinSahibiTcKimlikVergiNo"
        Me.colMalinSahibiTcKimlikVergiNo.OptionsColumn.ReadOnly = True
        '
        'colMalinSatisFiyati
        '
        Me.colMalinSatisFiyati.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colMalinSatisFiyati.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colMalinSatisFiyati.AppearanceCell.Options.UseBackColor = True
        Me.colMalinSatisFiyati.AppearanceCell.Options.UseFont = True
        Me.colMalinSatisFiyati.DisplayFormat.FormatString = "#,#.###"
        Me.colMalinSatisFiyati.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMalinSatisFiyati.FieldName = "MalinSatisFiyati"
        Me.colMalinSatisFiyati.Name = "colMalinSatisFiyati"
        Me.colMalinSatisFiyati.OptionsColumn.ReadOnly = True
        Me.colMalinSatisFiyati.Visible = True
        Me.colMalinSatisFiyati.VisibleIndex = 6
        '
        'colMalinTuru
        '
        Me.colMalinTuru.FieldName = "MalinTuru"
        Me.colMalinTuru.Name = "colMalinTuru"
        Me.colMalinTuru.OptionsColumn.ReadOnly = True
        Me.colMalinTuru.Visible = True
        Me.colMalinTuru.VisibleIndex = 10
        '
        'colMalinTuruKodNo
        '
        Me.colMalinTuruKodNo.FieldName = "MalinTuruKodNo"
        Me.colMalinTuruKodNo.Name = "colMalinTuruKodNo"
        Me.colMalinTuruKodNo.OptionsColumn.ReadOnly = True
        '
        'colMiktarBirimId
        '
        Me.colMiktarBirimId.FieldName = "MiktarBirimId"
        Me.colMiktarBirimId.Name = "colMiktarBirimId"
        Me.colMiktarBirimId.OptionsColumn.ReadOnly = True
        '
        'colMiktarBirimiAd
        '
        Me.colMiktarBirimiAd.FieldName = "MiktarBirimiAd"
        Me.colMiktarBirimiAd.Name = "colMiktarBirimiAd"
        Me.colMiktarBirimiAd.OptionsColumn.ReadOnly = True
        Me.colMiktarBirimiAd.Visible = True
        Me.colMiktarBirimiAd.VisibleIndex = 9
        '
        'colRusumMiktari
        '
        Me.colRusumMiktari.FieldName = "RusumMiktari"
        Me.colRusumMiktari.Name = "colRusumMiktari"
        Me.colRusumMiktari.OptionsColumn.ReadOnly = True
        '
        'colUniqueId
        '
        Me.colUniqueId.FieldName = "UniqueId"
        Me.colUniqueId.Name = "colUniqueId"
        Me.colUniqueId.OptionsColumn.ReadOnly = True
        '
        'colUreticiTcKimlikVergiNo
        '
        Me.colUreticiTcKimlikVergiNo.FieldName = "UreticiTcKimlikVergiNo"
        Me.colUreticiTcKimlikVergiNo.Name = "colUreticiTcKimlikVergiNo"
        Me.colUreticiTcKimlikVergiNo.OptionsColumn.ReadOnly = True
        '
        'colAracPlakaNo
        '
        Me.colAracPlakaNo.Caption = "AracPlakaNo"
        Me.colAracPlakaNo.FieldName = "AracPlakaNo"
        Me.colAracPlakaNo.Name = "colAracPlakaNo"
        Me.colAracPlakaNo.OptionsColumn.ReadOnly = True
        Me.colAracPlakaNo.Visible = True
        Me.colAracPlakaNo.VisibleIndex = 11
        '
        'colMalinKodu
        '
        Me.colMalinKodu.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colMalinKodu.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colMalinKodu.AppearanceCell.Options.UseBackColor = True
        Me.colMalinKodu.AppearanceCell.Options.UseFont = True
        Me.colMalinKodu.Caption = "MalinKodu"
        Me.colMalinKodu.FieldName = "MalinKodu"
        Me.colMalinKodu.Name = "colMalinKodu"
        Me.colMalinKodu.Visible = True
        Me.colMalinKodu.VisibleIndex = 5
        '
        'colMalinEskiFiyati
        '
        Me.colMalinEskiFiyati.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.colMalinEskiFiyati.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colMalinEskiFiyati.AppearanceCell.Options.UseBackColor = True
        Me.colMalinEskiFiyati.AppearanceCell.Options.UseFont = True
        Me.colMalinEskiFiyati.Caption = "Eski Fiyat"
        Me.colMalinEskiFiyati.DisplayFormat.FormatString = "#,#.###"
        Me.colMalinEskiFiyati.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMalinEskiFiyati.FieldName = "MalinEskiFiyati"
        Me.colMalinEskiFiyati.Name = "colMalinEskiFiyati"
        Me.colMalinEskiFiyati.Visible = True
        Me.colMalinEskiFiyati.VisibleIndex = 7
        '
        'bsBildirimSorgu
        '
        Me.bsBildirimSorgu.DataSource = GetType(ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BildirimSorguDTO)
        '
        'ds_Etiket
        '
        Me.ds_Etiket.DataSetName = "NewDataSet"
        Me.ds_Etiket.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12})
        Me.DataTable1.TableName = "tbEtiket"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "MalinKunyeNo"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "KayitTarihi"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "UretimTarihi"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "UreticisininAdUnvani"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "MalinAdi"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "MalinCinsAdi"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "UretimYeri"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "UretimSekliId"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "UretimSekliAdi"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "MalinEskiFiyati"
        Me.DataColumn10.DataType = GetType(Decimal)
        Me.DataColumn10.DefaultValue = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "MalinSatisFiyati"
        Me.DataColumn11.DataType = GetType(Decimal)
        Me.DataColumn11.DefaultValue = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "MalinKodu"
        Me.DataColumn12.DefaultValue = " "
        '
        'bsBildirimEtiket
        '
        Me.bsBildirimEtiket.DataSource = GetType(ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BildirimEtiketDTO)
        Me.bsBildirimEtiket.Filter = ""
        '
        'BildirimSorguPresenter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(999, 591)
        Me.Controls.Add(Me.panel3)
        Me.Controls.Add(Me.panel2)
        Me.Controls.Add(Me.panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "BildirimSorguPresenter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bildirim Sorgulama"
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        CType(Me.nmKunyeNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel2.ResumeLayout(False)
        Me.panel2.PerformLayout()
        Me.panel3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBildirimSorgu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds_Etiket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBildirimEtiket, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panel1 As System.Windows.Forms.Panel
    Friend WithEvents panel2 As System.Windows.Forms.Panel
    Friend WithEvents panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmbKunyeTuru As System.Windows.Forms.ComboBox
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents btnSorgula As System.Windows.Forms.Button
    Friend WithEvents dtBitisTarihi As System.Windows.Forms.DateTimePicker
    Friend WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents dtBaslangicTarihi As System.Windows.Forms.DateTimePicker
    Friend WithEvents label2 As System.Windows.Forms.Label
    Friend WithEvents nmKunyeNo As System.Windows.Forms.NumericUpDown
    Friend WithEvents label10 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents bsBildirimSorgu As System.Windows.Forms.BindingSource
    Friend WithEvents chkKalanMiktariSifirdanBuyukOlanlar As System.Windows.Forms.CheckBox
    Friend WithEvents bildirimciDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents malinSahibiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bildirmKaynagiAdiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtUniqueId As System.Windows.Forms.TextBox
    Friend WithEvents label4 As System.Windows.Forms.Label
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAnalizStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBelgeNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBelgeTipi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBildirimTarihi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBildirimTuru As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBildirimciTcKimlikVergiNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGidecekIsyeriId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGidecekYerTuruId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKalanMiktar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKunyeNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMalinAdi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMalinCinsKodNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMalinCinsi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMalinKodNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMalinMiktari As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMalinSahibiTcKimlikVergiNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMalinSatisFiyati As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMalinTuru As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMalinTuruKodNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMiktarBirimId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMiktarBirimiAd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRusumMiktari As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUniqueId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUreticiTcKimlikVergiNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAracPlakaNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDagit As System.Windows.Forms.Button
    Friend WithEvents btnBildirimYap As System.Windows.Forms.Button
    Friend WithEvents txt_sPlakaNo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_sBelgeNo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ds_Etiket As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents btnEtiket As System.Windows.Forms.Button
    Friend WithEvents sec_Sube As System.Windows.Forms.ComboBox
    Private WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents bsBildirimEtiket As System.Windows.Forms.BindingSource
    Friend WithEvents colMalinKodu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMalinEskiFiyati As DevExpress.XtraGrid.Columns.GridColumn
End Class
