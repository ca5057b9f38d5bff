' Jobs that need no port: the start (1).
Public Class WindowTests

    <Fact>
    Sub MainWindowOpensInChinese()
        Using form = Shown()
            Assert.True(form.Visible)
            Assert.Equal("APRS   51 Series SETUP 2019-07-23 RALBENOR ", form.Text)
            Assert.Equal("站点", form.Label9.Text)
            Assert.Equal("气压", form.CheckBox8.Text)
            Assert.Equal("COM Port", form.GroupBox2.Text)
        End Using
    End Sub

End Class
