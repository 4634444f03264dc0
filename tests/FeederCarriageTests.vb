''' <summary>
''' Exercises the feeder, carriage and carriage-emboss tabs of the form. Each test opens it on a
''' reset machine, sets a tab's inputs and clicks its buttons. The checks look at the status label,
''' at sensors read through a second driver, or at the driver's log. Several tests write a value
''' through one command and read it back through another, which shows that the machine keeps state
''' between commands. The multi-step tests check that each step logs one line and that a run stops
''' at its first failing step.
''' </summary>
Public Class FeederTests

    <Fact>
    Public Sub FeederZeroIsRefusedAndAGoodOneIsCalibratedEjectedAndRead()
        Using form As SensorForm = OpenForm()
            form.TxtFeederPhotoCalib.Text = "0"
            Click(form.BtnFeederPhotoCalib)
            Assert.Equal("STATUS: DFC0 failed: 52 ERROR_NUM_FEED", form.LblStatus.Text)
            form.NuD_FD_EjectionFeeder.Value = 3
            Click(form.BtnFD_PhotoCalib)
            Assert.Equal("STATUS: DFC3 3", form.LblStatus.Text)
            form.TxtFeederReadParam.Text = "3"
            Click(form.BtnFeederReadParam)
            Assert.Equal("STATUS: DFR3 00000", form.LblStatus.Text)
            form.TxtFeederEject.Text = "3"
            Click(form.BtnFeederEject)
            Click(form.BtnFeederReadParam)
            Assert.Equal("STATUS: DFR3 00100", form.LblStatus.Text)
            Click(form.BtnFeederNumbers)
            Assert.Equal("STATUS: DFN 7", form.LblStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EjectionTestEjectsItsCountAndStopsAtAFailure()
        Using form As SensorForm = OpenForm()
            form.NuD_FD_EjectionFeeder.Value = 2
            form.NuD_FD_NumEject.Value = 3
            Assert.Equal(Enumerable.Repeat("DFE2 -> D02", 3), Logged(Sub() Click(form.BtnFD_EjectionTest)))
            Assert.Equal("STATUS: EJECTION TEST done, 3 of 3 steps", form.LblStatus.Text)
            form.NuD_FD_EjectionFeeder.Value = 8
            Assert.Single(Logged(Sub() Click(form.BtnFD_EjectionTest)))
            Assert.StartsWith("STATUS: EJECTION TEST stopped at step 1 of 3 (DFE8): 52 ERROR_NUM_FEED", form.LblStatus.Text)
        End Using
    End Sub

End Class

Public Class CarriageTests

    <Fact>
    Public Sub LoadingTheLifterAndTheCyclesShowOnTheSensors()
        Using form As SensorForm = OpenForm()
            form.NuD_CR_PreloadfromFeeder.Value = 4
            Click(form.BtnCR_PreloadCard)
            Assert.Equal("STATUS: l400000 4", form.LblStatus.Text)
            Assert.Equal("1"c, Sensor(35))
            Click(form.BtnCR_LoadCard)
            Assert.Equal("0"c, Sensor(35))
            Assert.Equal("1"c, Sensor(5))
            Click(form.BtnCR_EjectCard)
            Assert.Equal("0"c, Sensor(5))
            Click(form.BtnCR_LifterDown)
            Assert.Equal("1"c, Sensor(25))
            Assert.Equal("0"c, Sensor(24))
            Click(form.BtnCarroCycleInX)
            Assert.Equal("STATUS: DCMO X", form.LblStatus.Text)
            Assert.Equal("1"c, Sensor(23))
            Click(form.BtnCR_StopCycle)
            Assert.Equal("0"c, Sensor(23))
            form.NuD_CREM_PreloadfromFeeder.Value = 6
            Assert.Equal(New String() {"L6 -> L0"}, Logged(Sub() Click(form.BtnCREM_LoadCard)))
            Assert.Equal("1"c, Sensor(5))
        End Using
    End Sub

    <Fact>
    Public Sub FinalTestRunsItsStepsInOrder()
        Using form As SensorForm = OpenForm()
            Dim sent As String() = Logged(Sub() Click(form.BtnCR_FinalTest)).Select(Function(l) l.Split(" "c)(0)).ToArray()
            Assert.Equal(New String() {"DCA", "DCML", "DCMX", "DCMY", "DCMD", "DCMP", "DCMU"}, sent)
            Assert.Equal("STATUS: FINAL TEST done, 7 of 7 steps", form.LblStatus.Text)
        End Using
    End Sub

End Class

Public Class CarriageEmbossTests

    <Fact>
    Public Sub GetDistanceReturnsWhatFindMeasured()
        Using form As SensorForm = OpenForm()
            Click(form.BtnCREM_GetXhomeXend)
            Assert.Equal("STATUS: DCx 00000", form.LblStatus.Text)
            Click(form.BtnCREM_XhomeXend)
            Dim measured As String = Mid(form.LblStatus.Text, Len("STATUS: DCX ") + 1)
            Assert.NotEqual("00000", measured)
            Click(form.BtnCREM_GetXhomeXend)
            Assert.Equal("STATUS: DCx " & measured, form.LblStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WriteParametersIsWhatTheMachineReadsBack()
        Using form As SensorForm = OpenForm()
            form.NuD_CREM_Xstart.Value = 1234
            form.NuD_CREM_Ystart.Value = 567
            Click(form.BtnWriteStartXYParam)
            Dim driver As New S3500TEC
            Dim ans As String = ""
            Assert.True(driver.ExecuteCommand(Chr(S3500TEC.CMD.GetJobParam), ans))
            Assert.Equal("j0" & "01234" & "00567", ans)
        End Using
    End Sub

    <Fact>
    Public Sub EmbossDrumPunchesEveryPosition()
        Using form As SensorForm = OpenForm()
            Dim sent As String() = Logged(Sub() Click(form.BtnCREM_EmbossDrum))
            Assert.Equal(113, sent.Length)
            Assert.Equal("DEP001 -> D0001", sent.First())
            Assert.Equal("DEP113 -> D0113", sent.Last())
        End Using
    End Sub

End Class
