''' <summary>
''' Drives SensorForm end to end against the machine. Each test opens the form, uses a separate
''' S3500TEC instance to put the machine into a known state, clicks a read button and checks the
''' radios, text boxes, colors and status line that the form fills in. Because the form must show
''' the state that the driver set, the driver commands must run before the click. The tests also
''' cover timed auto-refresh with its start and stop buttons, the refusal of a bad refresh time, and
''' the error painting when the connection is closed.
''' </summary>
Public Class SensorsTests

    <Fact>
    Public Sub ReadShowsTheMachineStateAndThePrintingModule()
        Using form As SensorForm = OpenForm()
            Dim driver As New S3500TEC
            Dim ans As String = ""
            Assert.True(driver.ExecuteCommand(S3500TEC.DCMD.CarroMoveLiftDown, ans))
            ' The cover command is two characters: the CoverOpen code followed by the cover
            ' selector.
            Assert.True(driver.ExecuteCommand(Chr(S3500TEC.CMD.CoverOpen) & Chr(S3500TEC.Cover.S3000TopCover), ans))
            Click(form.BtnReadSensors)
            Assert.Equal("STATUS: SENSORS READ", form.LblStatus.Text)
            Assert.True(form.RdbSensor25.Checked)
            ' Expected colors come from the form's own ColorTrue and ColorFalse settings, so the
            ' test does not fix their values.
            Assert.Equal(FormColor(form, "ColorTrue"), form.RdbSensor25.BackColor)
            Assert.False(form.RdbSensor24.Checked)
            Assert.Equal(FormColor(form, "ColorFalse"), form.RdbSensor24.BackColor)
            Assert.True(form.RdbSensor7.Checked)
            ' The printing module: its fields in their boxes, and its radios on where not 0.
            Assert.Equal("512", form.TxtSensSynchro.Text)
            Assert.Equal("688", form.TxtSensRibbonBlue.Text)
            Assert.Equal("32", form.TxtSensPrintHeadTemp.Text)
            Assert.Equal("24", form.TxtSensPrintHeadVolt.Text)
            Assert.True(form.RdbSensRibbonFlag.Checked)
            Assert.True(form.RdbSensPrintCoverOpen.Checked)
            Assert.False(form.RdbSensCardOut.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub AutoRefreshReadsOnEachTickUntilStop()
        Using form As SensorForm = OpenForm()
            Dim driver As New S3500TEC
            Dim ans As String = ""
            ' Checking continuous reading with a refresh time of 50 starts repeated reads, and the
            ' read button stays disabled until stop.
            form.ChkBoxReadContinuosly.Checked = True
            form.TxtSRTime.Text = "50"
            Click(form.BtnReadSensors)
            Assert.False(form.BtnReadSensors.Enabled)
            Assert.True(form.BtnStopSensors.Enabled)
            ' The lift is lowered only after reading has started, so sensor 25 can turn on only
            ' through a later tick.
            driver.ExecuteCommand(S3500TEC.DCMD.CarroMoveLiftDown, ans)
            Assert.True(WaitFor(Function() form.RdbSensor25.Checked))
            Click(form.BtnStopSensors)
            Assert.True(form.BtnReadSensors.Enabled)
            Assert.False(form.BtnStopSensors.Enabled)
            driver.ExecuteCommand(S3500TEC.DCMD.CarroMoveLiftUp, ans)
            ' After stop, raising the lift must not clear sensor 25 within 300, which shows that
            ' no further read runs.
            Assert.False(WaitFor(Function() Not form.RdbSensor25.Checked, 300))
        End Using
    End Sub

    <Fact>
    Public Sub ARefreshTimeThatIsNotAWholeNumberAboveZeroIsRefused()
        Using form As SensorForm = OpenForm()
            form.ChkBoxReadContinuosly.Checked = True
            ' Zero is not above zero, so the read is refused and both buttons keep their idle
            ' state.
            form.TxtSRTime.Text = "0"
            Click(form.BtnReadSensors)
            Assert.Contains("whole number", form.LblStatus.Text)
            Assert.True(form.BtnReadSensors.Enabled)
            Assert.False(form.BtnStopSensors.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AFailingReadShowsTheErrorAndPaintsTheIndicators()
        Using form As SensorForm = NewForm()
            ' Closing the connection first makes the following read fail with error 1.
            Click(form.BtnSensCloseCon)
            Click(form.BtnReadSensors)
            Assert.Contains("1 Communication not open", form.LblStatus.Text)
            ' A failed read paints both the machine radios and the printing-module radios in
            ' ColorError and leaves them unchecked.
            Assert.Equal(FormColor(form, "ColorError"), form.RdbSensor1.BackColor)
            Assert.Equal(FormColor(form, "ColorError"), form.RdbSensRibbonFlag.BackColor)
            Assert.False(form.RdbSensor1.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub TheFeederTabReadShowsFeederTwo()
        Using form As SensorForm = OpenForm()
            Dim driver As New S3500TEC
            Dim ans As String = ""
            ' The feeder number is appended as text to the eject command, and the feeder-tab read
            ' must then report feeder 2's input and cover state.
            Assert.True(driver.ExecuteCommand(S3500TEC.DCMD.FeederEjectCard & "2", ans))
            Assert.True(driver.ExecuteCommand(Chr(S3500TEC.CMD.CoverOpen) & Chr(S3500TEC.Cover.MultiFeeder), ans))
            Click(form.BtnFD_SensorRead)
            Assert.True(form.RdbFeederInput.Checked)
            Assert.True(form.RdbFeederCoverOpen.Checked)
            Assert.False(form.RdbFeederEmpty.Checked)
            Assert.False(form.RdbFeederNearEnd.Checked)
        End Using
    End Sub

End Class
