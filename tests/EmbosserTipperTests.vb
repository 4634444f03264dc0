''' <summary>
''' Drives the embosser and tipper tabs of the form against the simulated machine, after OpenForm
''' has reset it and opened the connection. The checks look at three things: the status label, which
''' shows the command sent followed by either the answer or "failed: code message"; single sensor
''' characters, read through a second driver; and the lines the driver logged as "command -&gt;
''' answer". The final test and the temperature test run several commands in order. The temperature
''' test is driven by a timer, so its tests pump the form's message loop with WaitFor until it ends.
''' </summary>
Public Class EmbosserTests

    <Fact>
    Public Sub DrumAndPunchCommandsReachTheMachineAndTheirAnswerShows()
        Using form As SensorForm = OpenForm()
            form.NuD_EM_ChangeOffset.Value = 7
            Click(form.BtnEM_ChangeOffset)
            Assert.Equal("STATUS: DED07 07", form.LblStatus.Text)
            Click(form.BtnResetDrum)
            Assert.Equal("07", form.LblEM_ResetDrum.Text)
            Click(form.BtnEM_Punch)
            Assert.Equal("STATUS: DEP051 051", form.LblStatus.Text)
            Assert.Equal("0"c, Sensor(13))
            Assert.Equal(New String() {"DEMR -> D0R"}, Logged(Sub() Click(form.BtnDrumMotorRewind)))
        End Using
    End Sub

    <Fact>
    Public Sub APunchPositionAbove113GivesErrorPunch()
        Using form As SensorForm = OpenForm()
            form.TxtPunch.Text = "200"
            Click(form.BtnPunch)
            Assert.Equal("STATUS: DEP200 failed: 82 ERROR_PUNCH", form.LblStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheInfillMovesAndReadInfillStepFillsItsBox()
        Using form As SensorForm = OpenForm()
            Click(form.BtnEM_InfillOut)
            Assert.Equal("0"c, Sensor(12))
            Click(form.BtnInfillIn)
            Assert.Equal("1"c, Sensor(12))
            form.Num_EM_MoveTape.Value = 23
            Click(form.BtnEM_MoveTapeInfillFront)
            Assert.Equal("0"c, Sensor(15))
            Click(form.BtnReadInfillStep)
            Assert.Equal("23", form.TxtInfillStep.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FinalTestResetsThenPunchesEachPositionAndStopsAtTheFirstFailure()
        Using form As SensorForm = OpenForm()
            form.NuD_EM_FinalTest.Value = 3
            Assert.Equal(New String() {"DED -> D000", "DEP001 -> D0001", "DEP002 -> D0002", "DEP003 -> D0003"},
                         Logged(Sub() Click(form.BtnEM_FinalTest)))
            Assert.Equal("STATUS: FINAL TEST done, 4 of 4 steps", form.LblStatus.Text)
            Click(form.BtnEmbCloseCon)
            Click(form.BtnEM_FinalTest)
            Assert.Equal("STATUS: FINAL TEST stopped at step 1 of 4 (DED): 1 Communication not open", form.LblStatus.Text)
        End Using
    End Sub

End Class

Public Class TipperTests

    <Fact>
    Public Sub ThePadGoesDownWithItsPressureAndUpAgain()
        Using form As SensorForm = OpenForm()
            form.NuD_TP_PadPressure.Value = 250
            Click(form.BtnTP_TipperPadDown)
            Assert.Equal("STATUS: DTP1250 250", form.LblStatus.Text)
            Assert.Equal("0"c, Sensor(19))
            Click(form.BtnTipperPadUp)
            Assert.Equal("1"c, Sensor(19))
        End Using
    End Sub

    <Fact>
    Public Sub GetTemperatureRisesWhileTheResistanceIsOn()
        Using form As SensorForm = OpenForm()
            Click(form.BtnTipperResOn)
            Click(form.BtnGetTipperTemp)
            Dim first As Integer = CInt(form.TxtTipperTemp.Text)
            Threading.Thread.Sleep(300)
            Click(form.BtnGetTipperTemp)
            Assert.True(CInt(form.TxtTipperTemp.Text) > first)
            Click(form.BtnTP_TipperResOff)
        End Using
    End Sub

    <Fact>
    Public Sub TestTempReadsUntilItsTimeoutThenTurnsTheResistanceOff()
        Using form As SensorForm = OpenForm()
            form.TxtTP_TimerInterval.Text = "50"
            form.TxtTP_timeout.Text = "200"
            Dim lines As String() = Logged(Sub()
                                               Click(form.BtnTP_TestTemp)
                                               Assert.True(form.BtnTP_StopTest.Enabled)
                                               Assert.True(WaitFor(Function() form.BtnTP_TestTemp.Enabled))
                                           End Sub)
            Assert.Equal("DTR1 -> D0", lines.First())
            Assert.Equal(4, lines.Count(Function(l) l.StartsWith("DTT")))
            Assert.Equal("DTR0 -> D0", lines.Last())
            Assert.True(CInt(form.TxtTP_temp.Text) > 25)
            Assert.StartsWith("STATUS: TEST TEMP ended after 200 ms", form.LblStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StopTestEndsTheTestAndABadIntervalIsRefused()
        Using form As SensorForm = OpenForm()
            form.TxtTP_TimerInterval.Text = "50"
            Click(form.BtnTP_TestTemp)
            Assert.Equal(New String() {"DTR0 -> D0"}, Logged(Sub() Click(form.BtnTP_StopTest)))
            Assert.False(WaitFor(Function() form.TxtTP_temp.Text <> "", 200))
            form.TxtTP_timeout.Text = "soon"
            Assert.Empty(Logged(Sub() Click(form.BtnTP_TestTemp)))
            Assert.Contains("whole numbers", form.LblStatus.Text)
        End Using
    End Sub

End Class
