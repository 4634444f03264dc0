' Exchanges framed messages with a device over one shared serial port. A MSG is checksummed by
' CalcCRC and laid out by MsgToByteArray, then written by SendMsg or Polling. Each of those reads
' back whatever reply bytes have arrived and sorts the reply by the byte at offset 6. ComOpen must
' run first, and it can replace the requested port name with one found through a WMI device
' search. Waits use the shared Tmr timer and the TimeElapsed flag while DoEvents pumps messages,
' so the tick that ends a wait is delivered during that pumping. Results are MsgErr codes, which
' are zero or negative, or positive byte counts and status bytes.
Imports System.IO.Ports
Imports System.Management

Public Class DeviceLink
    '   CONSTANTS
    Const ACK As Byte = 6
    Const READY As Byte = 5
    Const BUSY As Byte = 4
    Const NACK As Byte = 21
    Const CMDOK As Byte = 48

    '   VARIABLES
    Private Shared mySerialPort As New SerialPort
    Private Shared WithEvents Tmr As New Timer
    ''' <summary>
    ''' This flag is the only signal that a wait has ended: Timer_ms and Wait_ms clear it and the
    ''' Tick handler sets it.
    ''' </summary>
    Private Shared TimeElapsed As Boolean = False 'used for timer functions


#Region " STRUCTURES "
    ''' <summary>
    ''' SendMsg returns these codes or a positive count, so callers can tell the outcome by sign:
    ''' zero or negative means a code from here.
    ''' </summary>
    Friend Enum MsgErr
        PortClosed = -1
        NoReply = -2    'Timeout
        CmdError = -3
        WrongProg = -4
        CmdNotSupported = -5
        CmdAlreadyInProgress = -6
        PowerOn = -7
        WriteTimeOut = -8
        InvalidFwFile = -9
        UserAbort = -10

        'L2
        CmdOK = 0
    End Enum

    ''' <summary>
    ''' Fields are in the order MsgToByteArray writes them. CMD and DATA are the only
    ''' variable-length parts, DATA may be Nothing, and CRC is set by CalcCRC before sending.
    ''' </summary>
    Friend Structure MSG
        Friend STX As Byte
        Friend RxName As Byte
        Friend RxAddr As Byte
        Friend TxName As Byte
        Friend TxAddr As Byte
        Friend PROG As Byte
        Friend CMD() As Byte
        Friend DATA() As Byte
        Friend ETX As Byte
        Friend CRC As Byte
    End Structure

#End Region

#Region " TIMER "
    ''' <summary>
    ''' Stopping first makes each start a single shot, so TimeElapsed is set once per Timer_ms or
    ''' Wait_ms call.
    ''' </summary>
    Private Shared Sub TimerEventProcessor(myObject As Object, myEventArgs As EventArgs) Handles Tmr.Tick
        Tmr.Stop()
        TimeElapsed = True
    End Sub
#End Region

#Region " TIMER USER FUNCTIONS "
    ''' <summary>
    ''' Starts a timeout without blocking, and the caller then polls TimeElapsed. With zero, only
    ''' the flag is cleared and no timer is started.
    ''' </summary>
    Private Shared Sub Timer_ms(Optional ByVal TimeOut_ms As Integer = 0)
        Tmr.Stop()
        TimeElapsed = False
        If Not TimeOut_ms = 0 Then
            Tmr.Interval = TimeOut_ms
            Tmr.Start()
        End If
    End Sub

    Private Shared Sub Wait_ms(Optional ByVal TimeOut_ms As Integer = 0)
        Tmr.Stop()
        TimeElapsed = False

        If Not TimeOut_ms = 0 Then
            Tmr.Interval = TimeOut_ms
            Tmr.Start()
        End If

        ' The loop ends only when the Tick handler sets TimeElapsed, so it depends on a nonzero
        ' timeout having started the timer.
        Do
            Cursor.Current = Cursors.WaitCursor
            System.Windows.Forms.Application.DoEvents()
        Loop While TimeElapsed = False

        Cursor.Current = Cursors.Default  'default setting of the cursor is reset

    End Sub
