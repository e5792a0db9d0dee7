<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KayitliKisiSorguPresenter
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
        Me.label1 = New System.Windows.Forms.Label()
        Me.txtTcKimlikVergiNolar = New System.Windows.Forms.TextBox()
        Me.btnSorgula = New System.Windows.Forms.Button()
        Me.btnKapat = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(13, 13)
        Me.label1.Text = "TC Kimlik / Vergi No (her satıra bir numara)"
        '
        'txtTcKimlikVergiNolar
        '
        Me.txtTcKimlikVergiNolar.Location = New System.Drawing.Point(16, 35)
        Me.txtTcKimlikVergiNolar.Multiline = True
        Me.txtTcKimlikVergiNolar.Name = "txtTcKimlikVergiNolar"
        Me.txtTcKimlikVergiNolar.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTcKimlikVergiNolar.Size = New System.Drawing.Size(300, 200)
        '
        'btnSorgula
        '
        Me.btnSorgula.Location = New System.Drawing.Point(16, 245)
        Me.btnSorgula.Name = "btnSorgula"
        Me.btnSorgula.Size = New System.Drawing.Size(107, 23)
        Me.btnSorgula.Text = "Sorgula"
        Me.btnSorgula.UseVisualStyleBackColor = True
        '
        'btnKapat
        '
        Me.btnKapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnKapat.Location = New System.Drawing.Point(209, 245)
        Me.btnKapat.Name = "btnKapat"
        Me.btnKapat.Size = New System.Drawing.Size(107, 23)
        Me.btnKapat.Text = "&Kapat"
        Me.btnKapat.UseVisualStyleBackColor = True
        '
        'KayitliKisiSorguPresenter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnKapat
        Me.ClientSize = New System.Drawing.Size(334, 282)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.txtTcKimlikVergiNolar)
        Me.Controls.Add(Me.btnSorgula)
        Me.Controls.Add(Me.btnKapat)
        Me.Name = "KayitliKisiSorguPresenter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kayıtlı Kişi Sorgula"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private label1 As System.Windows.Forms.Label
    Private txtTcKimlikVergiNolar As System.Windows.Forms.TextBox
    Friend WithEvents btnSorgula As System.Windows.Forms.Button
    Friend WithEvents btnKapat As System.Windows.Forms.Button
End Class
