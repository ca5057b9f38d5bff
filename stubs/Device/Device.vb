' Stand-in for the APRS tracker at the far end of the serial line; no tracker is here. It opens
' the device end of socat's pseudo-terminal pair (Device.exe TTY BLOCKFILE), keeps the 512-byte
' settings block in BLOCKFILE (a factory block while there is none), answers the setup tool's
' commands and prints each one it handles.
Module Device

    Const WriteCommand As String = "AT+SET=WRITE"
    Const BlockSize As Integer = 512

    Sub Main(ByVal args() As String)
        Dim store As String = args(1)
        Using line As New FileStream(args(0), FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Dim pending As New List(Of Byte)
            Dim buf(1023) As Byte
            Do
                Dim n As Integer = line.Read(buf, 0, buf.Length)
                If n <= 0 Then Exit Do
                For i = 0 To n - 1
                    pending.Add(buf(i))
                Next
                Do While Handle(pending, store, line)
                Loop
            Loop
        End Using
    End Sub

    ''' <summary>
    ''' Handles the first whole command in pending and takes it out; False when none is whole yet.
    ''' Text commands end in CR or LF. AT+SET=WRITE is followed by the raw block with no line end.
    ''' </summary>
    Function Handle(ByVal pending As List(Of Byte), ByVal store As String, ByVal line As Stream) As Boolean
        Do While pending.Count > 0 AndAlso (pending(0) = 13 OrElse pending(0) = 10)
            pending.RemoveAt(0)
        Loop
        Dim head As String = Encoding.ASCII.GetString(pending.ToArray(), 0, Math.Min(pending.Count, WriteCommand.Length))
        If WriteCommand.StartsWith(head) Then
            If pending.Count < WriteCommand.Length + BlockSize Then Return False
            File.WriteAllBytes(store, pending.GetRange(WriteCommand.Length, BlockSize).ToArray())
            pending.RemoveRange(0, WriteCommand.Length + BlockSize)
            Console.WriteLine(WriteCommand & " (" & BlockSize & " bytes stored)")
            Send(line, Encoding.ASCII.GetBytes("+SET:OK" & vbCrLf))
            Return True
        End If
        Dim stop_at As Integer = pending.FindIndex(Function(b) b = 13 OrElse b = 10)
        If stop_at < 0 Then Return False
        Dim command As String = Encoding.ASCII.GetString(pending.ToArray(), 0, stop_at)
        pending.RemoveRange(0, stop_at + 1)
        Dim block() As Byte = If(File.Exists(store), File.ReadAllBytes(store), Factory())
        Select Case command
            Case "AT+SET=READ"
                Send(line, Encoding.ASCII.GetBytes("+SET:"))
                Send(line, block)
            Case "AT+VER=?"
                Send(line, Encoding.ASCII.GetBytes(" Ver stand-in 1.0" & vbCrLf))
            Case "AT+TX=ON"
                Send(line, Encoding.ASCII.GetBytes("TX beacon " & Beacon(block) & vbCrLf))
            Case "L", "R"
            Case Else
                command = command & " (unknown, no answer)"
        End Select
        Console.WriteLine(command)
        Return True
    End Function

    ''' <summary>The callsign from bytes 8 to 14 (up to its zero) and the SSID from byte 15.</summary>
    Function Beacon(ByVal block() As Byte) As String
        Dim length As Integer = Array.IndexOf(block, CByte(0), 8, 7) - 8
        If length < 0 Then length = 7
        Dim callsign As String = Encoding.ASCII.GetString(block, 8, length)
        If block(15) = 0 Then Return callsign
        Return callsign & "-" & block(15)
    End Function

    Sub Send(ByVal line As Stream, ByVal data() As Byte)
        line.Write(data, 0, data.Length)
        line.Flush()
    End Sub

    ''' <summary>
    ''' The block a new tracker starts from, laid out as the setup tool reads it and matching its
    ''' designer defaults. Index bytes not named here stay 0, the first item of every list.
    ''' </summary>
    Function Factory() As Byte()
        Dim block(BlockSize - 1) As Byte
        Put(block, 0, 20)
        block(6) = 20
        Put(block, 8, "NOCALL")
        Put(block, 18, "!/r")          ' symbol characters
        Put(block, 32, "3134.00N")
        Put(block, 48, "12020.00E")
        Put(block, 64, "51G3")         ' message
        Put(block, 128, "  144.6400 144.6400") ' the tool shows bytes 130 to 137
        block(161) = 1                 ' stored 1-based
        block(162) = 1
        Put(block, 188, "/P")
        Put(block, 190, 180)
        Put(block, 288, "NOCALL")
        Put(block, 297, 100)
        Put(block, 472, "---")
        Put(block, 480, "WIDE1")
        Put(block, 488, "WIDE2")
        Put(block, 496, "WIDE1")
        Put(block, 504, "WIDE2")
        Return block
    End Function

    Sub Put(ByVal block() As Byte, ByVal address As Integer, ByVal text As String)
        Encoding.ASCII.GetBytes(text, 0, text.Length, block, address)
    End Sub

    ''' <summary>A 16-bit number, big-endian.</summary>
    Sub Put(ByVal block() As Byte, ByVal address As Integer, ByVal value As Integer)
        block(address) = value \ 256
        block(address + 1) = value Mod 256
    End Sub

End Module
