''' <summary>
''' Starts the main window four times and checks how it seeds and reads its settings under HKLM
''' Software\FENNOVEL, the key Settings opens or creates. The first start follows deletion of the
''' whole tree, so the window shows its defaults and writes them back, as the CONNECT and FATURA
''' reads afterwards confirm. Values then written straight into HAL and CONNECT must reach the
''' matching text boxes on the next start. Deleting FATURA alone and then CONNECT alone must restore
''' defaults in that key only, so each step relies on the registry state the step before it left.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub FirstStartWritesTheDefaultsAndLaterStartsShowTheStoredSettings()
        Registry.LocalMachine.CreateSubKey("Software").DeleteSubKeyTree("FENNOVEL", False)
        Using main = MainWindow()
            Assert.Equal("0000000000", main.textboxUserName.Text)
            Assert.Equal("BUSINESS", main.txt_sqlDatabase.Text)
        End Using
        Assert.Equal("BUSINESS", Settings("CONNECT").GetValue("DATABASE"))
        Assert.Equal(2, Settings("FATURA").GetValue("BARCODESTD_KG"))

        Settings("HAL").SetValue("UserName", "11111111111")
        Settings("CONNECT").SetValue("DATABASE", "MAGAZA")
        Settings("CONNECT").SetValue("sDateFormat", "YMD")
        Using main = MainWindow()
            Assert.Equal("11111111111", main.textboxUserName.Text)
            Assert.Equal("MAGAZA", main.txt_sqlDatabase.Text)
            Assert.Equal("YMD", main.txt_dateformat.Text)
            Assert.False(main.grpHalIslemleri.Enabled)
        End Using

        ' A missing key gives defaults to its own settings alone; the other key's stored values stay.
        Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").DeleteSubKeyTree("FATURA")
        Using main = MainWindow()
            Assert.Equal("MAGAZA", main.txt_sqlDatabase.Text)
            Assert.Equal("2", main.txt_sGramajKg.Text)
        End Using
        Assert.Equal("MAGAZA", Settings("CONNECT").GetValue("DATABASE"))
        Settings("FATURA").SetValue("BARCODESTD", "29")
        Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").DeleteSubKeyTree("CONNECT")
        Using main = MainWindow()
            Assert.Equal("BUSINESS", main.txt_sqlDatabase.Text)
            Assert.Equal("29", main.txt_sBarcodestd.Text)
        End Using
        Assert.Equal("29", Settings("FATURA").GetValue("BARCODESTD"))
    End Sub
End Class
