Imports System.IO

Public Class FirmwareTests

    ' What the S3500Link stand-in received, beside the serial line COM36 in the folder the tests run in.
    Private ReadOnly Image As String = Path.Combine(Environment.CurrentDirectory, "COM36.image")

    <Fact>
    Public Sub TheMachineReceivesTheFileInBlocksAfterTheDriverLetsThePortGo()
        Dim firmware As String = Path.Combine(Folder, "firmware.mpm")
        Dim bytes(299) As Byte
        ' The fixed seed 7 gives the same content on every run.
        Call New Random(7).NextBytes(bytes)
        File.WriteAllBytes(firmware, bytes)
        ' S3500Link keeps appending for as long as it runs, so the image is removed first and the
        ' final comparison sees only this download.
        File.Delete(Image)
        Using form As SensorForm = OpenForm()
            Assert.Equal(300, form.FwDownload(firmware))
            Assert.Equal("CONNECTION: CLOSED", form.LblConnection.Text)
            Assert.Equal("STATUS: FW DOWNLOAD done, 300 bytes sent", form.LblStatus.Text)
            Assert.Equal(3, form.PrgBarFw.Value)
            Assert.False(form.PrgBarFw.Visible)
        End Using
        Assert.Equal(bytes, File.ReadAllBytes(Image))
    End Sub

    <Fact>
    Public Sub AnEmptyFileIsAnInvalidFirmwareFile()
        Dim firmware As String = Path.Combine(Folder, "empty.mpm")
        File.WriteAllBytes(firmware, New Byte() {})
        Using form As SensorForm = NewForm()
            Assert.Equal(CInt(DeviceLink.MsgErr.InvalidFwFile), form.FwDownload(firmware))
            Assert.Equal("STATUS: FW DOWNLOAD failed: InvalidFwFile", form.LblStatus.Text)
        End Using
    End Sub

End Class

' DeviceLink's own rules.
Public Class DeviceLinkTests

    ''' <summary>
    ''' Addresses 1 to 4 and PROG 5 are used here. The replies built by SerialLine.Frame swap the
    ''' address pairs to 3, 4, 1, 2, the way a reply is addressed back to its sender.
    ''' </summary>
    Private Shared Function Message(ByVal command As Byte, ByVal ParamArray data() As Byte) As DeviceLink.MSG
        Dim msg As New DeviceLink.MSG
        msg.STX = &H2
        msg.RxName = 1
        msg.RxAddr = 2
        msg.TxName = 3
        msg.TxAddr = 4
        msg.PROG = 5
        msg.CMD = New Byte() {command}
        msg.DATA = data
        msg.ETX = &H3
        Return msg
    End Function

    <Fact>
    Public Sub TheFrameIsLaidOutInOrderWithTheCrcOverAddressesToData()
        Dim link As New DeviceLink
        Dim msg As DeviceLink.MSG = Message(&H58, &H10, &H20, &H30)
        msg.CRC = link.CalcCRC(msg)
        Assert.Equal(CByte(&H59), msg.CRC)
        Assert.Equal(New Byte() {2, 1, 2, 3, 4, 5, &H58, &H10, &H20, &H30, 3, &H59}, link.MsgToByteArray(msg))
    End Sub

    <Fact>
    Public Sub SendMsgOnAClosedPortGivesPortClosed()
        Dim link As New DeviceLink
        link.ComClose()
        Assert.Equal(CInt(DeviceLink.MsgErr.PortClosed), link.SendMsg(Message(&H58, 1)))
    End Sub

    <Fact>
    Public Sub ACommandTheMachineRefusesGivesCmdError()
        Dim link As New DeviceLink
        Assert.True(link.ComOpen("COM36", 115200))
        Try
            Assert.Equal(CInt(DeviceLink.MsgErr.CmdError), link.SendMsg(Message(&H41, 1, 2)))
        Finally
            link.ComClose()
        End Try
    End Sub

    <Fact>
    Public Sub AReplyToASingleByteCommandCarriesItsDataOnlyWhenItEchoesTheCommand()
        Using line As New SerialLine
            Dim msg As DeviceLink.MSG = Message(&H56)
            Dim data As String = ""
            line.Send(0, SerialLine.Frame(&H56, &H30, &H33, &H2E, &H32, &H31))
            Assert.Equal(14, line.Link.SendMsg(msg, , data))
            Assert.Equal("3.21", data)
            line.Send(0, SerialLine.Frame(&H57, &H30, &H31))
            Assert.Equal(CInt(DeviceLink.MsgErr.CmdError), line.Link.SendMsg(msg, , data))
            Assert.Equal("01", data)
            Assert.Equal(New Byte() {&H56}, msg.CMD)
        End Using
    End Sub

    <Fact>
    Public Sub AReplyToATwoByteCommandCarriesTheDataAfterTheEchoAndCmdOk()
        Using line As New SerialLine
            Dim msg As DeviceLink.MSG = Message(&H44)
            msg.CMD = New Byte() {&H44, &H54}
            Dim data As String = ""
            line.Send(0, SerialLine.Frame(&H44, &H54, &H30, &H34, &H32))
            Assert.Equal(13, line.Link.SendMsg(msg, , data))
            Assert.Equal("42", data)
        End Using
    End Sub

    <Fact>
    Public Sub SendMsgWaitsForALateReplyAndTakesAShortOneAsNoReply()
        Using line As New SerialLine
            line.Send(100, SerialLine.Frame(&H6))
            Assert.Equal(CInt(DeviceLink.MsgErr.CmdOK), line.Link.SendMsg(Message(&H58, 1)))
            line.Send(0, &H6)
            Assert.Equal(CInt(DeviceLink.MsgErr.NoReply), line.Link.SendMsg(Message(&H58, 1)))
        End Using
    End Sub

End Class
