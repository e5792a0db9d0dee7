Public Class MessagePresenter
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sets the title on each call because one instance may show either kind of message. The
    ''' call blocks until the dialog closes.
    ''' </summary>
    Public Sub ShowErrorMessage(ByVal msg As String)
        txtMessage.Text = msg
        Me.Text = "Servis Çağrısı Hata Oluşturdu"
        ShowDialog()
    End Sub

    Public Sub ShowSuccessMessage(ByVal msg As String)
        txtMessage.Text = msg
        Me.Text = "Servis Çağrısı Başarılı"
        ShowDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hiding ends the modal ShowDialog call and keeps the instance so it can be shown
        ' again.
        Me.Hide()
    End Sub

End Class