#End Region

    ''' <summary>
    ''' XOR of every byte between STX and ETX; STX, ETX and the CRC itself are left out, and a
    ''' Nothing CMD or DATA adds nothing. Example: RxName 1, RxAddr 2, CMD {3} and all else 0 give 1
    ''' Xor 2 Xor 3 = 0.
    ''' </summary>
    Friend Function CalcCRC(ByVal L2Msg As DeviceLink.MSG) As Byte
        Dim CRC As Byte = 0 'Reset the CRC
        Dim Cnt As Integer

        CRC = CRC Xor L2Msg.RxName
        CRC = CRC Xor L2Msg.RxAddr
        CRC = CRC Xor L2Msg.TxName
        CRC = CRC Xor L2Msg.TxAddr
        CRC = CRC Xor L2Msg.PROG
        If Not IsNothing(L2Msg.CMD) Then
            For Cnt = 0 To L2Msg.CMD.Count - 1
                CRC = CRC Xor L2Msg.CMD(Cnt)
            Next
        End If
        If Not IsNothing(L2Msg.DATA) Then
            For Cnt = 0 To L2Msg.DATA.Count - 1
                CRC = CRC Xor L2Msg.DATA(Cnt)
            Next
        End If
        Return (CRC)
    End Function

    ''' <summary>
    ''' Same frame order as MsgToByteArray, but as text. CMD must not be Nothing.
    ''' </summary>
    Friend Function MsgToString(ByVal L2msg As DeviceLink.MSG) As String
        Dim StatusString As String = ""
        Dim Cnt As Integer

        ' CMD goes through the ASCII encoder while every other byte goes through Chr, so CMD bytes
        ' above 127 come out differently from the same values elsewhere in the string.
        StatusString = "" & Chr(L2msg.STX) & Chr(L2msg.RxName) & _
                            Chr(L2msg.RxAddr) & Chr(L2msg.TxName) & _
                            Chr(L2msg.TxAddr) & Chr(L2msg.PROG) & System.Text.Encoding.ASCII.GetString(L2msg.CMD)
        If Not IsNothing(L2msg.DATA) Then
            For Cnt = 0 To L2msg.DATA.Count - 1
                StatusString = StatusString & Chr(L2msg.DATA(Cnt))
            Next
        End If
        StatusString = StatusString & Chr(L2msg.ETX) & Chr(L2msg.CRC)
        Return (StatusString)
    End Function

    ''' <summary>
    ''' CRC is copied as it stands, so CalcCRC must have filled it before this call.
    ''' </summary>
    Friend Function MsgToByteArray(ByVal L2msg As DeviceLink.MSG) As Byte()
        Dim Msg2Send() As Byte
        Dim DataLen As Integer

        'Message to send
        If IsNothing(L2msg.DATA) Then
            DataLen = 0
        Else
            DataLen = L2msg.DATA.Length
        End If
        ' The frame is 8 fixed bytes plus CMD and DATA. Example: a 1-byte CMD and 3 DATA bytes
        ' give 0 To 11, that is 12 bytes: header 0-5, CMD 6, DATA 7-9, ETX 10, CRC 11.
        ReDim Msg2Send(0 To (7 + L2msg.CMD.Length + DataLen))
        Msg2Send(0) = L2msg.STX
        Msg2Send(1) = L2msg.RxName
        Msg2Send(2) = L2msg.RxAddr
        Msg2Send(3) = L2msg.TxName
        Msg2Send(4) = L2msg.TxAddr
        Msg2Send(5) = L2msg.PROG
        Buffer.BlockCopy(L2msg.CMD, 0, Msg2Send, 6, L2msg.CMD.Length) 'Copy CMD items to message
        If Not IsNothing(L2msg.DATA) Then Buffer.BlockCopy(L2msg.DATA, 0, Msg2Send, 6 + L2msg.CMD.Length, L2msg.DATA.Length)
        Msg2Send(6 + L2msg.CMD.Length + DataLen) = L2msg.ETX
        Msg2Send(6 + L2msg.CMD.Length + DataLen + 1) = L2msg.CRC

        Return (Msg2Send)

    End Function

    ''' <summary>
    ''' Index of the first place where Pattern stands in Bytes with a byte after it, or -1.
    ''' </summary>
    Private Shared Function IndexOfBytes(ByVal Bytes() As Byte, ByVal Pattern() As Byte) As Integer
        ' Example: 10 bytes and a 2-byte pattern try start positions 0 to 7.
        For Idx As Integer = 0 To Bytes.Length - Pattern.Length - 1
            If Bytes.Skip(Idx).Take(Pattern.Length).SequenceEqual(Pattern) Then Return (Idx)
        Next
        Return (-1)
    End Function

