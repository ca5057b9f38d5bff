' Drives FrmMain as a user does, against the stand-in tracker that ../test starts (see README).
Module Driving

    ReadOnly Property Port As String = Environment.GetEnvironmentVariable("TRACKER_PORT")
    ReadOnly Property BlockFile As String = Environment.GetEnvironmentVariable("TRACKER_BLOCK")
    ReadOnly Property DeviceLog As String = Environment.GetEnvironmentVariable("TRACKER_LOG")

    Function Shown() As FrmMain
        Dim form As New FrmMain()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Handles the window's events until done() holds; False after the seconds pass.</summary>
    Function Pump(ByVal done As Func(Of Boolean), Optional ByVal seconds As Double = 5) As Boolean
        Dim until As DateTime = DateTime.Now.AddSeconds(seconds)
        Do Until done()
            If DateTime.Now > until Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Return True
    End Function

    ''' <summary>Runs action, closing the message box it shows; returns whether one showed.</summary>
    Function ClosingMessageBox(ByVal action As Action) As Boolean
        Dim showed As Boolean = False
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) Not TypeOf f Is FrmMain).ToList()
                        showed = True
                        box.Close()
                    Next
                End Sub
            closer.Start()
            action()
        End Using
        Return showed
    End Function

    Sub OpenPort(ByVal form As FrmMain)
        form.ButScan.PerformClick()
        Assert.Contains(Port, form.ComboBox1.Items.Cast(Of String)())
        form.ComboBox1.SelectedItem = Port
        form.ButOpen.PerformClick()
        Assert.True(form.SerialPort1.IsOpen)
    End Sub

    ''' <summary>Reads the settings into a shown form with its port open, up to the version.</summary>
    Sub ReadSettings(ByVal form As FrmMain)
        form.Button6.PerformClick()
        Assert.True(Pump(Function() form.StatusLabel1.Text.StartsWith(" Ver")), "no version after Read")
    End Sub

    ''' <summary>A block that the form reads without fault: every list index inside its list.</summary>
    Function ValidBlock() As Byte()
        Dim block(511) As Byte
        For Each address In {18, 19, 20, 188, 189}
            block(address) = AscW("x"c)
        Next
        block(161) = 1
        block(162) = 1
        Return block
    End Function

    Function DeviceSaid() As String
        Using reader As New StreamReader(New FileStream(DeviceLog, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return reader.ReadToEnd()
        End Using
    End Function

End Module
