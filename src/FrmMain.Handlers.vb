' Lets the user configure a device over a serial port by moving a 512-byte settings block between
' the device and the form's controls. Button6 sends a read request, and Timer3 polls the port into
' UARTx_BUF. Timer1 treats a reply as complete once RX_TIMEOUT shows a few quiet ticks. It then
' either unpacks a 517-byte reply into CPU_BUF and the controls through read_set, or shows any
' other text through read_other. A successful read_set sets stu, which makes Timer1 send a version
' query whose answer lands in the status label. Button5 packs the controls back into CPU_BUF with
' Write_setup and sends the block after a write command.
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the write command and then all of CPU_BUF. Bytes that Write_setup does not set
    ''' therefore go back to the device as they were last read. Then save_stu restarts from zero and
    ''' Timer2 fills it.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim databuf(20) As Byte
        Try
            If SerialPort1.IsOpen = True Then
                ' Write_setup fills CPU_BUF from the form. Any exception in it, such as Asc on an
                ' empty single-character box, ends up in the Catch below, which shows it, and nothing
                ' is sent.
                If Write_setup() = 0 Then Exit Sub
                Dim es As String = "AT+SET=WRITE"
                ' Each character code goes into databuf. The 12 characters fit the 21-byte buffer,
                ' and exactly those 12 bytes are sent, with no line ending.
                For i = 0 To Len(es) - 1
                    databuf(i) = Asc(Mid(es, i + 1, 1))
                Next
                SerialPort1.Write(databuf, 0, 12)
                ' The block follows the command directly as 512 raw bytes, in the layout read_set
                ' decodes.
                SerialPort1.Write(CPU_BUF, 0, 512)
                save_stu.Value = 0
                Timer2.Start()

            End If
        Catch ex As Exception
            MsgBox("Write Err: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refills the port list from the names the system reports, dropping the old entries first so
    ''' none repeat.
    ''' </summary>
    Private Sub ButScan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButScan.Click
        ComboBox1.Items.Clear()
        ComboBox1.Items.AddRange(IO.Ports.SerialPort.GetPortNames())
    End Sub

    ''' <summary>
    ''' Opens the port named in ComboBox1, or closes it when it is open. A port that can't be opened
    ''' gives a message and stays closed; the button then says what a click will do.
    ''' </summary>
    Private Sub ButOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButOpen.Click
        Try
            If SerialPort1.IsOpen = True Then
                SerialPort1.Close()
            Else
                SerialPort1.PortName = ComboBox1.Text
                SerialPort1.Open()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ButOpen.Text = If(SerialPort1.IsOpen, "CLOSE", "OPEN")
    End Sub

    ''' <summary>
    ''' Asks the device for its settings. UARTx_BUF_LEN goes to 0 first so the reply is stored from
    ''' the start of UARTx_BUF, where Timer1 looks for a 517-byte reply.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            If SerialPort1.IsOpen = True Then
                UARTx_BUF_LEN = 0
                ' WriteLine adds the port's NewLine after the vbCrLf already in the string.
                SerialPort1.WriteLine("AT+SET=READ" & vbCrLf)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Receives by polling, since Mono never raises DataReceived: what the port holds goes into
    ''' UARTx_BUF at UARTx_BUF_LEN, within its 1025 bytes. RX_TIMEOUT counts the ticks with none.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Dim n As Integer = 0
        Try
            If SerialPort1.IsOpen = True Then
                ' Reads no more than the space left, so UARTx_BUF can't overrun. Once it is full,
                ' n stays 0, and the quiet ticks that follow let Timer1 flush it.
                n = Math.Min(SerialPort1.BytesToRead, UARTx_BUF.Length - UARTx_BUF_LEN)
                If n > 0 Then n = SerialPort1.Read(UARTx_BUF, UARTx_BUF_LEN, n)
            End If
        Catch ex As Exception
            ' A failed read counts as a tick with no data.
            n = 0
        End Try
        If n > 0 Then
            UARTx_BUF_LEN = UARTx_BUF_LEN + n
            ' New data restarts the quiet count that Timer1 uses to decide that a reply is
            ' complete.
            RX_TIMEOUT = 0
        Else
            RX_TIMEOUT = RX_TIMEOUT + 1
        End If
    End Sub

    ''' <summary>
    ''' Sets the captions for the chosen language, blanks the fields and empties the receive buffer.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        start_language()
        clean()
        UARTx_BUSY = 0
        UARTx_BUF_LEN = 0
        UARTx_BUF(0) = 0

    End Sub
    ''' <summary>
    ''' Reads a zero-terminated string from CPU_BUF at add, one Chr per byte. The loop runs 0 To
    ''' len, so it reads up to len+1 bytes. For example, read_txt(8, 5) covers bytes 8 to 13, the
    ''' same six bytes that write_txt(8, ..., 6) fills. A zero at add gives an empty string.
    ''' </summary>
    Function read_txt(ByVal add As Integer, ByVal len As Integer) As String
        Dim chn As Integer
        temp = ""
        For i = 0 To len
            chn = CPU_BUF(add + i)
            If chn = 0 Then Exit For
            temp = temp & Chr(chn)
        Next
        Return temp
    End Function
    ''' <summary>
    ''' Sets the captions in Chinese when RadioButton1 is checked and in English otherwise. Only
    ''' captions change; the setting values are left alone.
    ''' </summary>
    Sub start_language()
        If RadioButton1.Checked Then
            GroupBox2.Text = "通讯端口"

            GroupBox2.Text = "COM Port"
            ButScan.Text = "Serial"
            Label9.Text = "站点"
            Label1.Text = "智能"
            CheckBox4.Text = "队列"
            Label23.Text = "图标 1"
            Label4.Text = "图标 2"
            Label13.Text = "PTT延时"
            CheckBox28.Text = "手动"
            CheckBox29.Text = "定时"
            CheckBox5.Text = "GPS省电(手动、定时)"
            CheckBox8.Text = "气压"
            CheckBox9.Text = "电压"
            CheckBox10.Text = "温度"
            CheckBox11.Text = "里程"
            CheckBox12.Text = "卫星"
            CheckBox16.Text = "累计里程记忆"
            Label25.Text = " 自定信息 MAX 60 bytes "
            Label6.Text = " 数据显示 "
            Label41.Text = "目标"
            Label42.Text = "高度"
            Label43.Text = "水平"
            Label44.Text = "仰角"
            Label26.Text = "类型"
            CheckBox14.Text = "启用"
            CheckBox6.Text = "Rx 分析"
            Label30.Text = "里程"
            ' Label31 also shows the distance read_set found, so a language switch puts it back to
            ' the placeholder.
            Label31.Text = "---"
            CheckBox20.Text = "最后位置"

        Else
            GroupBox2.Text = "COM Port"
            ButScan.Text = "Serial"
            Label9.Text = "Site"
            Label1.Text = "Smart"
            CheckBox4.Text = "Queue"
            Label23.Text = "Icon 1"
            Label4.Text = "Icon 2"
            Label13.Text = "PTT delay"
            CheckBox28.Text = "Manual"
            CheckBox29.Text = "Time"
            CheckBox5.Text = "GPS Save(Manual/time)"
            CheckBox8.Text = "Pressure"
            CheckBox9.Text = "Voltage"
            CheckBox10.Text = "Temp"
            CheckBox11.Text = "Mileage"
            CheckBox12.Text = "Satellite"
            CheckBox16.Text = "Memory distance"
            Label25.Text = "Msg MAX 60 bytes"
            Label6.Text = "Data"
            Label41.Text = "Targ"
            Label42.Text = "alt"
            Label43.Text = "AZ"
            Label44.Text = "EL"
            Label26.Text = "Type"
            CheckBox14.Text = "EN"
            CheckBox6.Text = "Rx Analytic"
            Label30.Text = "distance"
            Label31.Text = "---"
            CheckBox20.Text = "LAST POS"

        End If
    End Sub


    ''' <summary>
    ''' Both radio buttons rerun start_language, which checks RadioButton1 itself, so it doesn't
    ''' matter which event fires.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        start_language()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        start_language()
    End Sub

    ''' <summary>
    ''' Blanks the fields read_set fills, so values from a previous read are not left on screen.
    ''' Controls not listed here, such as CheckBox17 and CheckBox20 to CheckBox24, keep their state.
    ''' </summary>
    Sub clean()
        Label5.Text = ""
        TextBox1.Text = ""
        ComboBox12.Text = ""
        ComboBox13.Text = ""
        CheckBox2.Checked = False
        TextBox31.Text = ""
        CheckBox29.Checked = False
        CheckBox28.Checked = False
        ComboBox4.Text = ""
        CheckBox5.Checked = False
        TextBox7.Text = ""
        CheckBox4.Checked = False
        ComboBox2.Text = ""
        TextBox14.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        TextBox4.Text = ""
        TextBox6.Text = ""
        TextBox8.Text = ""
        TextBox11.Text = ""
        CheckBox8.Checked = False
        CheckBox9.Checked = False
        CheckBox10.Checked = False
        CheckBox11.Checked = False
        CheckBox12.Checked = False
        CheckBox16.Checked = False
        TextBox45.Text = ""
        ComboBox18.Text = ""
        TextBox41.Text = ""
        ComboBox8.Text = ""
        CheckBox25.Checked = False
        ComboBox19.Text = ""
        ComboBox3.Text = ""
        ComboBox7.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        CheckBox15.Checked = False
        ComboBox10.Text = ""
        CheckBox7.Checked = False
        TextBox20.Text = ""
        TextBox17.Text = ""
        CheckBox13.Checked = False
        TextBox37.Text = ""
        TextBox12.Text = ""
        TextBox35.Text = ""
        TextBox19.Text = ""
        TextBox13.Text = ""
        ComboBox14.Text = ""
        TextBox15.Text = ""
        CheckBox18.Checked = False
        TextBox16.Text = ""
        CheckBox19.Checked = False
        ComboBox5.Text = ""
        ComboBox6.Text = ""
        TextBox18.Text = ""
        CheckBox6.Checked = False
        CheckBox1.Checked = False
        CheckBox3.Checked = False
        ComboBox15.Text = ""
        TextBox27.Text = ""
        CheckBox14.Checked = False
        Label31.Text = "---"


    End Sub
    ''' <summary>
    ''' Unpacks a settings reply into the controls. Timer1 calls it only when exactly 517 bytes
    ''' arrived, and the block starts at byte 5. It returns 1 on success, which Timer1 stores in stu
    ''' to trigger READ_VER. On failure it shows "Read Err" and returns 0, and the controls set so
    ''' far stay as they are.
    ''' </summary>
    Function read_set() As Integer
        Dim num As Long
        Dim amount As Integer
        Dim tnum As Long
        Try
            For i = 0 To 511
                CPU_BUF(i) = UARTx_BUF(i + 5)
            Next

            Dim CPU_STR As String
            CPU_STR = ""
            ' Shows the block as hex, two digits and a space per byte: 10 gives "0A " and 200
            ' gives "C8 ".
            For i = 0 To 511
                If CPU_BUF(i) < 16 Then
                    CPU_STR = CPU_STR & "0" & Hex(CPU_BUF(i)) & " "
                Else
                    CPU_STR = CPU_STR & Hex(CPU_BUF(i)) & " "
                End If

            Next
            RichTextBox1.Text = CPU_STR

            ' Shows the number of bytes received.
            Label5.Text = UARTx_BUF_LEN.ToString
            TextBox1.Text = read_txt(8, 5)
            ' If a byte is beyond the list's item count, setting SelectedIndex throws, and that
            ' ends the whole read in the Catch. This holds for every ComboBox set from a byte
            ' here.
            ComboBox12.SelectedIndex = CPU_BUF(15)


            ComboBox13.SelectedIndex = CPU_BUF(42)
            ' A flag byte of zero means off and any other value means on. The exceptions are bytes
            ' 302 and 303 below, which count as on only when exactly 1.
            If CPU_BUF(43) = 0 Then
                CheckBox2.Checked = False

            Else
                CheckBox2.Checked = True
            End If
            ' Two-byte numbers are stored high byte first. For example, bytes 0 and 1 holding 1
            ' and 44 give 1 * 256 + 44 = 300.
            amount = CPU_BUF(0) * 256 + CPU_BUF(1)
            TextBox31.Text = amount.ToString


            If CPU_BUF(2) = 0 Then
                CheckBox29.Checked = False
            Else
                CheckBox29.Checked = True
            End If
            If CPU_BUF(3) = 0 Then
                CheckBox28.Checked = False
            Else
                CheckBox28.Checked = True
            End If
            ComboBox4.SelectedIndex = CPU_BUF(4)
            If CPU_BUF(45) = 0 Then
                CheckBox5.Checked = False
            Else
                CheckBox5.Checked = True
            End If
            amount = CPU_BUF(6)
            TextBox7.Text = amount.ToString
            If CPU_BUF(5) = 0 Then
                CheckBox4.Checked = False
            Else
                CheckBox4.Checked = True
            End If

            ComboBox2.SelectedIndex = CPU_BUF(7)
            ' Each of these bytes is a single character, shown as one character in its box.
            TextBox14.Text = Chr(CPU_BUF(18))
            TextBox9.Text = Chr(CPU_BUF(19))
            TextBox10.Text = Chr(CPU_BUF(20))

            TextBox4.Text = Chr(CPU_BUF(188))
            TextBox6.Text = Chr(CPU_BUF(189))

            amount = CPU_BUF(190) * 256 + CPU_BUF(191)
            TextBox8.Text = amount.ToString

            If CPU_BUF(302) = 1 Then
                CheckBox20.Checked = True
            Else
                CheckBox20.Checked = False
            End If
            If CPU_BUF(303) = 1 Then
                CheckBox21.Checked = True
            Else
                CheckBox21.Checked = False
            End If
            If CPU_BUF(304) = 0 Then
                CheckBox23.Checked = False
            Else
                CheckBox23.Checked = True
            End If
            If CPU_BUF(305) = 0 Then
                CheckBox24.Checked = False
            Else
                CheckBox24.Checked = True
            End If
            ComboBox23.SelectedIndex = CPU_BUF(44)
            ' The message field is the 60 bytes from 64, decoded as UTF-8 to match how code and
            ' Write_setup encode it.
            TextBox11.Text = System.Text.Encoding.UTF8.GetString(CPU_BUF, 64, 60)
            If CPU_BUF(59) = 0 Then
                CheckBox8.Checked = False
            Else
                CheckBox8.Checked = True
            End If
            If CPU_BUF(60) = 0 Then
                CheckBox9.Checked = False
            Else
                CheckBox9.Checked = True
            End If
            If CPU_BUF(61) = 0 Then
                CheckBox10.Checked = False
            Else
                CheckBox10.Checked = True
            End If
            If CPU_BUF(62) = 0 Then
                CheckBox11.Checked = False
            Else
                CheckBox11.Checked = True
            End If
            If CPU_BUF(63) = 0 Then
                CheckBox12.Checked = False
            Else
                CheckBox12.Checked = True
            End If
            If CPU_BUF(187) = 0 Then
                CheckBox16.Checked = False
            Else
                CheckBox16.Checked = True
            End If
            ' Bytes 183 to 186 form a four-byte number, high byte first. It is summed in Long so
            ' that a top byte of 128 or more can't overflow Integer. For example, bytes 00 00 01
            ' F4 give 500.
            num = 0
            tnum = CPU_BUF(183)
            tnum = tnum * 256 * 256 * 256
            num = num + tnum

            tnum = CPU_BUF(184)
            tnum = tnum * 256 * 256
            num = num + tnum

            tnum = CPU_BUF(185)
            tnum = tnum * 256
            num = num + tnum

            tnum = CPU_BUF(186)
            num = num + tnum

            Label31.Text = num.ToString & " Km"
            TextBox45.Text = read_txt(480, 5)
            ComboBox18.SelectedIndex = CPU_BUF(487)
            TextBox41.Text = read_txt(488, 5)
            ComboBox8.SelectedIndex = CPU_BUF(495)
            If CPU_BUF(16) = 0 Then
                CheckBox25.Checked = False
            Else
                CheckBox25.Checked = True
            End If
            ComboBox19.SelectedIndex = CPU_BUF(17)
            ComboBox3.SelectedIndex = CPU_BUF(22)
            ComboBox7.SelectedIndex = CPU_BUF(21)
            If CPU_BUF(58) = 0 Then
                CheckBox17.Checked = False
            Else
                CheckBox17.Checked = True
            End If

            TextBox2.Text = read_txt(256, 15)
            ' A zero first byte means the field is empty. Write_setup writes that lone zero when
            ' TextBox3 is empty.
            If CPU_BUF(272) = 0 Then
                TextBox3.Text = ""

            Else
                TextBox3.Text = read_txt(272, 15)
            End If

            If CPU_BUF(175) = 0 Then
                CheckBox15.Checked = False
            Else
                CheckBox15.Checked = True
            End If
            ComboBox10.SelectedIndex = CPU_BUF(179)
            If CPU_BUF(176) = 0 Then
                CheckBox7.Checked = False
            Else
                CheckBox7.Checked = True
            End If
            ' Reads up to 32 bytes, the same width that Write_setup clears at 192.
            TextBox20.Text = read_txt(192, 31)
            amount = CPU_BUF(180) * 256 + CPU_BUF(181)
            TextBox17.Text = amount.ToString
            If CPU_BUF(177) = 0 Then
                CheckBox13.Checked = False
            Else
                CheckBox13.Checked = True
            End If
            ' Bytes 32 to 39 hold seven characters plus one more. read_txt(32, 7) returns up to
            ' eight characters, which are split between TextBox37 and TextBox12, and Write_setup
            ' joins them again. Bytes 48 to 56 work the same way, with eight characters plus one.
            TextBox37.Text = read_txt(32, 7)
            TextBox12.Text = Mid(TextBox37.Text, 8, 1)
            TextBox37.Text = Mid(TextBox37.Text, 1, 7)
            TextBox35.Text = read_txt(48, 8)
            TextBox19.Text = Mid(TextBox35.Text, 9, 1)
            TextBox35.Text = Mid(TextBox35.Text, 1, 8)
            amount = CPU_BUF(297) * 256 + CPU_BUF(298)
            TextBox27.Text = amount.ToString
            TextBox15.Text = read_txt(496, 5)
            If CPU_BUF(503) = 0 Then
                CheckBox18.Checked = False
            Else
                CheckBox18.Checked = True
            End If
            TextBox16.Text = read_txt(504, 5)
            If CPU_BUF(511) = 0 Then
                CheckBox19.Checked = False
            Else
                CheckBox19.Checked = True
            End If
            TextBox13.Text = read_txt(472, 5)
            ComboBox14.SelectedIndex = CPU_BUF(469)
            ComboBox21.SelectedIndex = CPU_BUF(470)
            ComboBox22.SelectedIndex = CPU_BUF(471)
            ComboBox5.SelectedIndex = CPU_BUF(467)
            ComboBox6.SelectedIndex = CPU_BUF(468)
            ComboBox15.SelectedIndex = CPU_BUF(164)
            ' Characters 3 to 10 of the string at 128 are bytes 130 to 137, where Write_setup puts
            ' TextBox18. A zero at 128 or 129 ends the string early and leaves the box empty.
            TextBox18.Text = Mid(read_txt(128, 31), 3, 8)
            ComboBox16.SelectedIndex = CPU_BUF(160)

            ' These two bytes hold the index plus one, so a stored 0 gives -1, meaning no
            ' selection. Write_setup adds the one back.
            ComboBox17.SelectedIndex = CPU_BUF(161) - 1
            ComboBox20.SelectedIndex = CPU_BUF(162) - 1
            If CPU_BUF(46) = 0 Then
                CheckBox1.Checked = False
            Else
                CheckBox1.Checked = True
            End If
            If CPU_BUF(47) = 0 Then
                CheckBox3.Checked = False
            Else
                CheckBox3.Checked = True
            End If
            If CPU_BUF(296) = 0 Then
                CheckBox14.Checked = False
            Else
                CheckBox14.Checked = True
            End If
            TextBox26.Text = read_txt(288, 5)
            ComboBox11.SelectedIndex = CPU_BUF(295)
            If CPU_BUF(165) = 0 Then
                CheckBox6.Checked = False
            Else
                CheckBox6.Checked = True
            End If

            amount = CPU_BUF(479)
            TextBox5.Text = amount.ToString
            ComboBox9.SelectedIndex = CPU_BUF(465)
            If CPU_BUF(466) = 0 Then
                CheckBox22.Checked = False
            Else
                CheckBox22.Checked = True
            End If
            ' Writing is enabled after a read, so the bytes Write_setup doesn't set hold the
            ' values this read brought in.
            Button5.Enabled = True

            Return 1
        Catch ex As Exception
            MsgBox("Read Err")
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Handles any reply that isn't a 517-byte block. A reply starting with a space and "Ver" is
    ''' the version answer and goes to the status label. Anything else is appended to the log as
    ''' UTF-8 after the current time. Errors are ignored.
    ''' </summary>
    Sub read_other()
        Dim temp As String
        Dim i As Integer
        Try

            temp = ""
            ' Builds the text one Chr per byte, only to test how it starts.
            For i = 0 To UARTx_BUF_LEN - 1
                temp = temp & Chr(UARTx_BUF(i))

            Next

            If Mid(temp, 1, 4) = " Ver" Then
                StatusLabel1.Text = temp
                Exit Sub
            End If
            temp = System.Text.Encoding.UTF8.GetString(UARTx_BUF, 0, UARTx_BUF_LEN - 1)
            RichTextBox1.AppendText(Now & "  ")
            RichTextBox1.AppendText(temp)


        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Asks the device for its version after a successful read. The log is cleared and the buffer
    ''' reset first, so read_other sees the answer from its start.
    ''' </summary>
    Sub READ_VER()
        Try
            If SerialPort1.IsOpen = True Then
                RichTextBox1.Clear()
                UARTx_BUF_LEN = 0
                SerialPort1.WriteLine("AT+VER=?" & vbCrLf)
                save_stu.Value = 0
                Timer2.Start()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is stopped while this handler works and restarted at the end. Without this, a
        ' message box in read_set could let another tick start the same handling again.
        Timer1.Stop()
        ' More than two quiet Timer3 ticks since the last byte mean the reply is over. With no
        ' data at all, this branch only resets the count.
        If RX_TIMEOUT > 2 Then

            ' A 517-byte reply is the settings reply: five leading bytes followed by the 512-byte
            ' block that read_set copies.
            If UARTx_BUF_LEN = 517 Then
                UARTx_BUSY = 1
                stu = read_set()

            ElseIf UARTx_BUF_LEN > 0 Then
                UARTx_BUSY = 1
                read_other()
            End If

            ' The buffer is emptied whatever it held, so each reply is handled once.
            RX_TIMEOUT = 0
            UARTx_BUF_LEN = 0
            UARTx_BUF(0) = 0
            UARTx_BUSY = 0
        End If
        Timer1.Start()

        ' stu is 1 only after a successful read_set. It is cleared before READ_VER so the query
        ' goes out once.
        If stu = 1 Then
            stu = 0
            READ_VER()


        End If


    End Sub

    ''' <summary>
    ''' Writes temp into CPU_BUF at add as zero-terminated bytes. An empty temp changes nothing, so
    ''' the value from the last read stays; otherwise max bytes are zeroed first. For example, with
    ''' add 8, "AB" and max 6, bytes 8 to 13 become 0, then bytes 8 and 9 get A and B, and byte 10
    ''' stays 0.
    ''' </summary>
    Sub write_txt(ByVal add As Integer, ByVal temp As String, ByVal max As Integer)
        Dim tlen As Integer
        Dim i As Integer
        tlen = Len(temp)
        If tlen > 0 Then
            For i = 0 To max - 1
                CPU_BUF(add + i) = 0
            Next
            For i = 0 To tlen - 1

                ' Asc gives one byte per character, and a zero follows each one, so the string
                ' stays terminated.
                CPU_BUF(add + i) = Asc(Mid(temp, i + 1, 1))
                CPU_BUF(add + i + 1) = 0
            Next

        End If

    End Sub
    ''' <summary>
    ''' Fills CPU_BUF from the controls at the offsets read_set reads and returns 1. If TextBox1 is
    ''' empty it shows a message and returns 0, so Button5 sends nothing. A value out of byte range,
    ''' or an empty box passed to Asc, makes it throw. CPU_BUF then keeps the bytes already set.
    ''' </summary>
    Private Function Write_setup() As Integer
        Dim slen As Integer
        Dim i As Integer
        Dim num As Integer
        slen = Len(TextBox1.Text)
        If slen = 0 Then
            MsgBox("no call")
            Return 0

        Else

            write_txt(8, TextBox1.Text, 6)

        End If
        ' Stores the number in the box's text, while read_set selects this box by index from the
        ' same byte. The two agree only when each item's text is its own index. ComboBox11 at byte
        ' 295 is handled the same way.
        CPU_BUF(15) = Val(ComboBox12.Text)
        CPU_BUF(42) = ComboBox13.SelectedIndex
        If CheckBox2.Checked = True Then
            CPU_BUF(43) = 1
        Else
            CPU_BUF(43) = 0
        End If

        ' Numbers are split into high and low bytes, the way read_set joins them. For example, 300
        ' gives Int(300 / 256) = 1 and 300 Mod 256 = 44. Val gives 0 for text that isn't a number.
        num = Val(TextBox31.Text)
        CPU_BUF(0) = Int(num / 256)
        CPU_BUF(1) = num Mod 256
        If CheckBox29.Checked = True Then
            CPU_BUF(2) = 1
        Else
            CPU_BUF(2) = 0
        End If
        If CheckBox28.Checked = True Then
            CPU_BUF(3) = 1
        Else
            CPU_BUF(3) = 0
        End If
        CPU_BUF(4) = ComboBox4.SelectedIndex
        If CheckBox5.Checked = True Then
            CPU_BUF(45) = 1
        Else
            CPU_BUF(45) = 0
        End If
        CPU_BUF(6) = Val(TextBox7.Text)
        If CheckBox4.Checked = True Then
            CPU_BUF(5) = 1
        Else
            CPU_BUF(5) = 0
        End If
        CPU_BUF(7) = ComboBox2.SelectedIndex
        ' Asc takes the first character of each box.
        CPU_BUF(18) = Asc(TextBox14.Text)
        CPU_BUF(19) = Asc(TextBox9.Text)
        CPU_BUF(20) = Asc(TextBox10.Text)
        CPU_BUF(188) = Asc(TextBox4.Text)
        CPU_BUF(189) = Asc(TextBox6.Text)
        ' Shows back what was stored, so each box keeps only its first character.
        TextBox4.Text = Chr(CPU_BUF(188))
        TextBox6.Text = Chr(CPU_BUF(189))
        num = Val(TextBox8.Text)
        CPU_BUF(190) = Int(num / 256)
        CPU_BUF(191) = num Mod 256

        If CheckBox20.Checked = True Then
            CPU_BUF(302) = 1

        Else
            CPU_BUF(302) = 0
        End If
        If CheckBox21.Checked = True Then
            CPU_BUF(303) = 1

        Else
            CPU_BUF(303) = 0
        End If
        If CheckBox23.Checked = True Then
            CPU_BUF(304) = 1

        Else
            CPU_BUF(304) = 0
        End If
        If CheckBox24.Checked = True Then
            CPU_BUF(305) = 1

        Else
            CPU_BUF(305) = 0
        End If
        CPU_BUF(44) = ComboBox23.SelectedIndex

        ' An empty message writes only a zero at 64, which ends the text; the rest of the field is
        ' left as read.
        If Len(TextBox11.Text) = 0 Then
            CPU_BUF(64) = 0

        Else
            ' code puts the UTF-8 bytes in hexout. At most 60 are copied, each followed by a zero.
            ' For example, "Hi" puts H, i and 0 at bytes 64 to 66.
            slen = code(TextBox11.Text)
            If slen > 60 Then
                slen = 60
            End If

            For i = 0 To slen - 1
                CPU_BUF(64 + i) = hexout(i)
                CPU_BUF(64 + i + 1) = 0

            Next
        End If
        If CheckBox8.Checked = True Then
            CPU_BUF(59) = 1

        Else
            CPU_BUF(59) = 0
        End If
        If CheckBox9.Checked = True Then
            CPU_BUF(60) = 1

        Else
            CPU_BUF(60) = 0
        End If
        If CheckBox10.Checked = True Then
            CPU_BUF(61) = 1
        Else
            CPU_BUF(61) = 0
        End If
        If CheckBox11.Checked = True Then
            CPU_BUF(62) = 1
        Else
            CPU_BUF(62) = 0
        End If
        If CheckBox12.Checked = True Then
            CPU_BUF(63) = 1

        Else
            CPU_BUF(63) = 0
        End If
        If CheckBox16.Checked = True Then
            CPU_BUF(187) = 1

        Else
            CPU_BUF(187) = 0
        End If

        write_txt(480, TextBox45.Text, 6)
        CPU_BUF(487) = ComboBox18.SelectedIndex
        write_txt(488, TextBox41.Text, 6)
        CPU_BUF(495) = ComboBox8.SelectedIndex

        If CheckBox25.Checked = True Then
            CPU_BUF(16) = 1
        Else
            CPU_BUF(16) = 0
        End If
        CPU_BUF(17) = ComboBox19.SelectedIndex
        CPU_BUF(22) = ComboBox3.SelectedIndex
        CPU_BUF(21) = ComboBox7.SelectedIndex

        If CheckBox17.Checked = True Then
            CPU_BUF(58) = 1

        Else
            CPU_BUF(58) = 0
        End If
        write_txt(256, TextBox2.Text, 16)
        ' Here an empty TextBox3 must still clear the field, which write_txt alone wouldn't do, so
        ' a single zero is written.
        If Len(TextBox3.Text) = 0 Then
            CPU_BUF(272) = 0
        Else
            write_txt(272, TextBox3.Text, 16)
        End If
        If CheckBox15.Checked = True Then
            CPU_BUF(175) = 1
        Else
            CPU_BUF(175) = 0
        End If
        CPU_BUF(179) = ComboBox10.SelectedIndex
        If CheckBox7.Checked = True Then
            CPU_BUF(176) = 1
        Else
            CPU_BUF(176) = 0
        End If
        write_txt(192, TextBox20.Text, 32)
        num = Val(TextBox17.Text)
        CPU_BUF(180) = Int(num / 256)
        CPU_BUF(181) = num Mod 256
        If CheckBox13.Checked = True Then
            CPU_BUF(177) = 1
        Else
            CPU_BUF(177) = 0
        End If
        ' Joins the parts that read_set split apart.
        write_txt(32, TextBox37.Text & TextBox12.Text, 8)
        write_txt(48, TextBox35.Text & TextBox19.Text, 9)
        num = Val(TextBox27.Text)
        CPU_BUF(297) = Int(num / 256)
        CPU_BUF(298) = num Mod 256
        write_txt(496, TextBox15.Text, 6)
        If CheckBox18.Checked = True Then
            CPU_BUF(503) = 1
        Else
            CPU_BUF(503) = 0
        End If
        write_txt(504, TextBox16.Text, 6)
        If CheckBox19.Checked = True Then
            CPU_BUF(511) = 1
        Else
            CPU_BUF(511) = 0
        End If
        write_txt(472, TextBox13.Text, 6)

        CPU_BUF(469) = ComboBox14.SelectedIndex
        CPU_BUF(470) = ComboBox21.SelectedIndex
        CPU_BUF(471) = ComboBox22.SelectedIndex

        CPU_BUF(467) = ComboBox5.SelectedIndex
        CPU_BUF(468) = ComboBox6.SelectedIndex
        CPU_BUF(164) = ComboBox15.SelectedIndex

        ' TextBox18 is written only when it has exactly eight characters, at 130 and again at 139.
        ' Other lengths leave both copies as read.
        If Len(TextBox18.Text) = 8 Then
            For i = 0 To 7

                CPU_BUF(130 + i) = Asc(Mid(TextBox18.Text, i + 1, 1))

            Next
            For i = 0 To 7

                CPU_BUF(139 + i) = Asc(Mid(TextBox18.Text, i + 1, 1))

            Next
        End If

        CPU_BUF(160) = ComboBox16.SelectedIndex

        ' Stores the index plus one, as read_set subtracts one. No selection, -1, is stored as 0.
        CPU_BUF(161) = ComboBox17.SelectedIndex + 1
        CPU_BUF(162) = ComboBox20.SelectedIndex + 1
        If CheckBox1.Checked = True Then
            CPU_BUF(46) = 1
        Else
            CPU_BUF(46) = 0
        End If
        If CheckBox3.Checked = True Then
            CPU_BUF(47) = 1
        Else
            CPU_BUF(47) = 0
        End If
        If CheckBox14.Checked = True Then
            CPU_BUF(296) = 1
        Else
            CPU_BUF(296) = 0
        End If

        write_txt(288, TextBox26.Text, 6)
        CPU_BUF(295) = Val(ComboBox11.Text)

        CPU_BUF(479) = Val(TextBox5.Text)

        If CheckBox6.Checked = True Then
            CPU_BUF(165) = 1
        Else
            CPU_BUF(165) = 0
        End If


        CPU_BUF(465) = ComboBox9.SelectedIndex
        If CheckBox22.Checked = True Then
            CPU_BUF(466) = 1
        Else
            CPU_BUF(466) = 0
        End If
        Return 1

    End Function
    ''' <summary>
    ''' Puts the message text into hexout as UTF-8, as read_set decodes it, and returns how many
    ''' bytes it put there: at most the 101 that hexout holds.
    ''' </summary>
    Function code(ByVal text As String) As Integer
        Dim bytes() As Byte = System.Text.Encoding.UTF8.GetBytes(text)
        Dim n As Integer = Math.Min(bytes.Length, hexout.Length)
        Array.Copy(bytes, hexout, n)
        Return n
    End Function
    ''' <summary>
    ''' Advances the progress bar by 10 per tick and stops at 100, which is ten ticks after a write
    ''' or version query starts it.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        save_stu.Value = save_stu.Value + 10
        If save_stu.Value = 100 Then
            Timer2.Stop()

        End If

    End Sub

    ''' <summary>
    ''' Clears the log only; the receive buffer is untouched.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        RichTextBox1.Clear()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try
            If SerialPort1.IsOpen = True Then
                ' The buffer is reset so the reply starts at the front of UARTx_BUF.
                UARTx_BUF_LEN = 0
                SerialPort1.WriteLine("AT+TX=ON" & vbCrLf)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends L without resetting the buffer, so any reply is added to whatever is already there.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Try
            If SerialPort1.IsOpen = True Then
                SerialPort1.WriteLine("L" & vbCrLf)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends R without resetting the buffer, so any reply is added to whatever is already there.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Try
            If SerialPort1.IsOpen = True Then
                SerialPort1.WriteLine("R" & vbCrLf)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
