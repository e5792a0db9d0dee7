<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BildirimEtiketPresenter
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.btnSorgula = New System.Windows.Forms.Button()
        Me.cmbBelde = New System.Windows.Forms.ComboBox()
        Me.cmbIlce = New System.Windows.Forms.ComboBox()
        Me.cmbIl = New System.Windows.Forms.ComboBox()
        Me.txtBelgeNo = New System.Windows.Forms.TextBox()
        Me.txtPlakaNo = New System.Windows.Forms.TextBox()
        Me.dtSorguTarihi = New System.Windows.Forms.DateTimePicker()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.label6 = New System.Windows.Forms.Label()
        Me.bsBildirimEtiket = New System.Windows.Forms.BindingSource(Me.components)
        Me.dataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnKapat = New System.Windows.Forms.Button()
        Me.panel1.SuspendLayout()
        CType(Me.bsBildirimEtiket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'panel1
        '
        Me.panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnSorgula, Me.cmbBelde, Me.cmbIlce, Me.cmbIl, Me.txtBelgeNo, Me.txtPlakaNo, Me.dtSorguTarihi, Me.label1, Me.label2, Me.label3, Me.label4, Me.label5, Me.label6})
        Me.panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(999, 81)
        '
        'label1 .. label6, the boxes beside them
        '
        Me.label1.Location = New System.Drawing.Point(13, 13)
        Me.label1.Text = "Sorgu Tarihi"
        Me.dtSorguTarihi.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtSorguTarihi.Location = New System.Drawing.Point(120, 11)
        Me.dtSorguTarihi.Name = "dtSorguTarihi"
        Me.dtSorguTarihi.Size = New System.Drawing.Size(170, 20)
        Me.label2.Location = New System.Drawing.Point(13, 47)
        Me.label2.Text = "Plaka No"
        Me.txtPlakaNo.Location = New System.Drawing.Point(120, 45)
        Me.txtPlakaNo.Name = "txtPlakaNo"
        Me.txtPlakaNo.Size = New System.Drawing.Size(170, 20)
        Me.label3.Location = New System.Drawing.Point(310, 47)
        Me.label3.Text = "Belge No"
        Me.txtBelgeNo.Location = New System.Drawing.Point(410, 45)
        Me.txtBelgeNo.Name = "txtBelgeNo"
        Me.txtBelgeNo.Size = New System.Drawing.Size(170, 20)
        Me.label4.Location = New System.Drawing.Point(310, 13)
        Me.label4.Text = "Gideceği İl"
        Me.cmbIl.DisplayMember = "IlAdi"
        Me.cmbIl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIl.Location = New System.Drawing.Point(410, 11)
        Me.cmbIl.Name = "cmbIl"
        Me.cmbIl.Size = New System.Drawing.Size(170, 21)
        Me.cmbIl.ValueMember = "Id"
        Me.label5.Location = New System.Drawing.Point(600, 13)
        Me.label5.Text = "İlçe"
        Me.cmbIlce.DisplayMember = "IlceAdi"
        Me.cmbIlce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIlce.Location = New System.Drawing.Point(660, 11)
        Me.cmbIlce.Name = "cmbIlce"
        Me.cmbIlce.Size = New System.Drawing.Size(170, 21)
        Me.cmbIlce.ValueMember = "Id"
        Me.label6.Location = New System.Drawing.Point(600, 47)
        Me.label6.Text = "Belde"
        Me.cmbBelde.DisplayMember = "BeldeAdi"
        Me.cmbBelde.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBelde.Location = New System.Drawing.Point(660, 45)
        Me.cmbBelde.Name = "cmbBelde"
        Me.cmbBelde.Size = New System.Drawing.Size(170, 21)
        Me.cmbBelde.ValueMember = "Id"
        '
        'btnSorgula
        '
        Me.btnSorgula.Location = New System.Drawing.Point(845, 12)
        Me.btnSorgula.Name = "btnSorgula"
        Me.btnSorgula.Size = New System.Drawing.Size(143, 53)
        Me.btnSorgula.Text = "Sorgula"
        Me.btnSorgula.UseVisualStyleBackColor = True
        '
        'bsBildirimEtiket
        '
        Me.bsBildirimEtiket.DataSource = GetType(ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference.BildirimEtiketDTO)
        '
        'dataGridView1
        '
        Me.dataGridView1.AllowUserToAddRows = False
        Me.dataGridView1.AllowUserToDeleteRows = False
        Me.dataGridView1.DataSource = Me.bsBildirimEtiket
        Me.dataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.ReadOnly = True
        Me.dataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnKapat)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(999, 48)
        '
        'btnKapat
        '
        Me.btnKapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnKapat.Location = New System.Drawing.Point(883, 13)
        Me.btnKapat.Name = "btnKapat"
        Me.btnKapat.Size = New System.Drawing.Size(107, 23)
        Me.btnKapat.Text = "&Kapat"
        Me.btnKapat.UseVisualStyleBackColor = True
        '
        'BildirimEtiketPresenter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnKapat
        Me.ClientSize = New System.Drawing.Size(999, 591)
        Me.Controls.Add(Me.dataGridView1)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "BildirimEtiketPresenter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bildirim Etiket"
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        CType(Me.bsBildirimEtiket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private panel1 As System.Windows.Forms.Panel
    Private label1 As System.Windows.Forms.Label
    Private label2 As System.Windows.Forms.Label
    Private label3 As System.Windows.Forms.Label
    Private label4 As System.Windows.Forms.Label
    Private label5 As System.Windows.Forms.Label
    Private label6 As System.Windows.Forms.Label
    Private dtSorguTarihi As System.Windows.Forms.DateTimePicker
    Private txtPlakaNo As System.Windows.Forms.TextBox
    Private txtBelgeNo As System.Windows.Forms.TextBox
    Friend WithEvents cmbIl As System.Windows.Forms.ComboBox
    Friend WithEvents cmbIlce As System.Windows.Forms.ComboBox
    Private cmbBelde As System.Windows.Forms.ComboBox
    Private bsBildirimEtiket As System.Windows.Forms.BindingSource
    Private dataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnSorgula As System.Windows.Forms.Button
    Private Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnKapat As System.Windows.Forms.Button
End Class
