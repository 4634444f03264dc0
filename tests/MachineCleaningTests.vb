''' <summary>
''' Checks the machine tab and the cleaning tab of the form against the simulated machine. On the
''' machine tab these cover the serial number, the locks, the display, reset, the firmware version
''' and the parameters. Values written through the form are read back through the form or through a
''' second S3500TEC on the same connection. Sensors are read with the Sensor helper. The last test
''' shows that a printing-module command reports its failure in its answer text rather than in
''' LastError.
''' </summary>
Public Class MachineTests

    <Fact>
    Public Sub AWrittenSerialNumberIsReadBackAndAnEmptyOneIsRefused()
        Using form As SensorForm = OpenForm()
            form.TxtMachineSN.Text = "S3500-4711"
            Click(form.BtnWriteSN)
            form.TxtMachineSN.Text = ""
            Click(form.BtnReadSN)
            Assert.Equal("S3500-4711", form.TxtMachineSN.Text)
            form.TxtMachineSN.Text = ""
            Click(form.BtnWriteSN)
            Assert.Equal("STATUS: DSW failed: 50 ERROR_COMMAND", form.LblStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnlockingCoversShowsOnTheirSensorsAndLockingClearsThem()
        Using form As SensorForm = OpenForm()
            Click(form.BtnUnlockTopCover)
            Click(form.BtnUnlockFeeders)
            Assert.Equal("1"c, Sensor(7))
            Assert.Equal("1"c, Sensor(8))
            Click(form.BtnLockTopCover)
            Click(form.BtnLockFeeders)
            Assert.Equal("0"c, Sensor(7))
            Assert.Equal("0"c, Sensor(8))
            form.NuD_DisplayOpenTimeout.Value = 1500
            Assert.Equal(New String() {"(" & Chr(4) & "1500 -> (0"}, Logged(Sub() Click(form.BtnOpenDisplay)))
        End Using
    End Sub

    <Fact>
    Public Sub ResetPutsTheStateBackAndDisableResetKeepsIt()
        Using form As SensorForm = OpenForm()
            Click(form.BtnCarroLiftDown)
            Click(form.btnDisableReset)
            Assert.Equal("STATUS: ~0", form.LblStatus.Text.TrimEnd())
            Assert.Equal("1"c, Sensor(25))
            Click(form.BtnReset)
            Assert.Equal("0"c, Sensor(25))
        End Using
    End Sub

    <Fact>
    Public Sub FwVersionAndParametersShowTheMachinesAnswer()
        Using form As SensorForm = OpenForm()
            Click(form.BtnGetFwVer)
            Assert.Equal("STATUS: V S3500 FW 3.21 HW 2", form.LblStatus.Text)
            Dim driver As New S3500TEC
            Dim ans As String = ""
            Assert.True(driver.ExecuteCommand(Chr(S3500TEC.CMD.SetParam) & "4217", ans))
            Click(form.BtnGetParametes)
            Assert.Equal("STATUS: s 4217", form.LblStatus.Text)
        End Using
    End Sub

End Class

Public Class CleaningTests

    <Fact>
    Public Sub TheFeederAndPrintingModuleCleaningsAnswer()
        Using form As SensorForm = OpenForm()
            form.NuD_CL_Feeders.Value = 3
            Click(form.Btn_CL_CleanFeeder)
            Assert.Equal("STATUS: C3 3", form.LblStatus.Text)
            Click(form.Btn_CL_ThermoBasicClean)
            Assert.Equal("STATUS: C1 OK", form.LblStatus.Text)
            Click(form.Btn_CL_ThermoAdvancedClean)
            Assert.Equal("STATUS: C2 OK", form.LblStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AThermoCommandBeforeOpenConnectionFailsWithoutTouchingLastError()
        Using form As SensorForm = NewForm()
            Click(form.BtnCleaningCloseCon)
            Click(form.Btn_CL_ThermoBasicClean)
            Assert.Equal("STATUS: C1 failed: Communication not open", form.LblStatus.Text)
            Dim driver As New S3500TEC
            Dim ans As String = ""
            Assert.False(driver.ExecuteThermoCommand("C2", ans))
            Assert.Equal("Communication not open", ans)
            Assert.True(driver.LastError.Succeeded)
        End Using
    End Sub

End Class