#Region " COM PORT "
    ''' <summary>
    ''' Queries Win32_PnPEntity for the given device class and a Name containing DeviceName, and
    ''' writes each hit to the console. It appends each Name to DeviceList, separated by ';' with
    ''' none after the last, so pass DeviceList empty. The count is returned as a Byte.
    ''' </summary>
    Private Function ComPortSearch(ByRef DeviceList As String, Optional ByVal ClassGiud As String = "{4d36e978-e325-11ce-bfc1-08002be10318}", Optional ByVal DeviceName As String = "OBTEMEX") As Byte
        Dim searcher As ManagementObjectSearcher
        Dim DevCol As ManagementObjectCollection
        Dim DevCounter As Integer
        Dim WMI As String = "root\CIMV2"

        'SEARCH COM PORTS
        searcher = New ManagementObjectSearcher(WMI, "SELECT * FROM Win32_PnPEntity WHERE ClassGuid = '" & _
                                             ClassGiud & "' AND Name LIKE '%" & DeviceName & "%'")
        DevCol = searcher.Get
        For DevCounter = 0 To DevCol.Count - 1
            Console.WriteLine("Name  " & DevCol(DevCounter)("Name"))
            Console.WriteLine("ClassGuid  " & DevCol(DevCounter)("ClassGuid"))
            Console.WriteLine("Description  " & DevCol(DevCounter)("Description"))
            Console.WriteLine("DeviceID  " & DevCol(DevCounter)("DeviceID") & ControlChars.CrLf)
            If DevCounter = DevCol.Count - 1 Then
                DeviceList = DeviceList & DevCol(DevCounter)("Name")
            Else
                DeviceList = DeviceList & DevCol(DevCounter)("Name") & ";"
            End If

        Next
        Return (DevCol.Count)
    End Function

    Friend Function ComOpen(ByVal ComPort As String, ByVal BaudRate As Integer) As Boolean
        Dim DeviceList As String = ""
        Dim Device As String = ""

        'CHECK COMPORT WITH OBTEMEX DEVICE
        Device = "S3500"
        ' When the device is found, its port replaces the ComPort argument: the first name's text
        ' after its last '(', with ')' trimmed, so a name ending in '(COM7)' yields COM7. With no
        ' hit, the ComPort that was passed in is used.
        If ComPortSearch(DeviceList, "{4d36e978-e325-11ce-bfc1-08002be10318}", Device) > 0 Then
            ComPort = Split(Split(DeviceList, ";")(0), "(").Last.TrimEnd(")"c)
        End If

        With mySerialPort
            .PortName = ComPort
            .BaudRate = BaudRate
            .DtrEnable = True
            .RtsEnable = True
            ' A write that blocks longer than 10 s raises TimeoutException, which SendMsg turns
            ' into MsgErr.WriteTimeOut.
            .WriteTimeout = 10000
        End With
        ' Open throws on a port that is already open, so the port is closed first. An open failure
        ' is only shown to the user, and the result reports whether the port ended up open.
        If mySerialPort.IsOpen Then mySerialPort.Close()
        Try
            mySerialPort.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Return (mySerialPort.IsOpen)

    End Function

    ''' <summary>
    ''' Returns True when the port is closed afterwards, including when it was never open; a failing
    ''' Close only beeps.
    ''' </summary>
    Friend Function ComClose() As Boolean
        If mySerialPort.IsOpen Then
            Try
                mySerialPort.Close()
            Catch ex As Exception
                Beep()
            End Try
        End If
        Return Not (mySerialPort.IsOpen)
    End Function

    Friend ReadOnly Property ComIsOpen() As Boolean
        Get
            Return (mySerialPort.IsOpen)
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Sends a one-byte 'p' poll in place of the original command, again and again, while the
    ''' device answers BUSY. L2msg is a ByVal structure and CMD is re-dimensioned, so the caller's
    ''' message keeps its own CMD. Returns READY, the byte after the original command in the reply,
    ''' -1 when that command is not found past offset 0, or MsgErr.NoReply. Unlike SendMsg, it does
    ''' not check that the port is open.
    ''' </summary>
    Private Function Polling(ByVal L2msg As DeviceLink.MSG, Optional ByRef ProgCnt As Byte = 0) As Integer
        Dim CheckDataLen As Integer = 0
        Dim BytesIn As Integer
        Dim MsgReply() As Byte
        Dim BytesRead As Integer = 0
        Dim ExpectedReply As Byte()

        ExpectedReply = L2msg.CMD

        'POLLING
        ProgCnt += 1
        ReDim L2msg.CMD(0 To 0)
        L2msg.CMD(0) = AscW("p")
        L2msg.DATA = Nothing
        While True
            L2msg.PROG = ProgCnt
            L2msg.CRC = CalcCRC(L2msg)
            Dim Msg2Send() As Byte
            Msg2Send = MsgToByteArray(L2msg)
            mySerialPort.Write(Msg2Send, 0, Msg2Send.Length)
            ' Gives the device 100 ms before the buffer is checked; if nothing has arrived by
            ' then, up to another second is waited below.
            Wait_ms(100)

            If mySerialPort.BytesToRead > 0 Then   'If he returns more, we don't care.
                BytesIn = mySerialPort.BytesToRead 'Probably an ACK or Ready back
            Else
                Timer_ms(1000)
                While TimeElapsed = False And mySerialPort.BytesToRead = 0
                    CheckDataLen = CheckDataLen + 1
                    System.Windows.Forms.Application.DoEvents()
                End While
                BytesIn = mySerialPort.BytesToRead
                If BytesIn = 0 Then 'No reply
                    Return (MsgErr.NoReply)
                End If
            End If

            ReDim MsgReply(0 To (BytesIn - 1))
            BytesRead = mySerialPort.Read(MsgReply, 0, BytesIn)
            If BytesRead < 9 Then Return (MsgErr.NoReply) 'Not a whole frame
            Select Case MsgReply(6)
                Case READY
                    Return (READY)
                Case BUSY
                    ProgCnt += 1
                Case Else
                    Dim Idx As Integer = IndexOfBytes(MsgReply, ExpectedReply)
                    ' With Idx > 0, a match at offset 0 counts as missing.
                    If Idx > 0 Then  'Error Code character
                        Return (MsgReply(Idx + ExpectedReply.Count))
                    Else 'Missing error code character
                        Return (-1)
                    End If
            End Select
            ' After a BUSY, the next poll goes out 400 ms later with the advanced ProgCnt.
            Wait_ms(400)
        End While
    End Function

    ''' <summary>
    ''' Sends one frame and reads one reply. L2msg is ByRef, so the caller gets the computed CRC
    ''' and, for READY and command replies, the device's header and DATA. Returns a MsgErr code, 9
    ''' for READY, or the bytes read for a successful command reply. Data is filled only when a
    ''' non-Nothing string is passed.
    ''' </summary>
    Friend Function SendMsg(ByRef L2msg As MSG, Optional ByRef ProgCnt As Byte = 0, Optional ByRef Data As String = Nothing) As Integer
        Dim CheckDataLen As Integer = 0
        Dim BytesIn As Integer
        Dim MsgReply() As Byte
        Dim BytesRead As Integer = 0

        If Not mySerialPort.IsOpen Then Return (MsgErr.PortClosed)

        L2msg.CRC = CalcCRC(L2msg)

        Dim Msg2Send() As Byte
        Msg2Send = MsgToByteArray(L2msg)

        Try
            mySerialPort.Write(Msg2Send, 0, Msg2Send.Length)
        Catch ex As TimeoutException
            Return (MsgErr.WriteTimeOut)
        End Try

        ' BytesIn is what is buffered at this instant, and only that many bytes are read, so bytes
        ' that arrive later stay in the port buffer.
        If mySerialPort.BytesToRead > 0 Then   'If he returns more, we don't care.
            BytesIn = mySerialPort.BytesToRead 'Probably an ACK or Ready back
        Else
            Timer_ms(1000)
            ' Ends on the first received byte or when the one-second timer ticks, which DoEvents lets it do.
            While TimeElapsed = False And mySerialPort.BytesToRead = 0
                CheckDataLen = CheckDataLen + 1
                System.Windows.Forms.Application.DoEvents()
            End While
            BytesIn = mySerialPort.BytesToRead
            If BytesIn = 0 Then 'No reply
                Return (MsgErr.NoReply)
            End If
        End If

        ReDim MsgReply(0 To (BytesIn - 1))
        BytesRead = mySerialPort.Read(MsgReply, 0, BytesIn)
        ' A frame has at least 9 bytes: the 6 header bytes, a status or command byte, ETX and CRC.
        If BytesRead < 9 Then Return (MsgErr.NoReply)

        ' BUSY counts as accepted here, while Polling treats it as a reason to poll again.
        If MsgReply(6) = ACK Or MsgReply(6) = BUSY Then  'Done
            Return (MsgErr.CmdOK)
        ElseIf MsgReply(6) = NACK Then    'Command Error
            Return (MsgErr.CmdError)
        ElseIf MsgReply(6) = READY Then
            L2msg.RxName = MsgReply(1)
            L2msg.RxAddr = MsgReply(2)
            L2msg.TxName = MsgReply(3)
            L2msg.TxAddr = MsgReply(4)
            L2msg.PROG = MsgReply(5)

            'Convert Data from Binary to String
            ReDim L2msg.DATA(0 To 0)
            ' For READY, DATA becomes the single status byte, so DATA(0) holds READY.
            Buffer.BlockCopy(MsgReply, 6, L2msg.DATA, 0, L2msg.DATA.Length)

            L2msg.ETX = MsgReply(7)
            L2msg.CRC = MsgReply(8)
            Return (9)
        Else
            ' The reply's addressing and PROG overwrite the caller's message.
            L2msg.RxName = MsgReply(1)
            L2msg.RxAddr = MsgReply(2)
            L2msg.TxName = MsgReply(3)
            L2msg.TxAddr = MsgReply(4)
            L2msg.PROG = MsgReply(5)
            ' The echoed command goes to Echo, so the command sent stays for the comparison and the caller.
            Dim Echo(0 To L2msg.CMD.Count - 1) As Byte
            If L2msg.CMD.Count = 1 Then
                Echo(0) = MsgReply(6)
            Else
                Buffer.BlockCopy(MsgReply, 6, Echo, 0, L2msg.CMD.Count)
            End If


            Select Case L2msg.CMD.Count
                Case 1
                    ' For a one-byte command the reply is header, echo at 6, CMDOK at 7, data,
                    ' ETX, CRC. Example: a 12-byte reply gives DATA from offsets 8 and 9, 12 - 10
                    ' = 2 bytes.
                    If Echo(0) = L2msg.CMD(0) And MsgReply(7) = CMDOK Then
                        ReDim L2msg.DATA(0 To (BytesRead - 11))

                        'Convert Data from Binary to String
                        Buffer.BlockCopy(MsgReply, 8, L2msg.DATA, 0, BytesRead - 10)
                        If Not IsNothing(Data) Then Data = System.Text.Encoding.ASCII.GetString(L2msg.DATA)

                        Return (BytesRead)
                    Else
                        ' On a mismatched echo or a missing CMDOK, everything from offset 7 up to
                        ' ETX and CRC (BytesRead - 9 bytes) becomes DATA, so the caller sees what
                        ' came back with CmdError.
                        ReDim L2msg.DATA(0 To (BytesRead - 10))
                        Buffer.BlockCopy(MsgReply, 7, L2msg.DATA, 0, BytesRead - 9)
                        If Not IsNothing(Data) Then Data = System.Text.Encoding.ASCII.GetString(L2msg.DATA)
                        Return (MsgErr.CmdError)
                    End If
                Case Else
                    ' Longer commands are searched for anywhere in the reply rather than compared
                    ' at offset 6. Example: a 2-byte command found at 6 in a 14-byte reply puts
                    ' CMDOK at 8 and DATA at 9-11, 14 - 6 - 2 - 3 = 3 bytes, leaving ETX at 12 and
                    ' CRC at 13.
                    Dim Idx As Integer = IndexOfBytes(MsgReply, L2msg.CMD)
                    If (Idx > 0) And MsgReply(Idx + L2msg.CMD.Count) = CMDOK Then
                        ' The data follow CMDOK and end before ETX and CRC.
                        ReDim L2msg.DATA(0 To (BytesRead - Idx - L2msg.CMD.Count - 4))

                        'Convert Data from Binary to String
                        Buffer.BlockCopy(MsgReply, Idx + L2msg.CMD.Count + 1, L2msg.DATA, 0, BytesRead - Idx - L2msg.CMD.Count - 3)
                        If Not IsNothing(Data) Then Data = System.Text.Encoding.ASCII.GetString(L2msg.DATA)

                        Return (BytesRead)
                    Else
                        ReDim L2msg.DATA(0 To (BytesRead - 10))
                        Buffer.BlockCopy(MsgReply, 7, L2msg.DATA, 0, BytesRead - 9)
                        If Not IsNothing(Data) Then Data = System.Text.Encoding.ASCII.GetString(L2msg.DATA)
                        Return (MsgErr.CmdError)
                    End If
            End Select
        End If

        Return (MsgErr.PortClosed)

    End Function

End Class
