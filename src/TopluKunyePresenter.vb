' A modal dialog that queries the Bildirim service for Kunyeler by plate number, document number
' and notification date. ShowPresenter stores the credentials and opens the form. The Sorgula
' click sends them with the form's inputs, then either binds the returned Kunyeler to bsTopluKunye
' or shows an error message.
Imports ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference

Public Class TopluKunyePresenter

    ''' <summary>
    ''' Set only by ShowPresenter before the dialog opens, so each request carries these
    ''' credentials.
    ''' </summary>
    Private userName As String
    Private password As String
    Private servicePassword As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnSorgula_Click(sender As Object, e As EventArgs) Handles btnSorgula.Click
        Dim response As BaseResponseMessageOf_TopluKunyeCevap = Nothing
        Dim request = New BaseRequestMessageOf_TopluKunyeIstek() With { _
             .UserName = Me.userName, _
             .Password = Me.password, _
             .ServicePassword = Me.servicePassword, _
             .Istek = New TopluKunyeIstek() With { _
                .AracPlakaNo = Me.txtPlakaNo.Text, _
                .BelgeNo = Me.txtBelgeNo.Text, _
                .BildirimTarihi = Me.dtSorguTarihi.Value.Date _
              } _
          }
        ' The Finally restores the cursor even when the service call throws; the exception then
        ' leaves the handler before any result is read.
        Cursor.Current = Cursors.WaitCursor
        Try
            Using service = New BildirimServiceClient()
                response = service.BildirimServisTopluKunye(request)
            End Using
        Finally
            Cursor.Current = Cursors.Default
        End Try
        If Not response.Sonuc Is Nothing Then
            ' A HataKodu of zero counts as success. Any other value, e.g. 3, shows that code with
            ' its Mesaj and leaves the grid binding unchanged.
            If response.Sonuc.HataKodu = 0 Then
                bsTopluKunye.DataSource = response.Sonuc.Kunyeler
            Else
                MessageBox.Show(String.Format("Hata Kodu : {0}, Hata Mesajı : {1}", response.Sonuc.HataKodu, response.Sonuc.Mesaj))
            End If
        Else
            ' Without Sonuc, only the first entry of HataKodlari is shown; with neither, or with an
            ' empty HataKodlari, IslemKodu alone.
            If Not response.HataKodlari Is Nothing AndAlso response.HataKodlari.Count > 0 Then
                MessageBox.Show(String.Format("Hata Kodu : {0}, Hata Mesajı : {1}", response.HataKodlari(0).HataKodu, response.HataKodlari(0).Mesaj))
            Else
                MessageBox.Show(response.IslemKodu)
            End If
        End If

    End Sub

    Public Sub ShowPresenter(ByVal userName As String, ByVal password As String, ByVal servicePassword As String)
        Me.userName = userName
        Me.password = password
        Me.servicePassword = servicePassword
        ' ShowDialog blocks the caller until the form closes.
        Me.ShowDialog()
    End Sub

    Private Sub TopluKunyePresenter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The query date starts at today.
        dtSorguTarihi.Value = Date.Today.Date
    End Sub

    Private Sub btnTamam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTamam.Click
        Me.Close()
    End Sub

    Private Sub btnVazgec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVazgec.Click
        Me.Close()
    End Sub

    Private Sub btnEntegreEt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEntegreEt.Click
        MsgBox("Hazır Değil")
    End Sub
End Class
