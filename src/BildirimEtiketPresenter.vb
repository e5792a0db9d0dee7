Imports ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference

''' <summary>
''' Label data of the owner's notifications of a day, going to the chosen il, ilçe and belde. The
''' lists come through Service.Genel, whose credentials the caller sets.
''' </summary>
Public Class BildirimEtiketPresenter

    ''' <summary>
    ''' Credentials set by ShowPresenter; userName is also sent as the owner's identity number in
    ''' every query request.
    ''' </summary>
    Private userName As String
    Private password As String
    Private servicePassword As String

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The fields are stored before ShowDialog, so that Load and the query handler can read them.
    ''' The call blocks until the form closes.
    ''' </summary>
    Public Sub ShowPresenter(ByVal userName As String, ByVal password As String, ByVal servicePassword As String)
        Me.userName = userName
        Me.password = password
        Me.servicePassword = servicePassword
        Me.ShowDialog()
    End Sub

    Private Sub BildirimEtiketPresenter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the default query date to today, with no time part.
        dtSorguTarihi.Value = Date.Today.Date
        ' Binding the il list can raise cmbIl's SelectedIndexChanged, which then fills the ilçe
        ' list and, in turn, the belde list.
        cmbIl.DataSource = Service.Genel.GetIlListesi
    End Sub

    Private Sub cmbIl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbIl.SelectedIndexChanged
        ' The guard skips the lookup while there is no selection, for example during binding or
        ' when the list is empty.
        If cmbIl.SelectedValue IsNot Nothing Then cmbIlce.DataSource = Service.Genel.GetIlceListesi(cmbIl.SelectedValue)
    End Sub

    Private Sub cmbIlce_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbIlce.SelectedIndexChanged
        If cmbIlce.SelectedValue IsNot Nothing Then cmbBelde.DataSource = Service.Genel.GetBeldeListesi(cmbIlce.SelectedValue)
    End Sub

    Private Sub btnSorgula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSorgula.Click
        Dim response As BaseResponseMessageOf_BildirimEtiketCevap = Nothing
        Dim request = New BaseRequestMessageOf_BildirimEtiketIstek() With { _
             .UserName = Me.userName, _
             .Password = Me.password, _
             .ServicePassword = Me.servicePassword, _
             .Istek = New BildirimEtiketIstek() With { _
                .MalinSahibiTcKimlikNo = Me.userName, _
                .BildirimTarihi = Me.dtSorguTarihi.Value.Date, _
                .AracPlakaNo = Me.txtPlakaNo.Text, _
                .BelgeNo = Me.txtBelgeNo.Text, _
                .GidecekYerIlId = If(cmbIl.SelectedValue, 0), _
                .GidecekYerIlceId = If(cmbIlce.SelectedValue, 0), _
                .GidecekYerBeldeId = If(cmbBelde.SelectedValue, 0) _
              } _
          }
        ' The Finally block restores the cursor even when the call throws. Using disposes the
        ' client before the response is read.
        Cursor.Current = Cursors.WaitCursor
        Try
            Using service = New BildirimServiceClient()
                response = service.BildirimServisBildirimEtiket(request)
            End Using
        Finally
            Cursor.Current = Cursors.Default
        End Try
        ' Kunyeler is bound only when Sonuc is present and HataKodu is 0. Otherwise the whole
        ' response goes to MessagePresenter, and the grid keeps its earlier rows.
        If Not response.Sonuc Is Nothing AndAlso response.Sonuc.HataKodu = 0 Then
            bsBildirimEtiket.DataSource = response.Sonuc.Kunyeler
        Else
            Call New MessagePresenter().ShowErrorResponse(response)
        End If
    End Sub

    ''' <summary>
    ''' Closing ends ShowDialog, which returns control to ShowPresenter's caller.
    ''' </summary>
    Private Sub btnKapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKapat.Click
        Me.Close()
    End Sub
End Class
