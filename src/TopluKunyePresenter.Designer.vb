<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TopluKunyePresenter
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TopluKunyePresenter))
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.btnSorgula = New System.Windows.Forms.Button()
        Me.txtBelgeNo = New System.Windows.Forms.TextBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.txtPlakaNo = New System.Windows.Forms.TextBox()
        Me.dtSorguTarihi = New System.Windows.Forms.DateTimePicker()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.bsTopluKunye = New System.Windows.Forms.BindingSource(Me.components)
        Me.dataGridView1 = New System.Windows.Forms.DataGridView()
        Me.aracPlakaNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bildirimciDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gidecekYerIsletenTcKimlikVergiNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kayitTarihiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.malinAdiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.malinKunyeNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.malinMiktarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.malinSahibAdiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.malinSahibiTcVergiNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.miktarBirimAdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.miktarBirimIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.neredenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nereyeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tcKimlikVergiNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BelgeNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BelgeTipiAdi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnVazgec = New System.Windows.Forms.Button()
        Me.btnTamam = New System.Windows.Forms.Button()
        Me.btnEntegreEt = New System.Windows.Forms.Button()
        Me.panel1.SuspendLayout()
        CType(Me.bsTopluKunye, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.btnSorgula)
        Me.panel1.Controls.Add(Me.txtBelgeNo)
        Me.panel1.Controls.Add(Me.label3)
        Me.panel1.Controls.Add(Me.txtPlakaNo)
        Me.panel1.Controls.Add(Me.dtSorguTarihi)
        Me.panel1.Controls.Add(Me.label2)
        Me.panel1.Controls.Add(Me.label1)
        Me.panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.panel1.Location = New System.Drawing.Point(0, 0)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(999, 81)
        Me.panel1.TabIndex = 1
        '
        'btnSorgula
        '
        Me.btnSorgula.Location = New System.Drawing.Point(603, 12)
        Me.btnSorgula.Name = "btnSorgula"
        Me.btnSorgula.Size = New System.Drawing.Size(143, 53)
        Me.btnSorgula.TabIndex = 64
        Me.btnSorgula.Text = "Listele"
        Me.btnSorgula.UseVisualStyleBackColor = True
        '
        'txtBelgeNo
        '
        Me.txtBelgeNo.Location = New System.Drawing.Point(84, 45)
        Me.txtBelgeNo.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBelgeNo.Name = "txtBelgeNo"
        Me.txtBelgeNo.Size = New System.Drawing.Size(170, 20)
        Me.txtBelgeNo.TabIndex = 63
        Me.txtBelgeNo.Text = " "
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(13, 47)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(51, 13)
        Me.label3.TabIndex = 62
        Me.label3.Text = "Belge No"
        '
        'txtPlakaNo
        '
        Me.txtPlakaNo.Location = New System.Drawing.Point(84, 11)
        Me.txtPlakaNo.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPlakaNo.Name = "txtPlakaNo"
        Me.txtPlakaNo.Size = New System.Drawing.Size(170, 20)
        Me.txtPlakaNo.TabIndex = 61
        Me.txtPlakaNo.Text = " "
        '
        'dtSorguTarihi
        '
        Me.dtSorguTarihi.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtSorguTarihi.Location = New System.Drawing.Point(385, 11)
        Me.dtSorguTarihi.Name = "dtSorguTarihi"
        Me.dtSorguTarihi.Size = New System.Drawing.Size(200, 20)
        Me.dtSorguTarihi.TabIndex = 57
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(296, 14)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(64, 13)
        Me.label2.TabIndex = 56
        Me.label2.Text = "Sorgu Tarihi"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(13, 13)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(51, 13)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Plaka No"
        '
        'bsTopluKunye
        '
        Me.bsTopluKunye.DataSource = GetType(ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.TopluKunyeDTO)
        '
        'dataGridView1
        '
        Me.dataGridView1.AllowUserToAddRows = False
        Me.dataGridView1.AllowUserToDeleteRows = False
        Me.dataGridView1.AutoGenerateColumns = False
        Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.aracPlakaNoDataGridViewTextBoxColumn, Me.bildirimciDataGridViewTextBoxColumn, Me.gidecekYerIsletenTcKimlikVergiNoDataGridViewTextBoxColumn, Me.kayitTarihiDataGridViewTextBoxColumn, Me.malinAdiDataGridViewTextBoxColumn, Me.malinKunyeNoDataGridViewTextBoxColumn, Me.malinMiktarDataGridViewTextBoxColumn, Me.malinSahibAdiDataGridViewTextBoxColumn, Me.malinSahibiTcVergiNoDataGridViewTextBoxColumn, Me.miktarBirimAdDataGridViewTextBoxColumn, Me.miktarBirimIdDataGridViewTextBoxColumn, Me.neredenDataGridViewTextBoxColumn, Me.nereyeDataGridViewTextBoxColumn, Me.tcKimlikVergiNoDataGridViewTextBoxColumn, Me.BelgeNo, Me.BelgeTipiAdi})
        Me.dataGridView1.DataSource = Me.bsTopluKunye
        Me.dataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dataGridView1.Location = New System.Drawing.Point(0, 81)
        Me.dataGridView1.Margin = New System.Windows.Forms.Padding(2)
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.RowTemplate.Height = 24
        Me.dataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dataGridView1.Size = New System.Drawing.Size(999, 462)
        Me.dataGridView1.TabIndex = 2
        '
        'aracPlakaNoDataGridViewTextBoxColumn
        '
        Me.aracPlakaNoDataGridViewTextBoxColumn.DataPropertyName = "AracPlakaNo"
        Me.aracPlakaNoDataGridViewTextBoxColumn.HeaderText = "AracPlakaNo"
        Me.aracPlakaNoDataGridViewTextBoxColumn.Name = "aracPlakaNoDataGridViewTextBoxColumn"
        '
        'bildirimciDataGridViewTextBoxColumn
        '
        Me.bildirimciDataGridViewTextBoxColumn.DataPropertyName = "Bildirimci"
        Me.bildirimciDataGridViewTextBoxColumn.HeaderText = "Bildirimci"
        Me.bildirimciDataGridViewTextBoxColumn.Name = "bildirimciDataGridViewTextBoxColumn"
        '
        'gidecekYerIsletenTcKimlikVergiNoDataGridViewTextBoxColumn
        '
        Me.gidecekYerIsletenTcKimlikVergiNoDataGridViewTextBoxColumn.DataPropertyName = "GidecekYerIsletenTcKimlikVergiNo"
        Me.gidecekYerIsletenTcKimlikVergiNoDataGridViewTextBoxColumn.HeaderText = "GidecekYerIsletenTcKimlikVergiNo"
        Me.gidecekYerIsletenTcKimlikVergiNoDataGridViewTextBoxColumn.Name = "gidecekYerIsletenTcKimlikVergiNoDataGridViewTextBoxColumn"
        '
        'kayitTarihiDataGridViewTextBoxColumn
        '
        Me.kayitTarihiDataGridViewTextBoxColumn.DataPropertyName = "KayitTarihi"
        Me.kayitTarihiDataGridViewTextBoxColumn.HeaderText = "KayitTarihi"
        Me.kayitTarihiDataGridViewTextBoxColumn.Name = "kayitTarihiDataGridViewTextBoxColumn"
        '
        'malinAdiDataGridViewTextBoxColumn
        '
        Me.malinAdiDataGridViewTextBoxColumn.DataPropertyName = "MalinAdi"
        Me.malinAdiDataGridViewTextBoxColumn.HeaderText = "MalinAdi"
        Me.malinAdiDataGridViewTextBoxColumn.Name = "malinAdiDataGridViewTextBoxColumn"
        '
        'malinKunyeNoDataGridViewTextBoxColumn
        '
        Me.malinKunyeNoDataGridViewTextBoxColumn.DataPropertyName = "MalinKunyeNo"
        Me.malinKunyeNoDataGridViewTextBoxColumn.HeaderText = "MalinKunyeNo"
        Me.malinKunyeNoDataGridViewTextBoxColumn.Name = "malinKunyeNoDataGridViewTextBoxColumn"
        '
        'malinMiktarDataGridViewTextBoxColumn
        '
        Me.malinMiktarDataGridViewTextBoxColumn.DataPropertyName = "MalinMiktar"
        Me.malinMiktarDataGridViewTextBoxColumn.HeaderText = "MalinMiktar"
        Me.malinMiktarDataGridViewTextBoxColumn.Name = "malinMiktarDataGridViewTextBoxColumn"
        '
        'malinSahibAdiDataGridViewTextBoxColumn
        '
        Me.malinSahibAdiDataGridViewTextBoxColumn.DataPropertyName = "MalinSahibAdi"
        Me.malinSahibAdiDataGridViewTextBoxColumn.HeaderText = "MalinSahibAdi"
        Me.malinSahibAdiDataGridViewTextBoxColumn.Name = "malinSahibAdiDataGridViewTextBoxColumn"
        '
        'malinSahibiTcVergiNoDataGridViewTextBoxColumn
        '
        Me.malinSahibiTcVergiNoDataGridViewTextBoxColumn.DataPropertyName = "MalinSahibiTcVergiNo"
        Me.malinSahibiTcVergiNoDataGridViewTextBoxColumn.HeaderText = "MalinSahibiTcVergiNo"
        Me.malinSahibiTcVergiNoDataGridViewTextBoxColumn.Name = "malinSahibiTcVergiNoDataGridViewTextBoxColumn"
        '
        'miktarBirimAdDataGridViewTextBoxColumn
        '
        Me.miktarBirimAdDataGridViewTextBoxColumn.DataPropertyName = "MiktarBirimAd"
        Me.miktarBirimAdDataGridViewTextBoxColumn.HeaderText = "MiktarBirimAd"
        Me.miktarBirimAdDataGridViewTextBoxColumn.Name = "miktarBirimAdDataGridViewTextBoxColumn"
        '
        'miktarBirimIdDataGridViewTextBoxColumn
        '
        Me.miktarBirimIdDataGridViewTextBoxColumn.DataPropertyName = "MiktarBirimId"
        Me.miktarBirimIdDataGridViewTextBoxColumn.HeaderText = "MiktarBirimId"
        Me.miktarBirimIdDataGridViewTextBoxColumn.Name = "miktarBirimIdDataGridViewTextBoxColumn"
        '
        'neredenDataGridViewTextBoxColumn
        '
        Me.neredenDataGridViewTextBoxColumn.DataPropertyName = "Nereden"
        Me.neredenDataGridViewTextBoxColumn.HeaderText = "Nereden"
        Me.neredenDataGridViewTextBoxColumn.Name = "neredenDataGridViewTextBoxColumn"
        '
        'nereyeDataGridViewTextBoxColumn
        '
        Me.nereyeDataGridViewTextBoxColumn.DataPropertyName = "Nereye"
        Me.nereyeDataGridViewTextBoxColumn.HeaderText = "Nereye"
        Me.nereyeDataGridViewTextBoxColumn.Name = "nereyeDataGridViewTextBoxColumn"
        '
        'tcKimlikVergiNoDataGridViewTextBoxColumn
        '
        Me.tcKimlikVergiNoDataGridViewTextBoxColumn.DataPropertyName = "TcKimlikVergiNo"
        Me.tcKimlikVergiNoDataGridViewTextBoxColumn.HeaderText = "TcKimlikVergiNo"
        Me.tcKimlikVergiNoDataGridViewTextBoxColumn.Name = "tcKimlikVergiNoDataGridViewTextBoxColumn"
        '
        'BelgeNo
        '
        Me.BelgeNo.DataPropertyName = "BelgeNo"
        Me.BelgeNo.HeaderText = "BelgeNo"
        Me.BelgeNo.Name = "BelgeNo"
        '
        'BelgeTipiAdi
        '
        Me.BelgeTipiAdi.DataPropertyName = "BelgeTipiAdi"
        Me.BelgeTipiAdi.HeaderText = "BelgeTipiAdi"
        Me.BelgeTipiAdi.Name = "BelgeTipiAdi"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnVazgec)
        Me.Panel2.Controls.Add(Me.btnTamam)
        Me.Panel2.Controls.Add(Me.btnEntegreEt)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 543)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(999, 48)
        Me.Panel2.TabIndex = 3
        '
        'btnVazgec
        '
        Me.btnVazgec.Location = New System.Drawing.Point(883, 13)
        Me.btnVazgec.Name = "btnVazgec"
        Me.btnVazgec.Size = New System.Drawing.Size(107, 23)
        Me.btnVazgec.TabIndex = 2
        Me.btnVazgec.Text = "&Vazgeç"
        Me.btnVazgec.UseVisualStyleBackColor = True
        '
        'btnTamam
        '
        Me.btnTamam.Location = New System.Drawing.Point(776, 13)
        Me.btnTamam.Name = "btnTamam"
        Me.btnTamam.Size = New System.Drawing.Size(107, 23)
        Me.btnTamam.TabIndex = 1
        Me.btnTamam.Text = "&Tamam"
        Me.btnTamam.UseVisualStyleBackColor = True
        '
        'btnEntegreEt
        '
        Me.btnEntegreEt.Location = New System.Drawing.Point(16, 13)
        Me.btnEntegreEt.Name = "btnEntegreEt"
        Me.btnEntegreEt.Size = New System.Drawing.Size(107, 23)
        Me.btnEntegreEt.TabIndex = 0
        Me.btnEntegreEt.Text = "&Entegre Et"
        Me.btnEntegreEt.UseVisualStyleBackColor = True
        '
        'TopluKunyePresenter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(999, 591)
        Me.Controls.Add(Me.dataGridView1)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "TopluKunyePresenter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TopluKunyePresenter"
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        CType(Me.bsTopluKunye, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private panel1 As System.Windows.Forms.Panel
    Private txtPlakaNo As System.Windows.Forms.TextBox
    Private dtSorguTarihi As System.Windows.Forms.DateTimePicker
    Private label2 As System.Windows.Forms.Label
    Private label1 As System.Windows.Forms.Label
    Private bsTopluKunye As System.Windows.Forms.BindingSource
    Private dataGridView1 As System.Windows.Forms.DataGridView
    Private txtBelgeNo As System.Windows.Forms.TextBox
    Private label3 As System.Windows.Forms.Label
    Private aracPlakaNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private bildirimciDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private gidecekYerIsletenTcKimlikVergiNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private kayitTarihiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private malinAdiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private malinKunyeNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private malinMiktarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private malinSahibAdiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private malinSahibiTcVergiNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private miktarBirimAdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private miktarBirimIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private neredenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private nereyeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private tcKimlikVergiNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private BelgeNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Private BelgeTipiAdi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnSorgula As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnVazgec As System.Windows.Forms.Button
    Friend WithEvents btnTamam As System.Windows.Forms.Button
    Friend WithEvents btnEntegreEt As System.Windows.Forms.Button
End Class
