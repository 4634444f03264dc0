' Stand-in for the S3500 machine at the far end of the serial line, for DeviceLink's firmware download.
' Not the machine's firmware. Usage: S3500Link PORT IMAGE. It reads L2 frames from PORT (STX, RxName, RxAddr,
' TxName, TxAddr, PROG, CMD, DATA, ETX, CRC = XOR of RxName ... DATA) and answers each in one write of nine
' bytes (STX, the four addresses, PROG, reply, ETX, CRC): FwDownload ('X') gets ACK and its DATA is appended
' to IMAGE, which each run starts empty; Polling ('p') gets READY; a bad CRC or any other command gets NACK.
Module S3500Link

    Const STX As Byte = 2
    Const ETX As Byte = 3
    Const READY As Byte = 5
    Const ACK As Byte = 6
    Const NACK As Byte = 21
    Const FwDownload As Byte = &H58
    Const Polling As Byte = &H70

    Private image As String

    Sub Main(ByVal args() As String)
        Dim port As New SerialPort(args(0), 115200)
        Dim frame As New List(Of Byte)
        image = args(1)
        File.WriteAllBytes(image, New Byte() {})
        port.ReadTimeout = 100
        port.Open()
        Do
            Try
                frame.Add(CByte(port.ReadByte()))
                While port.BytesToRead > 0
                    frame.Add(CByte(port.ReadByte()))
                End While
            Catch ex As TimeoutException
                ' A frame that stopped short of a good ETX and CRC.
                If frame.Count > 0 Then Reply(port, ReplyFrame(frame.ToArray(), NACK))
                frame.Clear()
                Continue Do
            End Try
            ' The sender writes a frame at once: it ends where ETX and CRC check and nothing more is waiting.
            Dim msg() As Byte = frame.ToArray()
            If msg.Length >= 9 AndAlso msg(0) = STX AndAlso msg(msg.Length - 2) = ETX AndAlso Crc(msg, msg.Length - 2) = msg(msg.Length - 1) Then
                frame.Clear()
                Reply(port, Answer(msg))
            End If
        Loop
    End Sub

    ' The reply to a whole frame; a download's DATA goes to the image first.
    Function Answer(ByVal msg() As Byte) As Byte()
        Select Case msg(6)
            Case FwDownload
                Using stream As New FileStream(image, FileMode.Append)
                    stream.Write(msg, 7, msg.Length - 9)
                End Using
                Return ReplyFrame(msg, ACK)
            Case Polling
                Return ReplyFrame(msg, READY)
            Case Else
                Return ReplyFrame(msg, NACK)
        End Select
    End Function

    ' The nine-byte reply frame, addressed back to the sender of msg.
    Function ReplyFrame(ByVal msg() As Byte, ByVal answer As Byte) As Byte()
        Dim head() As Byte = If(msg.Length >= 6, msg, New Byte(5) {})
        Dim reply() As Byte = {STX, head(3), head(4), head(1), head(2), head(5), answer, ETX, 0}
        reply(8) = Crc(reply, 7)
        Return reply
    End Function

    ' XOR of the bytes from RxName up to (not including) index last.
    Function Crc(ByVal bytes() As Byte, ByVal last As Integer) As Byte
        Dim sum As Byte = 0
        For i As Integer = 1 To last - 1
            sum = sum Xor bytes(i)
        Next
        Return sum
    End Function

    Sub Reply(ByVal port As SerialPort, ByVal frame() As Byte)
        port.Write(frame, 0, frame.Length)
    End Sub

End Module
