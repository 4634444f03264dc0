Imports System.Threading
Imports VelbeNix.Telephony.Mps.LibSerial.IxsaLin


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SensorForm
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' Sends the carriage's automatic X/Y calibration with no argument. The carriage final test
    ''' sends the same command as its first step.
    ''' </summary>
    Friend WithEvents BtnCR_AutoCalibXYaxis As System.Windows.Forms.Button
    Friend WithEvents BtnCREM_XhomeXend As System.Windows.Forms.Button
    ''' <summary>
    ''' Sends a command that only reads the X home-to-end distance. The sibling button sends the
    ''' command that measures it. Both show the result only through the status label.
    ''' </summary>
    Friend WithEvents BtnCREM_GetXhomeXend As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents BtnCREM_EmbossDrum As System.Windows.Forms.Button
    Friend WithEvents RdbFeederCoverOpen As System.Windows.Forms.RadioButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents LblSensor51 As System.Windows.Forms.Label
    ''' <summary>
    ''' ShowSensors picks which machine sensor a RadioButton shows by parsing its Tag as an integer.
    ''' The number in the control's name plays no part, so a renamed or re-tagged indicator changes
    ''' which reading it shows.
    ''' </summary>
    Friend WithEvents RdbSensor51 As System.Windows.Forms.RadioButton
    Friend WithEvents RdbSensor50 As System.Windows.Forms.RadioButton
    Friend WithEvents LblSensor50 As System.Windows.Forms.Label
    Friend WithEvents RdbSensor46 As System.Windows.Forms.RadioButton
    Friend WithEvents LblSensor46 As System.Windows.Forms.Label
    Friend WithEvents RdbSensor47 As System.Windows.Forms.RadioButton
    Friend WithEvents LblSensor47 As System.Windows.Forms.Label
    Friend WithEvents RdbSensor49 As System.Windows.Forms.RadioButton
    Friend WithEvents LblSensor49 As System.Windows.Forms.Label
    Friend WithEvents RdbSensor48 As System.Windows.Forms.RadioButton
    Friend WithEvents LblSensor48 As System.Windows.Forms.Label
    Friend WithEvents TbpCleaning As System.Windows.Forms.TabPage
    Friend WithEvents GrpBoxFeedersCleaning As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_CL_CleanFeeder As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' Btn_CL_CleanFeeder pads this control's value with zeros to as many digits as its Maximum
    ''' has. Changing Maximum therefore changes the length of the cleaning command.
    ''' </summary>
    Friend WithEvents NuD_CL_Feeders As System.Windows.Forms.NumericUpDown
    Friend WithEvents GrpBoxEspressoCleaning As System.Windows.Forms.GroupBox
    Friend WithEvents BtnCleaningOpenCon As System.Windows.Forms.Button
    Friend WithEvents BtnCleaningCloseCon As System.Windows.Forms.Button
    Friend WithEvents Btn_CL_ThermoAdvancedClean As System.Windows.Forms.Button
    Friend WithEvents Btn_CL_ThermoBasicClean As System.Windows.Forms.Button
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' These indicators share one container, so the AutoCheck rule noted at GrpBoxSensors applies
    ''' here as well.
    ''' </summary>
    Friend WithEvents RdbSensF1OutbinFull As System.Windows.Forms.RadioButton
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' These feeder indicators are filled by ShowSensors only when they sit somewhere under the
    ''' group box passed to it and carry a numeric Tag.
    ''' </summary>
    Friend WithEvents RdbSensF1NearEnd As System.Windows.Forms.RadioButton
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents RdbSensF1CardPathInput As System.Windows.Forms.RadioButton
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents RdbSensF1Empty As System.Windows.Forms.RadioButton
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GrpBoxSensPrinter As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The printer group pairs several radio indicators with text boxes, so a reading can show both
    ''' an on/off state and a value.
    ''' </summary>
    Friend WithEvents TxtSensSynchro As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ReadSensors addresses this indicator and its text box by position 5 in its fixed arrays. It
    ''' shows the sixth comma-separated field of the printing module's answer, so the array order
    ''' must match the module's field order.
    ''' </summary>
    Friend WithEvents RdbSensSynchro As System.Windows.Forms.RadioButton
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents RdbSensPrintHeadDown As System.Windows.Forms.RadioButton
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents RdbSensRibbonFlag As System.Windows.Forms.RadioButton
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents RdbSensFlipAngle As System.Windows.Forms.RadioButton
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents RdbSensFlipCard As System.Windows.Forms.RadioButton
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents RdbSensSmart As System.Windows.Forms.RadioButton
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Field 14, the last one, has a text box but no radio indicator. It receives the raw text and
    ''' is never coloured.
    ''' </summary>
    Friend WithEvents TxtSensPrintHeadVolt As System.Windows.Forms.TextBox
    Friend WithEvents LblSensPrintHeadVolt As System.Windows.Forms.Label
    Friend WithEvents TxtSensPrintHeadTemp As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TxtSensRibbonBlue As System.Windows.Forms.TextBox
    Friend WithEvents RdbSensRibbonBlue As System.Windows.Forms.RadioButton
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TxtSensRibbonYellow As System.Windows.Forms.TextBox
    Friend WithEvents RdbSensRibbonYellow As System.Windows.Forms.RadioButton
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TxtSensMagnetic As System.Windows.Forms.TextBox
    Friend WithEvents RdbSensMagnetic As System.Windows.Forms.RadioButton
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TxtSensInsertMF As System.Windows.Forms.TextBox
    Friend WithEvents RdbSensInsertMF As System.Windows.Forms.RadioButton
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TxtSensOutBin As System.Windows.Forms.TextBox
    Friend WithEvents RdbSensOutBin As System.Windows.Forms.RadioButton
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TxtSensCardOut As System.Windows.Forms.TextBox
    Friend WithEvents RdbSensCardOut As System.Windows.Forms.RadioButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' Field 12 has only a radio indicator and no text box. It is painted from the number in the
    ''' thirteenth field.
    ''' </summary>
    Friend WithEvents RdbSensPrintCoverOpen As System.Windows.Forms.RadioButton
    Friend WithEvents Label40 As System.Windows.Forms.Label

    ''' <summary>
    ''' 6 is the ASCII ACK control code. It is a Byte, so comparisons against single received bytes
    ''' need no conversion.
    ''' </summary>
    Private Const ACK As Byte = &H6
    ''' <summary>
    ''' A Const is fixed when the program is built. Pointing the tool at another port means changing
    ''' this value and rebuilding.
    ''' </summary>
    Const ComPort As String = "COM36"

    ''' <summary>
    ''' Stays Nothing until assigned, so string calls on it before that throw
    ''' NullReferenceException.
    ''' </summary>
    Private MpmFile As String
    ''' <summary>
    ''' A Color structure defaults to Color.Empty. Until these three are assigned, painting an
    ''' indicator with them shows no distinct colour.
    ''' </summary>
    Private ColorTrue As Color
    ''' <summary>
    ''' Load sets this to light gray. Sensor readings of zero are painted with it.
    ''' </summary>
    Private ColorFalse As Color
    ''' <summary>
    ''' Load sets this to red. It marks a reading that is missing, unparsable or outside the
    ''' received answer.
    ''' </summary>
    Private ColorError As Color

    ''' <summary>
    ''' At class level, Dim is Private. The field is Nothing until an instance is assigned, and any
    ''' call through it before then throws NullReferenceException.
    ''' </summary>
    Dim _S3500 As S3500TEC

    ''' <summary>
    ''' Starts as False for each new form.
    ''' </summary>
    Private ConnOpened As Boolean
    ''' <summary>
    ''' Also starts as False, so a timer loop that checks it keeps running until something sets it.
    ''' </summary>
    Private StopTimer As Boolean
    ''' <summary>
    ''' Dim makes these Private. The Integers start at 0 and the string starts as Nothing.
    ''' </summary>
    Dim answer As String
    ''' <summary>
    ''' Milliseconds counted by the temperature test. TimerTemp_Tick adds one timer interval per
    ''' tick, and BtnTP_TestTemp_Click resets it to 0.
    ''' </summary>
    Dim TempTick As Integer
    ''' <summary>
    ''' Upper limit in milliseconds for the temperature test. BtnTP_TestTemp_Click parses it
    ''' directly into this field, and the test stops at the first tick where TempTick reaches or
    ''' passes it.
    ''' </summary>
    Dim TempTimeout As Integer
    ''' <summary>
    ''' Last temperature read successfully. It is not reset between tests, so a test whose reads all
    ''' fail reports the value left from an earlier test.
    ''' </summary>
    Dim TempReg As Integer

    ''' <summary>
    ''' Nothing until assigned. Treat it as possibly unset wherever it is read.
    ''' </summary>
    Private MachineIp As String

    'Timer di attesa risposta da macchina
    Friend Shared WithEvents DCPTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Shared, like DCPTimer above, so every open SensorForm reads and writes the same flag and the
    ''' same timer. A wait started from one form can be ended or observed by another.
    ''' </summary>
    Shared TimeElapsed As Boolean

    ''' <summary>
    ''' Nothing until assigned, like the other String fields.
    ''' </summary>
    Private ModuleIdentifier As String

#Region "Variabili per comunicazione L2"

    'Gestione comunicazione con l2
    Private L2P As DeviceLink
    ''' <summary>
    ''' A structure field nested in DeviceLink. Being a value type, assigning it to another variable
    ''' copies it, so changes to the copy do not reach this field.
    ''' </summary>
    Private L2Msg As DeviceLink.MSG

    'Indice contatore invio comandi L2
    Private ProgCnt As Byte

    'Gestione buffer di lettura (array di byte)
    Private ReadBuffer() As Byte

    'Gestione numero byte letti
    Private BytesReaded As Integer

    'Gestione ultimo comando inviato
    Private LastCmd As String

    'Gestione Timeout per la ricezione
    Private StartTime As Date

#End Region

#Region "Connection"

    ''' <summary>
    ''' Runs before the user can click anything. That ensures the driver object, the L2 link and the
    ''' three indicator colours exist before any handler below uses them.
    ''' </summary>
    Private Sub SensorForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _S3500 = New S3500TEC
        L2P = New DeviceLink
        ColorTrue = Color.LimeGreen
        ColorFalse = Color.LightGray
        ColorError = Color.Red
    End Sub

    ''' <summary>
    ''' One handler serves the open button on every tab. AndAlso stops at the first step that
    ''' returns False: log file, configuration file, then the connection itself. The failing step's
    ''' LastError is then reported through ShowError. Both files are looked up in the executable's
    ''' own folder.
    ''' </summary>
    Private Sub BtnOpenCon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEmbOpenCon.Click, BtnTipOpenCon.Click, BtnFeeOpenCon.Click, BtnSensOpenCon.Click, BtnCarroOpenCon.Click, BtnCarEmbosOpenCon.Click, BtnCommandOpenCon.Click, BtnCleaningOpenCon.Click
        Dim folder As String = My.Application.Info.DirectoryPath
        Dim version As String = ""
        If _S3500.SetLogFileName(IO.Path.Combine(folder, "S3500TEC.log")) AndAlso _
           _S3500.SetConfiguration(IO.Path.Combine(folder, "S3500TEC.xml")) AndAlso _S3500.ConnOpen() Then
            ConnOpened = True
            LblConnection.Text = "CONNECTION: OPEN"
            ' version starts as an empty string, so the status shows "STATUS: DLL " followed by
            ' whatever the call leaves in it.
            _S3500.GetDLLVersion(version)
            LblStatus.Text = "STATUS: DLL " & version
        Else
            ShowError("OPEN CONNECTION")
        End If
    End Sub

    ''' <summary>
    ''' One handler serves the close button on every tab. FwDownload also calls it directly to
    ''' release the port.
    ''' </summary>
    Private Sub BtnCloseCon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEmbCloseCon.Click, BtnTipCloseCon.Click, BtnFeeCloseCon.Click, BtnSensCloseCon.Click, BtnCarroCloseCon.Click, BtnCarEmbossCloseCon.Click, BtnCommandCloseCon.Click, BtnCleaningCloseCon.Click
        If _S3500.ConnClose() Then LblStatus.Text = "STATUS: CONNECTION CLOSED" Else ShowError("CLOSE CONNECTION")
        ' The form marks itself closed even when ConnClose reports failure. ConnOpened therefore
        ' only records whether this form last opened or closed the connection.
        ConnOpened = False
        LblConnection.Text = "CONNECTION: CLOSED"
    End Sub

    'Shows the driver's last error
    Private Sub ShowError(ByVal what As String)
        ' Builds its text from the driver's LastError. It is only meaningful right after a driver
        ' call that sets that error.
        LblStatus.Text = "STATUS: " & what & " failed: " & _S3500.LastError.Code & " " & _S3500.LastError.Msg
    End Sub

    'Sends a command; answer = echoed command character, status, data
    Private Function SendCommand(ByVal command As String) As Boolean
        ' The reply lands in the shared answer field, which callers read right after a True
        ' return. Mid is 1-based, so Mid(answer, 3) drops the echoed command character and the
        ' status character. A reply of the command character, then status, then "1234" shows
        ' "1234".
        If _S3500.ExecuteCommand(command, answer) Then
            LblStatus.Text = "STATUS: " & command & " " & Mid(answer, 3)
            Return (True)
        End If
        ShowError(command)
        Return (False)
    End Function

    'A NumericUpDown's value as fixed-width digits, as many as its Maximum has
    Private Function Digits(ByVal nud As NumericUpDown) As String
        ' Uses the control's current value. NumericUpDown keeps Value between Minimum and Maximum,
        ' so the text never needs more digits than Maximum has.
        Return (Digits(nud, CInt(nud.Value)))
    End Function

    Private Function Digits(ByVal nud As NumericUpDown, ByVal value As Integer) As String
        ' The width is the digit count of Maximum. With Maximum 999, a value of 7 becomes "007"
        ' and 45 becomes "045". PadLeft never shortens, so a value wider than Maximum would pass
        ' through unpadded. CInt rounds fractional Maximum or Value.
        Return (value.ToString.PadLeft(CInt(nud.Maximum).ToString.Length, "0"c))
    End Function

    'Sends the commands in order, stops at the first failure and says how far it got
    Private Function RunSequence(ByVal name As String, ByVal commands As List(Of String)) As Boolean
        ' Each SendCommand writes its own status first. That text is then overwritten either by
        ' the stop message or by the final done message.
        For i As Integer = 0 To commands.Count - 1
            If Not SendCommand(commands(i)) Then
                ' The step is reported 1-based. A failure at index 2 of a five-command list reads
                ' "stopped at step 3 of 5". LastError is read again here, after SendCommand has
                ' already shown it.
                LblStatus.Text = "STATUS: " & name & " stopped at step " & (i + 1) & " of " & commands.Count & " (" & commands(i) & "): " & _S3500.LastError.Code & " " & _S3500.LastError.Msg
                Return (False)
            End If
        Next
        ' An empty list skips the loop entirely and reports "done, 0 of 0 steps" with a True
        ' result, without sending anything.
        LblStatus.Text = "STATUS: " & name & " done, " & commands.Count & " of " & commands.Count & " steps"
        Return (True)
    End Function

#End Region

#Region "Sensors"

    Private Sub BtnReadSensors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReadSensors.Click
        ' With continuous reading off, the click performs exactly one read.
        If ChkBoxReadContinuosly.Checked Then
            Dim interval As Integer
            ' A bad or non-positive interval returns before any read, so not even the single
            ' immediate read happens.
            If Not Integer.TryParse(TxtSRTime.Text, interval) OrElse interval <= 0 Then
                LblStatus.Text = "STATUS: the refresh time must be a whole number of ms above 0"
                Return
            End If
            ' BtnStopSensors_Click leaves StopTimer True. Without this reset, the first tick of a
            ' restarted run would stop the timer at once.
            StopTimer = False
            TimerSensors.Interval = interval
            BtnReadSensors.Enabled = False
            BtnStopSensors.Enabled = True
            TimerSensors.Start()
        End If
        ' Runs in both modes. In continuous mode it gives an immediate reading, because the
        ' timer's first Tick only comes after one full interval.
        ReadSensors()
    End Sub

    Private Sub TimerSensors_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSensors.Tick
        ' StopTimer lets a tick that is already queued end the run instead of reading again.
        If StopTimer Then
            TimerSensors.Stop()
        Else
            ReadSensors()
        End If
    End Sub

    Private Sub BtnStopSensors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStopSensors.Click
        StopTimer = True
        TimerSensors.Stop()
        BtnReadSensors.Enabled = True
        BtnStopSensors.Enabled = False
    End Sub

    ''' <summary>
    ''' Reads only the machine's sensor string and paints the feeder group. The printing module is
    ''' not queried here.
    ''' </summary>
    Private Sub BtnFD_SensorRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFD_SensorRead.Click
        If ReadMachineSensors(GrpBoxFeederSensors) Then LblStatus.Text = "STATUS: FEEDER SENSORS READ"
    End Sub

    'The machine's sensors, then the printing module's
    Private Sub ReadSensors()
        ' The machine read runs first. Its success decides whether the printing module's messages
        ' may overwrite the status line, so a machine failure message from ShowError stays
        ' visible.
        Dim machineOk As Boolean = ReadMachineSensors(GrpBoxSensors)
        ' The two arrays run in parallel over the module's 15 comma-separated fields. Index i
        ' feeds radios(i) and boxes(i), and a Nothing entry skips that control. Fields 0 to 4 and
        ' 12 have only a radio, 5 to 11 have both, and 13 and 14 have only a box.
        Dim radios() As RadioButton = {RdbSensSmart, RdbSensFlipCard, RdbSensFlipAngle, RdbSensRibbonFlag, RdbSensPrintHeadDown, RdbSensSynchro, RdbSensCardOut, RdbSensOutBin, RdbSensInsertMF, RdbSensMagnetic, RdbSensRibbonYellow, RdbSensRibbonBlue, RdbSensPrintCoverOpen, Nothing, Nothing}
        Dim boxes() As TextBox = {Nothing, Nothing, Nothing, Nothing, Nothing, TxtSensSynchro, TxtSensCardOut, TxtSensOutBin, TxtSensInsertMF, TxtSensMagnetic, TxtSensRibbonYellow, TxtSensRibbonBlue, Nothing, TxtSensPrintHeadTemp, TxtSensPrintHeadVolt}
        Dim ok As Boolean = _S3500.ExecuteThermoCommand(Chr(S3500TEC.CMD.getSensors), answer)
        Dim fields() As String = answer.Split(","c)
        ' Any failure or a field count other than 15 discards the answer. An answer of 14 fields,
        ' for example, is treated like no answer at all.
        If Not ok Or fields.Length <> radios.Length Then
            If machineOk Then LblStatus.Text = "STATUS: PRINTING MODULE failed: " & answer
            ' The replacement array holds 15 Nothing entries. TryParse then fails for each, so
            ' every radio is unchecked and red, and every text box is cleared, because a TextBox
            ' shows Nothing as an empty string.
            fields = New String(radios.Length - 1) {}
        ElseIf machineOk Then
            LblStatus.Text = "STATUS: SENSORS READ"
        End If
        For i As Integer = 0 To radios.Length - 1
            Dim value As Integer
            Dim valid As Boolean = Integer.TryParse(fields(i), value)
            If boxes(i) IsNot Nothing Then boxes(i).Text = fields(i)
            If radios(i) IsNot Nothing Then
                ' Checked only for a parsed non-zero integer. "0" gives gray and unchecked, "37"
                ' gives green and checked, and "x" gives red and unchecked.
                radios(i).Checked = valid And value <> 0
                radios(i).BackColor = If(Not valid, ColorError, If(value <> 0, ColorTrue, ColorFalse))
            End If
        Next
    End Sub

    'GetSensors answers two spaces, then one character per sensor: sensor N is answer.Chars(N + 1)
    Private Function ReadMachineSensors(ByVal group As Control) As Boolean
        ' A return value of 0 counts as success. The raw sensor string is left in the shared
        ' answer field for ShowSensors to index.
        Dim ok As Boolean = (_S3500.GetSensors(answer) = 0)
        If Not ok Then ShowError("READ SENSORS")
        ' Called even after a failure. With ok False every tagged radio gets "?" and turns red
        ' instead of keeping stale readings.
        ShowSensors(group, ok)
        Return (ok)
    End Function

    'Every RadioButton under parent whose Tag is a sensor number shows that sensor
    Private Sub ShowSensors(ByVal parent As Control, ByVal ok As Boolean)
        ' Walks every descendant of parent, so indicators inside nested group boxes or tab pages
        ' are reached as well.
        For Each ctl As Control In parent.Controls
            Dim sensor As Integer
            ' A control with no Tag gives an empty string through CStr, which TryParse rejects.
            ' Such controls are skipped but still searched for children.
            If TypeOf ctl Is RadioButton AndAlso Integer.TryParse(CStr(ctl.Tag), sensor) Then
                ' Sensors are numbered from 1, so sensor 1 is answer.Chars(2), just past the two
                ' leading spaces. With answer "  10", sensor 1 shows '1', sensor 2 shows '0', and
                ' sensor 3 lies past the end and gets "?".
                Dim value As Char = If(ok And sensor + 1 < answer.Length, answer.Chars(sensor + 1), "?"c)
                ' Only the character '1' checks the radio. '0' and any other character leave it
                ' unchecked and differ only in colour.
                CType(ctl, RadioButton).Checked = (value = "1"c)
                Select Case value
                    Case "1"c
                        ctl.BackColor = ColorTrue
                    Case "0"c
                        ctl.BackColor = ColorFalse
                    Case Else
                        ctl.BackColor = ColorError
                End Select
            End If
            ' The recursion also descends into radio buttons. That is harmless because they have
            ' no children, and it keeps the loop free of a container test.
            ShowSensors(ctl, ok)
        Next
    End Sub

#End Region

#Region "Embosser"

    ''' <summary>
    ''' Both reset buttons share this handler. Only the data part of the reply, after the echoed
    ''' command and status characters, goes into the label.
    ''' </summary>
    Private Sub BtnResetDrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetDrum.Click, BtnEM_ResetDrum.Click
        If SendCommand(S3500TEC.DCMD.ResetDrum) Then LblEM_ResetDrum.Text = Mid(answer, 3)
    End Sub

    Private Sub BtnEM_ChangeOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEM_ChangeOffset.Click
        ' The same reset command code carries a zero-padded offset. The bare click sends it with
        ' no argument.
        SendCommand(S3500TEC.DCMD.ResetDrum & Digits(NuD_EM_ChangeOffset))
    End Sub

    Private Sub BtnEM_Punch0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEM_Punch0.Click
        SendCommand(S3500TEC.DCMD.PunchOneShot)
    End Sub

    Private Sub BtnEM_Punch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEM_Punch.Click
        SendCommand(S3500TEC.DCMD.PunchOneShot & Digits(Num_EM_Punch))
    End Sub

    Private Sub BtnPunch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPunch.Click
        ' Appends the text box contents exactly as typed, with no padding or numeric check. The
        ' command is only as valid as what the user entered.
        SendCommand(S3500TEC.DCMD.PunchOneShot & TxtPunch.Text)
    End Sub

    Private Sub BtnDrumMotorForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDrumMotorForward.Click, BtnEM_DrumMotorForward.Click
        SendCommand(S3500TEC.DCMD.TestMotorDrumFW)
    End Sub

    Private Sub BtnDrumMotorRewind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDrumMotorRewind.Click
        SendCommand(S3500TEC.DCMD.TestMotorDrumRW)
    End Sub

    Private Sub BtnDrumMotorStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDrumMotorStop.Click
        SendCommand(S3500TEC.DCMD.TestMotorDrumStop)
    End Sub

    Private Sub BtnInfillOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInfillOut.Click, BtnEM_InfillOut.Click
        SendCommand(S3500TEC.DCMD.InfillRearOut)
    End Sub

    Private Sub BtnInfillIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInfillIn.Click, BtnEM_InfillIn.Click
        SendCommand(S3500TEC.DCMD.InfillRearIn)
    End Sub

    Private Sub BtnInfillFrontOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInfillFrontOut.Click, BtnEM_InfillFrontOut.Click
        SendCommand(S3500TEC.DCMD.InfillFrontOut)
    End Sub

    Private Sub BtnInfillFrontIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInfillFrontIn.Click, BtnEM_InfillFrontIn.Click
        SendCommand(S3500TEC.DCMD.InfillFrontIn)
    End Sub

    Private Sub BtnEM_MoveTapeInfillRear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEM_MoveTapeInfillRear.Click
        ' The rear and front tape moves share the same step count from Num_EM_MoveTape. Only the
        ' command code differs.
        SendCommand(S3500TEC.DCMD.InfillRearOut & Digits(Num_EM_MoveTape))
    End Sub

    Private Sub BtnEM_MoveTapeInfillFront_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEM_MoveTapeInfillFront.Click
        SendCommand(S3500TEC.DCMD.InfillFrontOut & Digits(Num_EM_MoveTape))
    End Sub

    Private Sub BtnReadInfillStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReadInfillStep.Click
        ' On success the data part of the reply replaces the text box contents. On failure the box
        ' keeps its old value.
        If SendCommand(S3500TEC.DCMD.ReadInfillerStep) Then TxtInfillStep.Text = Mid(answer, 3)
    End Sub

    Private Sub BtnEM_FinalTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEM_FinalTest.Click
        ' The drum reset always comes first, so the punches start from a known drum position. If
        ' the reset fails, no punch is sent.
        Dim commands As New List(Of String) From {S3500TEC.DCMD.ResetDrum}
        ' Punch positions run from 1 to the chosen value, each padded to the width of the
        ' control's Maximum. With value 3 and Maximum 99 the punches are "01", "02" and "03". A
        ' value of 0 leaves only the reset.
        For p As Integer = 1 To CInt(NuD_EM_FinalTest.Value)
            commands.Add(S3500TEC.DCMD.PunchOneShot & Digits(NuD_EM_FinalTest, p))
        Next
        RunSequence("FINAL TEST", commands)
    End Sub

#End Region

#Region "Tipper"

    Private Sub BtnTP_TipperPadDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTP_TipperPadDown.Click
        ' Sends pad down with a padded pressure value. BtnTipperPadDown_Click sends the same
        ' command with no argument.
        SendCommand(S3500TEC.DCMD.TipperPadDown & Digits(NuD_TP_PadPressure))
    End Sub

    Private Sub BtnTipperPadDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTipperPadDown.Click
        SendCommand(S3500TEC.DCMD.TipperPadDown)
    End Sub

    Private Sub BtnTipperPadUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTipperPadUp.Click, BtnTP_TipperPadUp.Click
        SendCommand(S3500TEC.DCMD.TipperPadUp)
    End Sub

    Private Sub BtnTipperResOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTipperResOn.Click, BtnTP_TipperResOn.Click
        SendCommand(S3500TEC.DCMD.TipperResistanceOn)
    End Sub

    Private Sub BtnTipperResOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTipperResOff.Click, BtnTP_TipperResOff.Click
        SendCommand(S3500TEC.DCMD.TipperResistanceOff)
    End Sub

    Private Sub BtnGetTipperTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGetTipperTemp.Click
        ' Only the data part of the reply, after the two leading characters, is written to the
        ' text box.
        If SendCommand(S3500TEC.DCMD.TipperReadTemp) Then TxtTipperTemp.Text = Mid(answer, 3)
    End Sub

    'Resistance on, then the temperature every interval until the timeout
    Private Sub BtnTP_TestTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTP_TestTemp.Click
        Dim interval As Integer
        ' Both values are validated before the heater is switched on. TempTimeout is parsed
        ' straight into the field that TimerTemp_Tick compares against.
        If Not Integer.TryParse(TxtTP_TimerInterval.Text, interval) OrElse interval <= 0 OrElse _
           Not Integer.TryParse(TxtTP_timeout.Text, TempTimeout) OrElse TempTimeout <= 0 Then
            LblStatus.Text = "STATUS: interval and timeout must be whole numbers of ms above 0"
            Return
        End If
        ' If switching the resistance on fails, the timer never starts and the buttons keep their
        ' state.
        If Not SendCommand(S3500TEC.DCMD.TipperResistanceOn) Then Return
        ' Clears the elapsed count left over from a previous test.
        TempTick = 0
        TimerTemp.Interval = interval
        TimerTemp.Start()
        BtnTP_TestTemp.Enabled = False
        BtnTP_StopTest.Enabled = True
    End Sub

    Private Sub TimerTemp_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTemp.Tick
        If SendCommand(S3500TEC.DCMD.TipperReadTemp) Then
            TempReg = CInt(Mid(answer, 3))
            TxtTP_temp.Text = TempReg.ToString
        End If
        ' Elapsed time is counted as ticks times the interval, whether or not the read succeeded.
        ' With interval 500 and timeout 2000, the test stops on the fourth tick, because 2000 >=
        ' 2000.
        TempTick += TimerTemp.Interval
        If TempTick >= TempTimeout Then StopTempTest()
    End Sub

    Private Sub BtnTP_StopTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTP_StopTest.Click
        StopTempTest()
    End Sub

    Private Sub StopTempTest()
        ' The timer stops before the off command is sent, so no further read can be queued while
        ' switching off.
        TimerTemp.Stop()
        BtnTP_TestTemp.Enabled = True
        BtnTP_StopTest.Enabled = False
        ' The summary appears only when switching off succeeds. Otherwise the status keeps
        ' ShowError's failure text.
        If SendCommand(S3500TEC.DCMD.TipperResistanceOff) Then
            LblStatus.Text = "STATUS: TEST TEMP ended after " & TempTick & " ms at " & TempReg & " degrees, resistance off"
        End If
    End Sub

#End Region

#Region "Feeder"

    Private Sub BtnFeederPhotoCalib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFeederPhotoCalib.Click
        ' Like the other text box variants, the argument is sent as typed, without the padding
        ' that Digits applies.
        SendCommand(S3500TEC.DCMD.FeederPhotoCalib & TxtFeederPhotoCalib.Text)
    End Sub

    Private Sub BtnFD_PhotoCalib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFD_PhotoCalib.Click
        ' Calibrates the feeder selected for the ejection test, padded to that control's Maximum
        ' width.
        SendCommand(S3500TEC.DCMD.FeederPhotoCalib & Digits(NuD_FD_EjectionFeeder))
    End Sub

    Private Sub BtnFeederReadParam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFeederReadParam.Click
        SendCommand(S3500TEC.DCMD.FeederReadPhoto & TxtFeederReadParam.Text)
    End Sub

    Private Sub BtnFeederEject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFeederEject.Click
        SendCommand(S3500TEC.DCMD.FeederEjectCard & TxtFeederEject.Text)
    End Sub

    Private Sub BtnFD_EjectionTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFD_EjectionTest.Click
        Dim commands As New List(Of String)
        ' Builds identical eject commands for the same feeder, one per requested card. A count of
        ' 0 yields an empty list, which RunSequence reports as done.
        For card As Integer = 1 To CInt(NuD_FD_NumEject.Value)
            commands.Add(S3500TEC.DCMD.FeederEjectCard & Digits(NuD_FD_EjectionFeeder))
        Next
        RunSequence("EJECTION TEST", commands)
    End Sub

    Private Sub BtnFeederNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFeederNumbers.Click
        SendCommand(S3500TEC.DCMD.FeederNumber)
    End Sub

    Private Sub BtnFeederFwVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFeederFwVersion.Click
        SendCommand(S3500TEC.DCMD.FeederFwVer)
    End Sub

#End Region

#Region "Carriage"

    Private Sub BtnCR_AlignedToX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCR_AlignedToX.Click
        ' The PWM value is padded to NuD_CR_PwmX's Maximum width. The plain carriage button sends
        ' the command with no argument.
        SendCommand(S3500TEC.DCMD.CarroAlignedToX & Digits(NuD_CR_PwmX))
    End Sub

    Private Sub BtnCarroAlignedToX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCarroAlignedToX.Click
        SendCommand(S3500TEC.DCMD.CarroAlignedToX)
    End Sub

    Private Sub BtnCR_AlignedToY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCR_AlignedToY.Click
        SendCommand(S3500TEC.DCMD.CarroAlignedToY & Digits(NuD_CR_PwmY))
    End Sub

    Private Sub BtnCarroAlignedToY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCarroAlignedToY.Click
        SendCommand(S3500TEC.DCMD.CarroAlignedToY)
    End Sub

    Private Sub BtnCR_AutoCalibXYaxis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCR_AutoCalibXYaxis.Click
        SendCommand(S3500TEC.DCMD.CarroAutoCalibXYaxis)
    End Sub

    Private Sub BtnCarroLoadCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCarroLoadCard.Click, BtnCR_LoadCard0.Click, BtnCR_LoadCard1.Click
        SendCommand(S3500TEC.DCMD.CarroLoadCard)
    End Sub

    Private Sub BtnCarroUnLoadCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCarroUnLoadCard.Click, BtnCR_UnLoadCard.Click
        SendCommand(S3500TEC.DCMD.CarroUnloadCard)
    End Sub

    Private Sub BtnCarroStopMotor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCarroStopMotor.Click, BtnCR_StopMotor.Click, BtnCR_StopMotor1.Click
        SendCommand(S3500TEC.DCMD.CarroStoptMotor)
    End Sub

    Private Sub BtnCarroCycleInX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCarroCycleInX.Click, BtnCR_CycleInX.Click
        SendCommand(S3500TEC.DCMD.CarroCycleInX)
    End Sub

    Private Sub BtnCarroCycleInY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCarroCycleInY.Click, BtnCR_CycleInY.Click
        SendCommand(S3500TEC.DCMD.CarroCycleInY)
    End Sub

    Private Sub BtnCarroStopCycle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCarroStopCycle.Click, BtnCR_StopCycle.Click
        SendCommand(S3500TEC.DCMD.CarroStopCycle)
    End Sub

    Private Sub BtnCarroLiftDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCarroLiftDown.Click, BtnCR_LifterDown.Click
        SendCommand(S3500TEC.DCMD.CarroMoveLiftDown)
    End Sub

    Private Sub BtnCarroLiftUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCarroLiftUp.Click, BtnCR_LifterUp.Click
        SendCommand(S3500TEC.DCMD.CarroMoveLiftUp)
    End Sub

    Private Sub BtnCarroLineUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCarroLineUp.Click
        SendCommand(S3500TEC.DCMD.CarroLineUp)
    End Sub

    Private Sub BtnCR_PreloadCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCR_PreloadCard.Click
        ' Two padded fields follow one another with no separator. Each field's width comes from
        ' its own control's Maximum, which keeps the layout fixed. Feeder 2 with Maximum 9 and
        ' offset 45 with Maximum 999 give "2" followed by "045".
        SendCommand(Chr(S3500TEC.CMD.PreLoad) & Digits(NuD_CR_PreloadfromFeeder) & Digits(NuD_CR_Yoffset))
    End Sub

    Private Sub BtnCR_LoadCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCR_LoadCard.Click
        SendCommand(Chr(S3500TEC.CMD.LoadCard))
    End Sub

    Private Sub BtnCR_PrinterPeload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCR_PrinterPeload.Click
        SendCommand(S3500TEC.DCMD.CarroPrinterPreload & Digits(NuD_CR_PrinterOffset))
    End Sub

    Private Sub BtnCR_EjectCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCR_EjectCard.Click, BtnCREM_EjectCard.Click
        SendCommand(Chr(S3500TEC.CMD.EjectCard))
    End Sub

    Private Sub BtnCR_FinalTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCR_FinalTest.Click
        ' A fixed order: calibrate both axes, load a card, align X then Y, lower then raise the
        ' lifter, and unload. It stops at the first step that fails, so a card can stay loaded if
        ' a later step fails.
        RunSequence("FINAL TEST", New List(Of String) From {S3500TEC.DCMD.CarroAutoCalibXYaxis, S3500TEC.DCMD.CarroLoadCard, _
            S3500TEC.DCMD.CarroAlignedToX, S3500TEC.DCMD.CarroAlignedToY, S3500TEC.DCMD.CarroMoveLiftDown, _
            S3500TEC.DCMD.CarroMoveLiftUp, S3500TEC.DCMD.CarroUnloadCard})
    End Sub

#End Region

#Region "Carriage emboss"

    Private Sub BtnCREM_XhomeXend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCREM_XhomeXend.Click
        SendCommand(S3500TEC.DCMD.EvalXhomeXendDistance)
    End Sub

    Private Sub BtnCREM_GetXhomeXend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCREM_GetXhomeXend.Click
        SendCommand(S3500TEC.DCMD.GetXhomeXendDistance)
    End Sub

    Private Sub BtnWriteStartXYParam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWriteStartXYParam.Click
        ' X start comes before Y start, each padded to its own control's width.
        SendCommand(Chr(S3500TEC.CMD.SetJobParam) & Digits(NuD_CREM_Xstart) & Digits(NuD_CREM_Ystart))
    End Sub

    Private Sub BtnCREM_LoadCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCREM_LoadCard.Click
        SendCommand(Chr(S3500TEC.CMD.LoadCard) & Digits(NuD_CREM_PreloadfromFeeder))
    End Sub

    Private Sub BtnCREM_EmbossCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCREM_EmbossCard.Click
        ' Sends Personalize followed by sixteen '0' characters.
        SendCommand(Chr(S3500TEC.CMD.Personalize) & New String("0"c, 16))
    End Sub

    Private Sub BtnCREM_EmbossDrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCREM_EmbossDrum.Click
        Dim commands As New List(Of String)
        ' Punches every drum position from 1 to Num_EM_Punch.Maximum, whatever value the control
        ' currently shows. Each position is padded like the single punch command.
        For p As Integer = 1 To CInt(Num_EM_Punch.Maximum)
            commands.Add(S3500TEC.DCMD.PunchOneShot & Digits(Num_EM_Punch, p))
        Next
        RunSequence("EMBOSS DRUM", commands)
    End Sub

#End Region

#Region "Machine"

    Private Sub BtnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReset.Click
        SendCommand(Chr(S3500TEC.CMD.HwReset))
    End Sub

    Private Sub btnDisableReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisableReset.Click
        ' The same reset command code with a "0" argument. The bare click sends it with no
        ' argument.
        SendCommand(Chr(S3500TEC.CMD.HwReset) & "0")
    End Sub

    Private Sub BtnGetParametes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGetParametes.Click
        SendCommand(Chr(S3500TEC.CMD.GetParam))
    End Sub

    Private Sub BtnGetFwVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGetFwVer.Click
        SendCommand(Chr(S3500TEC.CMD.GetVers))
    End Sub

    Private Sub BtnReadSN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReadSN.Click
        ' Read and write share TxtMachineSN. A read followed by a write sends back exactly what
        ' was read, unless the user edits it in between.
        If SendCommand(S3500TEC.DCMD.ReadSerialNumber) Then TxtMachineSN.Text = Mid(answer, 3)
    End Sub

    Private Sub BtnWriteSN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWriteSN.Click
        ' The text box contents are sent as typed, without length or format checks.
        SendCommand(S3500TEC.DCMD.WriteSerialNumber & TxtMachineSN.Text)
    End Sub

    Private Sub BtnOpenDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOpenDisplay.Click
        ' The frame is command character, then cover character, then a timeout padded to
        ' NuD_DisplayOpenTimeout's width. The feeder, top cover and reject covers below send no
        ' timeout.
        SendCommand(Chr(S3500TEC.CMD.CoverOpen) & Chr(S3500TEC.Cover.Display) & Digits(NuD_DisplayOpenTimeout))
    End Sub

    Private Sub BtnCloseDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCloseDisplay.Click
        SendCommand(Chr(S3500TEC.CMD.CoverClose) & Chr(S3500TEC.Cover.Display) & Digits(NuD_DisplayCloseTimeout))
    End Sub

    Private Sub BtnUnlockFeeders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUnlockFeeders.Click
        SendCommand(Chr(S3500TEC.CMD.CoverOpen) & Chr(S3500TEC.Cover.MultiFeeder))
    End Sub

    Private Sub BtnLockFeeders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLockFeeders.Click
        SendCommand(Chr(S3500TEC.CMD.CoverClose) & Chr(S3500TEC.Cover.MultiFeeder))
    End Sub

    Private Sub BtnUnlockTopCover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUnlockTopCover.Click
        SendCommand(Chr(S3500TEC.CMD.CoverOpen) & Chr(S3500TEC.Cover.S3000TopCover))
    End Sub

    Private Sub BtnLockTopCover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLockTopCover.Click
        SendCommand(Chr(S3500TEC.CMD.CoverClose) & Chr(S3500TEC.Cover.S3000TopCover))
    End Sub

    Private Sub BtnUnlockNegativeReject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUnlockNegativeReject.Click
        SendCommand(Chr(S3500TEC.CMD.CoverOpen) & Chr(S3500TEC.Cover.RejectNegative))
    End Sub

    Private Sub LockNegativeReject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockNegativeReject.Click
        SendCommand(Chr(S3500TEC.CMD.CoverClose) & Chr(S3500TEC.Cover.RejectNegative))
    End Sub

#End Region

#Region "Cleaning"

    Private Sub Btn_CL_CleanFeeder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_CL_CleanFeeder.Click
        ' Machine-side cleaning of a padded feeder number. The thermo cleaning buttons reuse the
        ' same command code but send it to the printing module.
        SendCommand(Chr(S3500TEC.CMD.CleanCycle) & Digits(NuD_CL_Feeders))
    End Sub

    Private Sub Btn_CL_ThermoBasicClean_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_CL_ThermoBasicClean.Click
        ' "1" and "2" select the basic and advanced cleaning, both sent through SendThermoCommand.
        SendThermoCommand(Chr(S3500TEC.CMD.CleanCycle) & "1")
    End Sub

    Private Sub Btn_CL_ThermoAdvancedClean_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_CL_ThermoAdvancedClean.Click
        SendThermoCommand(Chr(S3500TEC.CMD.CleanCycle) & "2")
    End Sub

    'The printing module answers plain text; a failure leaves LastError alone
    Private Sub SendThermoCommand(ByVal command As String)
        ' The whole reply is shown without stripping the first two characters, because the
        ' printing module replies in plain text.
        If _S3500.ExecuteThermoCommand(command, answer) Then
            LblStatus.Text = "STATUS: " & command & " " & answer
        Else
            LblStatus.Text = "STATUS: " & command & " failed: " & answer
        End If
    End Sub

#End Region

#Region "Firmware download"

    Private Sub BtnFWdownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFWdownload.Click
        Using dlg As New OpenFileDialog
            ' Cancelling returns before MpmFile changes, so the last chosen path is kept.
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
            MpmFile = dlg.FileName
        End Using
        ' The Using block has already disposed the dialog. The returned byte count or error code
        ' is dropped here, because FwDownload reports through the status label itself.
        FwDownload(MpmFile)
    End Sub

    'Sends the file to the machine over L2 in blocks of 128 bytes; returns the bytes sent or a DeviceLink.MsgErr
    Friend Function FwDownload(ByVal fileName As String) As Integer
        ' Each L2 message carries at most this many bytes of the image.
        Const BlockSize As Integer = 128
        Dim image() As Byte = IO.File.ReadAllBytes(fileName)
        ' An empty file is rejected before the machine connection is touched or the port is
        ' opened.
        If image.Length = 0 Then
            LblStatus.Text = "STATUS: FW DOWNLOAD failed: " & DeviceLink.MsgErr.InvalidFwFile.ToString
            Return (DeviceLink.MsgErr.InvalidFwFile)
        End If
        'The serial port is the machine's: the driver lets it go first
        If ConnOpened Then BtnCloseCon_Click(Me, EventArgs.Empty)
        ' The fixed port and speed are used regardless of the driver's configuration file. If
        ' opening fails, the driver connection stays closed because it was already released.
        If Not L2P.ComOpen(ComPort, 115200) Then
            LblStatus.Text = "STATUS: FW DOWNLOAD failed: cannot open " & ComPort
            Return (DeviceLink.MsgErr.PortClosed)
        End If

        ' Ceiling division, so a short tail still gets its own block. 300 bytes give (300 + 127) \
        ' 128 = 3 blocks, of 128, 128 and 44 bytes.
        Dim blocks As Integer = (image.Length + BlockSize - 1) \ BlockSize
        Dim res As Integer = DeviceLink.MsgErr.CmdOK
        ' PerformStep advances by the bar's Step value, so the bar reaches Maximum exactly at the
        ' end only when Step is 1.
        PrgBarFw.Maximum = blocks
        PrgBarFw.Value = 0
        PrgBarFw.Visible = True
        For block As Integer = 0 To blocks - 1
            ' The whole frame is refilled for every block, with all four address fields set to
            ' Broadcast. Only PROG and DATA change between blocks.
            L2Msg.STX = &H2
            L2Msg.RxName = S3500TEC.CMD.Broadcast
            L2Msg.RxAddr = S3500TEC.CMD.Broadcast
            L2Msg.TxName = S3500TEC.CMD.Broadcast
            L2Msg.TxAddr = S3500TEC.CMD.Broadcast
            ' ProgCnt is a class field that is never reset, so the sequence numbers continue from
            ' wherever the previous download or message left them.
            L2Msg.PROG = ProgCnt
            L2Msg.CMD = New Byte() {S3500TEC.CMD.FwDownload}
            ' Skip and Take copy the block's slice. For the last block, Take returns only the
            ' remaining bytes.
            L2Msg.DATA = image.Skip(block * BlockSize).Take(BlockSize).ToArray()
            L2Msg.ETX = &H3
            res = L2P.SendMsg(L2Msg, ProgCnt)
            ' A negative return from SendMsg is read as a DeviceLink.MsgErr value. The loop ends
            ' at the first such block, and the rest of the image is not sent.
            If res < 0 Then
                LblStatus.Text = "STATUS: FW DOWNLOAD failed at block " & (block + 1) & " of " & blocks & ": " & CType(res, DeviceLink.MsgErr).ToString
                Exit For
            End If
            ' Masking keeps the counter in Byte range before CByte. 255 + 1 = 256 becomes 0, where
            ' CByte(256) alone would throw OverflowException.
            ProgCnt = CByte((ProgCnt + 1) And &HFF)
            PrgBarFw.PerformStep()
            ' Refresh repaints the bar at once, because the loop holds the UI thread and no paint
            ' messages are processed until it ends.
            PrgBarFw.Refresh()
        Next
        ' The port is closed on both the success and the failure path. The driver connection
        ' closed earlier is not reopened, so the user must press open again.
        L2P.ComClose()
        PrgBarFw.Visible = False
        ' Success returns the image length and failure returns a negative error code, so callers
        ' can tell them apart by sign.
        If res < 0 Then Return (res)
        LblStatus.Text = "STATUS: FW DOWNLOAD done, " & image.Length & " bytes sent"
        Return (image.Length)
    End Function

#End Region

End Class
