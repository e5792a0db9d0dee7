Imports ELVEDOR.JALTAZO.Bildirim.TestApp.BildirimServiceReference
Imports System.Text

''' <summary>
''' Asks whether the TC / tax numbers in the box, one a line, are registered persons, and shows
''' each number's sıfat ids.
''' </summary>
Public Class KayitliKisiSorguPresenter

    Private userName As String
    Private password As String
    Private servicePassword As String

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Stores the credentials before ShowDialog, because the query button reads them from these
    ''' fields. The call blocks until the modal form closes.
    ''' </summary>
    Public Sub ShowPresenter(ByVal userName As String, ByVal password As String, ByVal servicePassword As String)
        Me.userName = userName
        Me.password = password
        Me.servicePassword = servicePassword
        Me.ShowDialog()
    End Sub

    Private Sub btnSorgula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSorgula.Click
        Dim response As BaseResponseMessageOf_KayitliKisiSorguCevap = Nothing
        ' Credentials come from ShowPresenter. Each line of the box is trimmed and blank lines are
        ' dropped, so "  123 ", "" and "456" become the list ("123", "456").
        Dim request = New BaseRequestMessageOf_KayitliKisiSorguIstek() With { _
             .UserName = Me.userName, _
             .Password = Me.password, _
             .ServicePassword = Me.servicePassword, _
             .Istek = New KayitliKisiSorguIstek() With { _
                .TcKimlikVergiNolar = txtTcKimlikVergiNolar.Lines.Select(Function(s) s.Trim).Where(Function(s) s <> "").ToList _
              } _
          }
        Cursor.Current = Cursors.WaitCursor
        Try
            Using service = New BildirimServiceClient()
                response = service.BildirimServisKayitliKisiSorgu(request)
            End Using
        Finally
            ' Sits in Finally, so the wait cursor is cleared even when the service call throws.
            Cursor.Current = Cursors.Default
        End Try
        ' A missing Sonuc or a nonzero HataKodu both go to the error branch.
        If Not response.Sonuc Is Nothing AndAlso response.Sonuc.HataKodu = 0 Then
            Dim StringBuilder As New StringBuilder
            For Each kisi As KayitliKisiSorguDTO In response.Sonuc.TcKimlikVergiNolar
                ' Writes one line per returned number, with its sıfat ids joined by commas. For
                ' example, a registered 123 with ids 1 and 2 becomes "123 : Kayıtlı, Sıfatlar : 1,
                ' 2".
                StringBuilder.AppendFormat("{0} : {1}, Sıfatlar : {2}" & vbNewLine, kisi.TcKimlikVergiNo, If(kisi.KayitliKisiMi, "Kayıtlı", "Kayıtlı Değil"), String.Join(", ", kisi.Sifatlari))
            Next
            Call New MessagePresenter().ShowSuccessMessage(StringBuilder.ToString())
        Else
            Call New MessagePresenter().ShowErrorResponse(response)
        End If
    End Sub

    Private Sub btnKapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKapat.Click
        Me.Close()
    End Sub
End Class
