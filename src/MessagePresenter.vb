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

    ''' <summary>
    ''' Shows a failed call of any service response: its Sonuc's code and message, else the first
    ''' of a non-empty HataKodlari, else IslemKodu alone.
    ''' </summary>
    Public Sub ShowErrorResponse(ByVal response As Object)
        If Not response.Sonuc Is Nothing Then
            ShowErrorMessage(String.Format("Hata Kodu : {0}, Hata Mesajı : {1}", response.Sonuc.HataKodu, response.Sonuc.Mesaj))
        ElseIf Not response.HataKodlari Is Nothing AndAlso response.HataKodlari.Count > 0 Then
            ShowErrorMessage(String.Format("Hata Kodu : {0}, Hata Mesajı : {1}", response.HataKodlari(0).HataKodu, response.HataKodlari(0).Mesaj))
        Else
            ShowErrorMessage(response.IslemKodu)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hiding ends the modal ShowDialog call and keeps the instance so it can be shown
        ' again.
        Me.Hide()
    End Sub

End Class
