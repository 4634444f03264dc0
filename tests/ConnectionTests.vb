Imports System.IO

Public Class ConnectionTests

    <Fact>
    Public Sub OpenAndCloseOnTwoTabsShowTheConnectionAndTheDriverVersion()
        Using form As SensorForm = NewForm()
            Click(form.BtnSensOpenCon)
            Assert.Equal("CONNECTION: OPEN", form.LblConnection.Text)
            Assert.Contains("matidesk stand-in", form.LblStatus.Text)
            Click(form.BtnCleaningCloseCon)
            Assert.Equal("CONNECTION: CLOSED", form.LblConnection.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ACommandBeforeOpenConnectionShowsTheDriversRefusal()
        ' Closing first means no connection is open when the version is asked for. The expected
        ' status is the command letter V, then "failed:", then the driver's error code 1 and its
        ' message.
        Using form As SensorForm = NewForm()
            Click(form.BtnEmbCloseCon)
            Click(form.BtnGetFwVer)
            Assert.Equal("STATUS: V failed: 1 Communication not open", form.LblStatus.Text)
        End Using
    End Sub

End Class

' S3500TEC's own rules, through the driver stand-in.
Public Class S3500TECTests

    <Fact>
    Public Sub TheStatusCharacterIsDecodedThroughTheErrorTable()
        Dim driver As S3500TEC = OpenDriver()
        Dim ans As String = ""
        Assert.False(driver.ExecuteCommand("DFC0", ans))
        Assert.Equal("D4", ans)
        Assert.Equal(52, driver.LastError.Code)
        Assert.Equal("ERROR_NUM_FEED", driver.LastError.Msg)
    End Sub

    <Fact>
    Public Sub AnAnswerLongerThanTheBufferGivesTheSizeNeeded()
        Dim driver As S3500TEC = OpenDriver()
        Dim ans As String = ""
        Assert.True(driver.ExecuteCommand("DSW" & New String("7"c, 600), ans))
        Assert.False(driver.ExecuteCommand("DSR", ans))
        Assert.Equal(1205, driver.LastError.Code)
        Assert.Contains("At least 1205 bytes", driver.LastError.Msg)
    End Sub

    <Fact>
    Public Sub SetConfigurationRefusesAMissingFileABadRootAndNoEmbosser()
        Dim driver As New S3500TEC
        Dim file As String = Path.Combine(Folder, "bad.xml")
        Assert.False(driver.SetConfiguration(Path.Combine(Folder, "missing.xml")))
        Assert.Equal(-1, driver.LastError.Code)
        IO.File.WriteAllText(file, "<Settings><Embos Port=""COM1""/></Settings>")
        Assert.False(driver.SetConfiguration(file))
        Assert.Equal(-2, driver.LastError.Code)
        IO.File.WriteAllText(file, "<Configuration><Thermo Port=""COM2""/></Configuration>")
        Assert.False(driver.SetConfiguration(file))
        Assert.Equal("Values error", driver.LastError.Msg)
        ' Without a good configuration the connection does not open.
        Assert.False(driver.ConnOpen())
        Assert.Equal(-7, driver.LastError.Code)
    End Sub

    <Fact>
    Public Sub TheLogFileGetsOneLineACommandAndAMissingFolderIsRefused()
        Dim driver As S3500TEC = OpenDriver()
        Dim ans As String = ""
        Assert.False(driver.SetLogFileName(Path.Combine(Folder, "no-such-folder", "x.log")))
        Assert.Equal(-1, driver.LastError.Code)
        Dim log As String = Path.Combine(Folder, "rules.log")
        IO.File.Delete(log)
        Assert.True(driver.SetLogFileName(log))
        driver.ExecuteCommand("DFN", ans)
        driver.ExecuteCommand("DFC9", ans)
        Assert.Equal(New String() {"DFN -> D07", "DFC9 -> D4"}, IO.File.ReadAllLines(log))
    End Sub

    <Fact>
    Public Sub GetSensorsPutsTwoSpacesBeforeSensorOne()
        Dim driver As S3500TEC = OpenDriver()
        Dim ans As String = ""
        Assert.Equal(0, driver.GetSensors(ans))
        Assert.StartsWith("  ", ans)
        Assert.Equal(2 + 53, ans.Length)
        Assert.Equal("1"c, ans.Chars(1 + 1))
    End Sub

    <Fact>
    Public Sub TheSampleFunctionsCheckTheVersionAndAtLeastSoManyOnes()
        Dim driver As S3500TEC = OpenDriver()
        Dim ans As String = ""
        Assert.True(driver.SampleTestFunction1())
        Assert.True(driver.ExecuteCommand("S1101", ans))
        Assert.True(driver.SampleTestFunction2(3))
        Assert.True(driver.SampleTestFunction2(2))
        Assert.False(driver.SampleTestFunction2(4))
        Assert.Equal(-999, driver.LastError.Code)
    End Sub

End Class
