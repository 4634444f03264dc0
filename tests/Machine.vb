Imports System.IO
Imports System.Reflection

' Test helpers: the form as a user works it, and a second driver wrapper on the same simulated machine.
Friend Module Machine

    Friend ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    ' A driver wrapper with the connection open and the machine back at its start values.
    Friend Function OpenDriver() As S3500TEC
        Dim driver As New S3500TEC
        Dim ans As String = ""
        Assert.True(driver.SetConfiguration(Path.Combine(Folder, "S3500TEC.xml")) AndAlso driver.ConnOpen())
        Assert.True(driver.ExecuteCommand("~", ans))
        Return driver
    End Function

    ' The form, shown, so that its Load has run.
    Friend Function NewForm() As SensorForm
        Dim form As New SensorForm
        form.Show()
        Return form
    End Function

    ' The form after OPEN CONNECTION, on a machine at its start values.
    Friend Function OpenForm() As SensorForm
        OpenDriver()
        Dim form As SensorForm = NewForm()
        Click(form.BtnEmbOpenCon)
        Assert.Equal("CONNECTION: OPEN", form.LblConnection.Text)
        Return form
    End Function

    ' Raises the button's Click, as a mouse click does, whichever tab it is on.
    Friend Sub Click(ByVal button As Button)
        GetType(Button).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(button, New Object() {EventArgs.Empty})
    End Sub

    ' The lines "command -> answer" that the driver logged for the form while act ran.
    Friend Function Logged(ByVal act As Action) As String()
        Dim log As String = Path.Combine(Folder, "S3500TEC.log")
        Dim before As Integer = If(File.Exists(log), File.ReadAllLines(log).Length, 0)
        act()
        Return File.ReadAllLines(log).Skip(before).ToArray()
    End Function

    ' Sensor n of the machine as the driver reads it now, on the connection that is open.
    Friend Function Sensor(ByVal n As Integer) As Char
        Dim driver As New S3500TEC
        Dim ans As String = ""
        Assert.Equal(0, driver.GetSensors(ans))
        Return ans.Chars(n + 1)
    End Function

    ' Runs the form's message loop, so its timers tick, until done() or the time is up.
    Friend Function WaitFor(ByVal done As Func(Of Boolean), Optional ByVal ms As Integer = 3000) As Boolean
        Dim watch As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        While Not done() And watch.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return done()
    End Function

    ' One of the form's indicator colours (ColorTrue, ColorFalse, ColorError).
    Friend Function FormColor(ByVal form As SensorForm, ByVal name As String) As Color
        Return CType(GetType(SensorForm).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form), Color)
    End Function

End Module

' A second serial line, COM38, that the test answers itself at the machine's end, with DeviceLink open on it.
Friend Class SerialLine
    Implements IDisposable

    Friend ReadOnly Link As New DeviceLink
    Private ReadOnly Socat As Process
    Private ReadOnly Machine As New Ports.SerialPort("COM38.machine", 115200)

    Friend Sub New()
        Socat = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=COM38 pty,raw,echo=0,link=COM38.machine") With {.UseShellExecute = False})
        Assert.True(WaitFor(Function() File.Exists("COM38") And File.Exists("COM38.machine")))
        Machine.Open()
        Assert.True(Link.ComOpen("COM38", 115200))
    End Sub

    ' Writes bytes as the machine, after ms milliseconds when ms > 0.
    Friend Sub Send(ByVal ms As Integer, ByVal ParamArray bytes() As Byte)
        If ms = 0 Then Machine.Write(bytes, 0, bytes.Length) Else Threading.Tasks.Task.Delay(ms).ContinueWith(Sub(t) Send(0, bytes))
    End Sub

    ' A reply frame: STX, the four addresses and PROG, body, ETX, CRC (XOR from the first address to the body).
    Friend Shared Function Frame(ByVal ParamArray body() As Byte) As Byte()
        Dim bytes As New List(Of Byte)(New Byte() {2, 3, 4, 1, 2, 5})
        bytes.AddRange(body)
        bytes.Add(3)
        bytes.Add(bytes.Skip(1).Take(bytes.Count - 2).Aggregate(CByte(0), Function(crc, b) crc Xor b))
        Return bytes.ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Link.ComClose()
        Machine.Close()
        Socat.Kill()
        Socat.WaitForExit()
        File.Delete("COM38")
        File.Delete("COM38.machine")
    End Sub

End Class
