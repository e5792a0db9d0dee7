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
            Assert.False(main.GroupControl1.Enabled)
        End Using
    End Sub
End Class
