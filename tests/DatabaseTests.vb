''' <summary>Bağlan (job 2) and the database helpers, against the SQL Server stand-in.</summary>
Public Class DatabaseTests
    <Fact>
    Public Sub BaglanEnablesTheScreensWhenTheServerAnswers()
        Using main = MainWindow()
            main.textBoxPassword.Text = "Sifre1"
            Baglan(main)
            Assert.True(main.grpHalIslemleri.Enabled)
            Assert.Equal("(LOCAL)", Settings("CONNECT").GetValue("SERVER"))
            ' Passwords are stored encrypted, and shown again at the next start.
            Assert.NotEqual("Sifre1", Settings("HAL").GetValue("Password"))
        End Using
        Using main = MainWindow()
            Assert.Equal("Sifre1", main.textBoxPassword.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BaglanShowsBaglantiHatasiWhenTheServerRefusesTheLogin()
        Using main = MainWindow()
            Dim shown As String = Nothing
            ' The handler takes the message box's text and closes the box at once, so Baglan can
            ' go on and the test can read what was shown.
            WhenShown("MessageBoxForm", Sub(box)
                                     shown = MessageText(box)
                                     box.Close()
                                 End Sub)
            Baglan(main, "yanlis")
            Assert.Equal("Bağlantı Hatası", shown)
            Assert.False(main.grpHalIslemleri.Enabled)
            ' A refused password is still stored, encrypted, and the next window shows it again in
            ' plain text.
            Assert.NotEqual("yanlis", Settings("CONNECT").GetValue("PASSWORD"))
        End Using
        Using main = MainWindow()
            Assert.Equal("yanlis", main.txt_sqlPassword.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BaglanStopsAtAGramajThatIsNotANumber()
        ' A known server is stored first so the last assertion proves that BASKA was never saved:
        ' the gramaj check stops Baglan before the settings are written.
        Settings("CONNECT").SetValue("SERVER", "(LOCAL)")
        Using main = MainWindow()
            main.txt_sqlServer.Text = "BASKA"
            main.txt_sGramajKg.Text = ""
            Assert.Equal({"Kg ve Gr Sayı Olmalıdır"}, Replies(main.btnBaglan, "OK"))
            Assert.False(main.grpHalIslemleri.Enabled)
        End Using
        Assert.Equal("(LOCAL)", Settings("CONNECT").GetValue("SERVER"))
    End Sub

    <Fact>
    Public Sub QueryHelpersReadTheShopDatabase()
        Using main = MainWindow()
            Baglan(main)
        End Using
        Assert.Equal("1", KeyCode.sorgula_String("SET TRANSACTION ISOLATION LEVEL READ UNCOMMITTED Select nStokID from tbStok Where sKodu = 'DOM001'"))
        Assert.Null(KeyCode.sorgula_String("Select sKodu from tbStok Where sKodu = 'YOK'"))
        Assert.Equal(24.9D, KeyCode.sorgula_decimal("SET TRANSACTION ISOLATION LEVEL READ UNCOMMITTED  Select lFiyat from tbStokFiyati Where sFiyatTipi = '1' and nStokID IN (Select nStokID from tbStok Where sKodu = 'DOM001') "))
        ' No matching price row yields 0 rather than an error.
        Assert.Equal(0D, KeyCode.sorgula_decimal("Select lFiyat from tbStokFiyati Where nStokID = 99"))
        Assert.Equal(3L, KeyCode.sorgula_nStokID("Select COUNT(*) from tbStok"))
        ' A query the server refuses gives 0.
        Assert.Equal(0L, KeyCode.sorgula_nStokID("Select COUNT(*) from tbYok"))
        ' No rows (Nothing) takes the fallback, as a NULL does.
        Assert.Equal(1D, KeyCode.sorgu_sayi(Nothing, 1))
        ' With period 12 the D part of the placeholder becomes D0012; the period is set back in
        ' Finally because KeyCode keeps it in shared state.
        KeyCode.nDonemNo = 12
        Try
            Assert.Equal("Select * from F0100D0012_tbFis", KeyCode.sorgu_query("Select * from *!F!D_tbFis"))
        Finally
            KeyCode.nDonemNo = 1
        End Try
    End Sub

    <Fact>
    Public Sub QueryHelpersGiveTheirConnectionBack()
        Using main = MainWindow()
            Baglan(main)
        End Using
        Dim connection = KeyCode.sConnection
        ' With a single pooled connection, a helper that keeps its connection makes the next one wait and time out.
        KeyCode.sConnection = connection & ";Max Pool Size=1;Connect Timeout=3"
        Try
            ' Two rounds make each helper run after all four have already used the one pooled
            ' connection.
            For i = 1 To 2
                Assert.Equal(3L, KeyCode.sorgula_nSayi("Select COUNT(*) from tbStok"))
                Assert.Equal(24.9D, KeyCode.sorgula_decimal("Select lFiyat from tbStokFiyati Where nStokID = 1 and sFiyatTipi = '1'"))
                Assert.Equal("DOM001", KeyCode.sorgula_String("Select sKodu from tbStok Where nStokID = 1"))
                Assert.Equal(3L, KeyCode.sorgula_nStokID("Select COUNT(*) from tbStok"))
            Next
        Finally
            ' The normal connection string is put back even when an assertion fails, so later
            ' tests are not limited to one pooled connection.
            KeyCode.sConnection = connection
        End Try
    End Sub
End Class
