' What goes over the serial line, against the stand-in tracker.
Public Class PortTests

    <Fact>
    Sub SerialListsThePortAndOpenTogglesIt()
        Using form = Shown()
            OpenPort(form)
            ' After OpenPort the button reads CLOSE; a second click closes the port and brings
            ' back OPEN.
            Assert.Equal("CLOSE", form.ButOpen.Text)
            form.ButOpen.PerformClick()
            Assert.False(form.SerialPort1.IsOpen)
            Assert.Equal("OPEN", form.ButOpen.Text)
        End Using
    End Sub

    <Fact>
    Sub UnknownPortGivesAMessageAndStaysClosed()
        Using form = Shown()
            form.ComboBox1.Text = "/dev/ttyNOSUCH"
            ' ClosingMessageBox is true only if a window other than FrmMain appeared and was
            ' closed during the click.
            Assert.True(ClosingMessageBox(Sub() form.ButOpen.PerformClick()))
            Assert.False(form.SerialPort1.IsOpen)
            Assert.Equal("OPEN", form.ButOpen.Text)
        End Using
    End Sub

    <Fact>
    Sub ReadFillsTheFormFromTheBlock()
        Dim block = ValidBlock()
        Text.Encoding.ASCII.GetBytes("TEST1", 0, 5, block, 8)
        block(15) = 7
        block(4) = 3
        ' Bytes 190 and 191 form one big-endian number: 1 * 256 + 44 = 300 in TextBox8.
        block(190) = 1
        block(191) = 44
        ' With byte 185 left 0, the expected 65580 is bytes 184 to 186 read big-endian: 1 * 65536
        ' + 44.
        block(184) = 1
        block(186) = 44
        File.WriteAllBytes(BlockFile, block)
        Using form = Shown()
            OpenPort(form)
            ReadSettings(form)
            Assert.Equal("TEST1", form.TextBox1.Text)
            Assert.Equal("7", form.ComboBox12.Text)
            Assert.Equal("3", form.ComboBox4.Text)
            Assert.Equal("300", form.TextBox8.Text)
            Assert.Equal("65580 Km", form.Label31.Text)
            Assert.Equal("517", form.Label5.Text)
            Assert.True(form.Button5.Enabled)
        End Using
    End Sub

    <Fact>
    Sub WriteStoresTheChangedFields()
        File.WriteAllBytes(BlockFile, ValidBlock())
        Using form = Shown()
            OpenPort(form)
            ReadSettings(form)
            form.TextBox1.Text = "N0CALL"
            form.ComboBox12.SelectedIndex = 9
            form.TextBox11.Text = StrDup(40, "你"c) ' 120 bytes of UTF-8; the block keeps 60
            form.Button5.PerformClick()
            Assert.True(Pump(Function() form.RichTextBox1.Text.Contains("+SET:OK")), "no answer to Write")
            Assert.True(Pump(Function() form.save_stu.Value = 100), "progress bar short of full")
        End Using
        Using form = Shown()
            OpenPort(form)
            ReadSettings(form)
            Assert.Equal("N0CALL", form.TextBox1.Text)
            Assert.Equal("9", form.ComboBox12.Text)
            ' 60 kept bytes at three bytes per character read back as 20 characters.
            Assert.Equal(StrDup(20, "你"c), form.TextBox11.Text)
        End Using
    End Sub

    <Fact>
    Sub WriteWithoutCallsignOrSymbolGivesAMessageAndSendsNothing()
        Dim block = ValidBlock()
        File.WriteAllBytes(BlockFile, block)
        Using form = Shown()
            OpenPort(form)
            ReadSettings(form)
            form.TextBox1.Text = ""
            form.TextBox8.Text = "99"
            Assert.True(ClosingMessageBox(Sub() form.Button5.PerformClick()))
            form.TextBox1.Text = "N0CALL"
            form.TextBox14.Text = ""
            Assert.True(ClosingMessageBox(Sub() form.Button5.PerformClick()), "no message for an empty symbol")
            Pump(Function() False, 0.5)
            Assert.Equal(block, File.ReadAllBytes(BlockFile))
        End Using
    End Sub

    <Fact>
    Sub TxShowsTheTrackersAnswerWithTheTime()
        Dim block = ValidBlock()
        Text.Encoding.ASCII.GetBytes("TEST2", 0, 5, block, 8)
        block(15) = 5
        File.WriteAllBytes(BlockFile, block)
        Using form = Shown()
            OpenPort(form)
            form.Button9.PerformClick()
            Assert.True(Pump(Function() form.RichTextBox1.Text.Contains("TX beacon TEST2-5")), "no beacon answer")
            ' The answer line starts with the time, ending at the first double space; it must
            ' parse and lie within a minute of now.
            Dim stamp As String = form.RichTextBox1.Text.Split({"  "}, StringSplitOptions.None)(0)
            Assert.InRange(DateTime.Now - DateTime.Parse(stamp), TimeSpan.Zero, TimeSpan.FromMinutes(1))
        End Using
    End Sub

    <Fact>
    Sub RotatorButtonsSendLAndR()
        Using form = Shown()
            OpenPort(form)
            form.Button11.PerformClick()
            form.Button12.PerformClick()
            Assert.True(Pump(Function() DeviceSaid().Split({vbLf}, StringSplitOptions.None).Contains("R")), "R not received")
            Assert.Contains("L", DeviceSaid().Split({vbLf}, StringSplitOptions.None))
        End Using
    End Sub

End Class
