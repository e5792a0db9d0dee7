' Loads and saves the settings of this form and tests the SQL login before the service buttons can
' be used. On load it reads service credentials from the HAL key, SQL login, price codes and
' warehouse from CONNECT, and barcode standards from FATURA, all under Software in the machine
' hive. A missing key falls back to defaults, and then the values go into the text boxes and the
' shared KeyCode members. btnBaglan takes the boxes back, writes all three keys, builds the
' connection strings in login_kontrol and test-opens the database, so Load must have run before
' it. Passwords go through sifrele before storage and through sifre_coz after reading.
Imports ELVEDOR.JALTAZO.Bildirim.TestApp.GenelServiceReference
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Data
''' <summary>
''' The SQL login values live in form fields that Load, btnBaglan and login_kontrol share. Price,
''' warehouse, barcode and connection values are kept in KeyCode members instead.
''' </summary>
Public Class WSBildirim

    Dim nFirmaNo = 100
    Dim nDonemNo = 1
    ''' <summary>
    ''' These initial values hold only until Load runs. Its Catch blocks assign their own defaults,
    ''' which can differ: with no CONNECT key, the database becomes BUSINESS, not EKSEN.
    ''' </summary>
    Dim sqlServer As String = "(LOCAL)"
    Dim sqlLoginName As String = "sa"
    Dim sqlPassword As String = ""
    Dim sqlDatabase As String = "EKSEN"
    Dim sDatabase As String = "EKSEN"
    Dim sBarcodeStd As String = "27"
    Dim sKullanici As String = "Admin"
    Dim sube As List(Of SubeDTO) = New List(Of SubeDTO)
    ''' <summary>
    ''' Only this handler copies the three boxes into Service before opening its presenter. The
    ''' other buttons pass them only as arguments.
    ''' </summary>
    Private Sub btnEtiket_Click(sender As Object, e As EventArgs) Handles btnEtiket.Click
        Service.UserName = textboxUserName.Text
        Service.ServicePassword = textBoxCode.Text
        Service.Password = textBoxPassword.Text

        Dim BildirimEtiket As BildirimEtiketPresenter = New BildirimEtiketPresenter
        BildirimEtiket.ShowPresenter(textboxUserName.Text, textBoxPassword.Text, textBoxCode.Text)
    End Sub

    Private Sub btnTopluKunye_Click(sender As Object, e As EventArgs) Handles btnTopluKunye.Click
        Dim Toplu As TopluKunyePresenter = New TopluKunyePresenter
        Toplu.ShowPresenter(textboxUserName.Text, textBoxPassword.Text, textBoxCode.Text)
    End Sub

    Private Sub btnBildirimSorgula_Click(sender As Object, e As EventArgs) Handles btnBildirimSorgula.Click
        ' ShowPresenter is called on the type itself here and in the next handler, with no
        ' instance created as in the two handlers above.
        BildirimSorguPresenter.ShowPresenter(textboxUserName.Text, textBoxPassword.Text, textBoxCode.Text)
    End Sub

    Private Sub btnKayitliKisiSorgula_Click(sender As Object, e As EventArgs) Handles btnKayitliKisiSorgula.Click
        KayitliKisiSorguPresenter.ShowPresenter(textboxUserName.Text, textBoxPassword.Text, textBoxCode.Text)
    End Sub

    Private Sub WSBildirim_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' If any key in the chain is missing, OpenSubKey returns Nothing and the next call
            ' throws, so the Catch runs. If the key exists and only the value is missing, GetValue
            ' returns Nothing without an exception, and the default is neither shown nor stored.
            textboxUserName.Text = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("HAL").GetValue("UserName")
        Catch ex As Exception
            textboxUserName.Text = "0000000000"
            ' Without write access to the machine hive the default is only shown, not stored.
            Try
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("HAL").SetValue("UserName", textboxUserName.Text)
            Catch exYaz As Exception
            End Try
        End Try
        Try
            ' sifre_coz hands back the stored text unchanged when it cannot be decrypted. That
            ' includes a value protected under another Windows user, so that user sees the Base64
            ' text in the box.
            textBoxPassword.Text = sifre_coz(Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("HAL").GetValue("Password"))
        Catch ex As Exception
            textBoxPassword.Text = "PASSWORD_PLACEHOLDER"
            Try
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("HAL").SetValue("Password", sifrele(textBoxPassword.Text))
            Catch exYaz As Exception
            End Try
        End Try

        Try
            textBoxCode.Text = sifre_coz(Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("HAL").GetValue("ServicePassword"))
        Catch ex As Exception
            textBoxCode.Text = "SERVICE_CODE_PLACEHOLDER"
            Try
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("HAL").SetValue("ServicePassword", sifrele(textBoxCode.Text))
            Catch exYaz As Exception
            End Try
        End Try

        Try
            ' The CONNECT settings and the FATURA settings below each have their own Try. A missing
            ' key sends only the values of that key to the defaults in its Catch, which then stores
            ' those defaults under that key.
            sqlServer = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("CONNECT").GetValue("SERVER")
            ' Each GetValue that finds no value yields Nothing rather than throwing. Only a
            ' missing key sends all of these fields to the Catch defaults.
            sqlDatabase = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("CONNECT").GetValue("DATABASE")
            sqlLoginName = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("CONNECT").GetValue("USER")
            sqlPassword = sifre_coz(Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("CONNECT").GetValue("PASSWORD"))

            KeyCode.sFiyat1 = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("CONNECT").GetValue("sFiyat1")
            KeyCode.sFiyat2 = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("CONNECT").GetValue("sFiyat2")
            KeyCode.sFiyat3 = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("CONNECT").GetValue("sFiyat3")
            KeyCode.sFiyatA = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("CONNECT").GetValue("sFiyatA")
            KeyCode.sFiyatM = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("CONNECT").GetValue("sFiyatM")

            KeyCode.sDepo = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("CONNECT").GetValue("sDepo")
            KeyCode.sAktifFiyatTipi = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("CONNECT").GetValue("sAktifFiyatTipi")
            KeyCode.sDateFormat = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("CONNECT").GetValue("sDateFormat")

            ' The date format is shown only when every key before this line was read. If the Catch
            ' runs earlier, the box keeps its designer text. The Catch neither defaults nor writes
            ' sDateFormat; only btnBaglan stores it.
            txt_dateformat.Text = KeyCode.sDateFormat
        Catch ex As Exception
            ' Defaults are assigned in the same order as the reads, so values read before a
            ' failing call are overwritten too.
            sqlServer = "(LOCAL)"
            sqlDatabase = "BUSINESS"
            sqlLoginName = "SA"
            sqlPassword = ""

            KeyCode.sFiyat1 = "1"
            KeyCode.sFiyat2 = "2"
            KeyCode.sFiyat3 = "3"
            KeyCode.sFiyatA = "A"
            KeyCode.sFiyatM = "M"

            KeyCode.sAktifFiyatTipi = "1"
            KeyCode.sDepo = "D001"
            ' Writing under LocalMachine needs write access to that hive; without it the defaults
            ' are only used, not stored.
            Try
                ' Any SetValue that throws ends this Try. The values written before it stay
                ' stored, and the rest are not written.
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("SERVER", sqlServer)
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("DATABASE", sqlDatabase)
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("USER", sqlLoginName)
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("PASSWORD", sifrele(sqlPassword))
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("sDepo", KeyCode.sDepo)
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("sFiyat1", KeyCode.sFiyat1)
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("sFiyat2", KeyCode.sFiyat2)
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("sFiyat3", KeyCode.sFiyat3)
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("sFiyatA", KeyCode.sFiyatA)
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("sFiyatM", KeyCode.sFiyatM)
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("sAktifFiyatTipi", KeyCode.sAktifFiyatTipi)
            Catch exYaz As Exception
            End Try
        End Try
        Try
            ' With no FATURA key, the standard becomes "27" with gramaj positions 2 and 3. These
            ' are shown in the boxes below and saved back here.
            sBarcodeStd = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("FATURA").GetValue("BARCODESTD")
            KeyCode.sBarcodeStd_Kg = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("FATURA").GetValue("BARCODESTD_KG")
            KeyCode.sBarcodeStd_Gr = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("FENNOVEL").OpenSubKey("FATURA").GetValue("BARCODESTD_GR")

        Catch ex As Exception
            sBarcodeStd = "27"
            KeyCode.sBarcodeStd_Kg = 2
            KeyCode.sBarcodeStd_Gr = 3
            Try
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("FATURA").SetValue("BARCODESTD", sBarcodeStd)
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("FATURA").SetValue("BARCODESTD_KG", KeyCode.sBarcodeStd_Kg)
                Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("FATURA").SetValue("BARCODESTD_GR", KeyCode.sBarcodeStd_Gr)
            Catch exYaz As Exception
            End Try
        End Try
        ' The boxes are filled only after all three blocks, so each shows either the value read or
        ' the default from its Catch.
        txt_sqlServer.Text = sqlServer
        txt_sqlDatabase.Text = sqlDatabase
        txt_sqlLoginName.Text = sqlLoginName
        txt_sqlPassword.Text = sqlPassword

        txt_sFiyat1.Text = KeyCode.sFiyat1
        txt_sFiyat2.Text = KeyCode.sFiyat2
        txt_sFiyat3.Text = KeyCode.sFiyat3
        txt_sFiyatA.Text = KeyCode.sFiyatA
        txt_sFiyatM.Text = KeyCode.sFiyatM
        txt_sAktifFiyatTipi.Text = KeyCode.sAktifFiyatTipi


        txt_sBarcodestd.Text = sBarcodeStd
        txt_sGramajKg.Text = KeyCode.sBarcodeStd_Kg
        txt_sGramajGr.Text = KeyCode.sBarcodeStd_Gr
        txt_sDepo.Text = KeyCode.sDepo
        ' sMagaza always mirrors sDepo, and btnBaglan keeps the same pairing.
        KeyCode.sMagaza = KeyCode.sDepo
    End Sub

    Private Sub btnBaglan_Click(sender As Object, e As EventArgs) Handles btnBaglan.Click
        ' The fields and KeyCode take the box values before the gramaj check. If that check exits,
        ' they stay changed in memory but are not stored or tested.
        sqlServer = txt_sqlServer.Text
        sqlDatabase = txt_sqlDatabase.Text
        sqlLoginName = txt_sqlLoginName.Text
        sqlPassword = txt_sqlPassword.Text

        KeyCode.sFiyat1 = txt_sFiyat1.Text
        KeyCode.sFiyat2 = txt_sFiyat2.Text
        KeyCode.sFiyat3 = txt_sFiyat3.Text
        KeyCode.sFiyatA = txt_sFiyatA.Text
        KeyCode.sFiyatM = txt_sFiyatM.Text
        KeyCode.sAktifFiyatTipi = txt_sAktifFiyatTipi.Text
        sBarcodeStd = txt_sBarcodestd.Text
        ' CInt throws on text that is not a number before any registry write, so a bad gramaj
        ' value saves nothing and is reported. CInt rounds halves to even, so "2.5" gives 2.
        Try
            KeyCode.sBarcodeStd_Kg = CInt(txt_sGramajKg.Text)
            KeyCode.sBarcodeStd_Gr = CInt(txt_sGramajGr.Text)
        Catch ex As Exception
            MsgBox("Kg ve Gr Sayı Olmalıdır", MsgBoxStyle.Critical, "Dikkat")
            Exit Sub
        End Try
        KeyCode.sDateFormat = txt_dateformat.Text
        KeyCode.sDepo = txt_sDepo.Text
        ' sMagaza is set again here because sDepo has just changed from the box.
        KeyCode.sMagaza = KeyCode.sDepo

        ' Without write access to the machine hive nothing is stored, and the connection is still
        ' tested with the values in the boxes.
        Try
            ' All three keys are written in one Try, in the order CONNECT, FATURA, HAL. A throw
            ' while writing CONNECT therefore also leaves FATURA and HAL unwritten.
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("SERVER", sqlServer)
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("DATABASE", sqlDatabase)
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("USER", sqlLoginName)
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("PASSWORD", sifrele(sqlPassword))
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("sDepo", KeyCode.sDepo)

            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("sFiyat1", KeyCode.sFiyat1)
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("sFiyat2", KeyCode.sFiyat2)
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("sFiyat3", KeyCode.sFiyat3)
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("sFiyatA", KeyCode.sFiyatA)
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("sFiyatM", KeyCode.sFiyatM)
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("sAktifFiyatTipi", KeyCode.sAktifFiyatTipi)
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("CONNECT").SetValue("sDateFormat", KeyCode.sDateFormat)

            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("FATURA").SetValue("BARCODESTD", sBarcodeStd)
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("FATURA").SetValue("BARCODESTD_KG", KeyCode.sBarcodeStd_Kg)
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("FATURA").SetValue("BARCODESTD_GR", KeyCode.sBarcodeStd_Gr)

            ' The HAL values come straight from the boxes. They are not held in fields, so the
            ' presenters always receive what is typed at click time.
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("HAL").SetValue("UserName", textboxUserName.Text)
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("HAL").SetValue("Password", sifrele(textBoxPassword.Text))
            Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey("HAL").SetValue("ServicePassword", sifrele(textBoxCode.Text))
        Catch ex As Exception
        End Try
        ' Only a successful test enables grpHalIslemleri, which starts disabled. A later failed test
        ' leaves it enabled.
        login()
    End Sub


    ''' <summary>
    ''' Passwords are stored encrypted for the Windows user (DPAPI), so other users of the machine
    ''' cannot read them from the hive.
    ''' </summary>
    Private Function sifrele(ByVal sSifre As String) As String
        ' The text becomes UTF-8 bytes, the DPAPI blob is turned into Base64, and the result is
        ' stored as a string value. For example, "abc" gives three bytes and a much longer Base64
        ' string that only the same Windows user can reverse.
        Return Convert.ToBase64String(System.Security.Cryptography.ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(sSifre), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
    End Function

    ''' <summary>
    ''' A value that does not decrypt, such as one stored in plain text before or a missing one, is
    ''' returned as it is.
    ''' </summary>
    Private Function sifre_coz(ByVal deger As Object) As String
        Try
            ' Text that is not Base64 makes FromBase64String throw. Text that happens to be valid
            ' Base64, such as "abcd", makes Unprotect throw instead. Either way the Catch returns
            ' the input. A Nothing input also lands in the Catch and comes back as Nothing.
            Return System.Text.Encoding.UTF8.GetString(System.Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(deger), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
        Catch ex As Exception
            Return deger
        End Try
    End Function

    Private Sub login()
        If login_kontrol() = True Then
            grpHalIslemleri.Enabled = True
        Else
            ' The message gives no detail, because login_kontrol turns every failure into False.
            MsgBox("Bağlantı Hatası")
        End If
    End Sub

    Private Function login_kontrol() As Boolean
        ' Both strings are stored in KeyCode before the test, so they keep the new values even
        ' when the test fails. Only sConnection is opened here. With the Load defaults it reads
        ' "Data Source=(LOCAL);Initial Catalog=BUSINESS;…User ID=SA ;Password=;…".
        KeyCode.sConnection = "Data Source=" & sqlServer & ";Initial Catalog=" & sqlDatabase & ";Persist Security Info=False;User ID=" & sqlLoginName & " ;Password=" & sqlPassword & ";Current Language=Türkçe;Packet Size=4096;Application Name=BusinessHal"
        KeyCode.connection = "Provider=SQLOLEDB.1;Persist Security Info=True;User ID=" & sqlLoginName & ";Initial Catalog=" & sqlDatabase & ";Data Source=" & sqlServer & ";Password=" & sqlPassword & ";Current Language=Türkçe;Packet Size=4096;Application Name=BusinessHal"

        Dim Connect As New SqlConnection(KeyCode.sConnection)
        Dim durum As Boolean = False
        ' A newly built SqlConnection is Closed, so the Open below is always attempted.
        If Connect.State = ConnectionState.Closed Then
            Try
                Connect.Open()
                ' Any exception from Open, such as a wrong server, database, login or password,
                ' leaves the result False.
                durum = True
            Catch e As Exception
                durum = False
            End Try
        End If
        ' The connection serves only as a probe. Close runs whether or not Open succeeded, and on
        ' a connection that never opened it does nothing.
        Connect.Close()
        Return durum
    End Function

End Class
