' What needs no port: the start, the language and CLEAN.
Public Class WindowTests

    <Fact>
    Sub MainWindowOpensInChinese()
        Using form = Shown()
            Assert.True(form.Visible)
            ' With no language chosen the window starts in Chinese, and the title must match
            ' exactly, trailing space included.
            Assert.Equal("APRS   51 Series SETUP 2019-07-23 RALBENOR ", form.Text)
            Assert.Equal("站点", form.Label9.Text)
            Assert.Equal("气压", form.CheckBox8.Text)
            Assert.Equal("COM Port", form.GroupBox2.Text)
        End Using
    End Sub

    <Fact>
    Sub LanguageButtonsSwitchTheLabels()
        Using form = Shown()
            form.RadioButton2.PerformClick()
            Assert.Equal("Site", form.Label9.Text)
            Assert.Equal("Pressure", form.CheckBox8.Text)
            ' RadioButton1 switches back, so the language toggles both ways on one form.
            form.RadioButton1.PerformClick()
            Assert.Equal("站点", form.Label9.Text)
        End Using
    End Sub

    <Fact>
    Sub CleanEmptiesTheDataBox()
        Using form = Shown()
            ' The text is set directly so that CLEAN, Button4, has something to empty.
            form.RichTextBox1.Text = "01 02 03"
            form.Button4.PerformClick()
            Assert.Equal("", form.RichTextBox1.Text)
        End Using
    End Sub

End Class
