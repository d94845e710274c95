Imports System.IO

Public Class ChartingTests

    ''' <summary>
    ''' Opens Form3 from Form1 in a new working directory, where Mono puts the C:\DRAVETIX logs,
    ''' with ticks every 50 ms.
    ''' </summary>
    Private Function OpenForm3(device As StandIn) As QuaroTra.Form3
        ' A new directory per call keeps log files from earlier tests out of the way, so the log
        ' numbering starts from the empty Data_0 written next.
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        ' With Data_0 already there, the pressure test expects Form3 to leave it empty and write
        ' its lines to Data_1.
        File.WriteAllText("C:\DRAVETIX\Data_0.txt", "")
        device.OpenForm1().ButtonCharting.PerformClick()
        Dim Form3 = QuaroTra.My.MyProject.Forms.Form3
        Form3.NumericUpDownChart.Value = 50
        Return Form3
    End Function

    Private Function Points(Form3 As QuaroTra.Form3) As DataVisualization.Charting.DataPointCollection
        ' Assert.Single fails unless exactly one series is named Output, and returns that series.
        Return Assert.Single(Form3.Chart1.Series, Function(s) s.Name = "Output").Points
    End Function

    ''' <summary>
    ''' Pumps the message loop so Form3's Forms timer and BoxCloser's timer can tick; it returns
    ''' when done holds or the limit passes, without failing, so callers assert afterward.
    ''' </summary>
    Private Sub TicksUntil(done As Func(Of Boolean), Optional milliseconds As Integer = 10000)
        Dim waited = Diagnostics.Stopwatch.StartNew()
        Do Until done() OrElse waited.ElapsedMilliseconds > milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Sub CloseForms(Form3 As QuaroTra.Form3)
        Form3.Close()
        QuaroTra.My.MyProject.Forms.Form1.Close()
    End Sub

    ''' <summary>The device's dot is read, and logged, as a dot whatever the PC's culture.</summary>
    <Theory>
    <InlineData("en-US")>
    <InlineData("de-DE")>
    Public Sub PressureTicksChartAndLogToTheNextFreeLog(culture As String)
        Using device As New StandIn(), boxes As New BoxCloser(), onThePC As New CultureScope(culture)
            Dim Form3 = OpenForm3(device)
            TicksUntil(Function() Points(Form3).Count >= 3)
            Assert.All(Points(Form3), Sub(p) Assert.Equal(-0.012, p.YValues(0)))
            Assert.Equal("", File.ReadAllText("C:\DRAVETIX\Data_0.txt"))
            Dim log = File.ReadAllLines("C:\DRAVETIX\Data_1.txt")
            Assert.True(log.Length >= 3)
            ' The pattern wants a dot in the value and exactly one comma between the value and the
            ' tab, so a value written as -0,012 fails it.
            Assert.All(log, Sub(line) Assert.Matches("^-0\.012,[^,]+,\tPressure$", line))
            Assert.Empty(boxes.Messages)
            CloseForms(Form3)
        End Using
    End Sub

    <Fact>
    Public Sub TemperatureTicksLogTemperatureRoundedToTwoDecimals()
        ' 21.456 rounded to two decimals gives the 21.46 that both the log line and the chart
        ' point must show.
        Using device As New StandIn("0.488", "21.456"), boxes As New BoxCloser()
            Dim Form3 = OpenForm3(device)
            Form3.RadioButtonTemp.Checked = True
            TicksUntil(Function() File.ReadAllText("C:\DRAVETIX\Data_1.txt").Contains("Temperature"))
            ' Only the last line is checked, since lines logged before the radio button changed
            ' are pressure.
            Assert.Matches("^21\.46,[^,]+,\tTemperature$", File.ReadAllLines("C:\DRAVETIX\Data_1.txt").Last())
            Assert.Equal(21.46, Points(Form3).Last().YValues(0))
            CloseForms(Form3)
        End Using
    End Sub

    <Fact>
    Public Sub UnsignedPressureAndTemperatureRepliesEndInTheTimeout()
        Using device As New StandIn("ERR"), boxes As New BoxCloser()
            Dim Form3 = OpenForm3(device)
            ' The first box comes from the pressure query timing out on the unsigned ERR reply.
            TicksUntil(Function() boxes.Messages.Count = 1)
            Form3.RadioButtonTemp.Checked = True
            ' This click starts the ticks again, now for temperature, and the second box shows
            ' that query timing out too.
            Form3.ButtonStopChart.PerformClick()
            TicksUntil(Function() boxes.Messages.Count = 2)
            Assert.Equal(2, boxes.Messages.Count)
            Assert.All(boxes.Messages, Sub(m) Assert.Contains("timed out", m))
            Assert.False(Form3.Timer1.Enabled)
            Assert.Empty(Points(Form3))
            CloseForms(Form3)
        End Using
    End Sub

    <Fact>
    Public Sub StopStartPausesTheTimerAndStartsItAgain()
        Using device As New StandIn(), boxes As New BoxCloser()
            Dim Form3 = OpenForm3(device)
            TicksUntil(Function() Points(Form3).Count >= 1)
            Form3.ButtonStopChart.PerformClick()
            Assert.False(Form3.Timer1.Enabled)
            Dim paused = Points(Form3).Count
            ' Waits 300 ms while pumping the loop, giving a running timer several 50 ms ticks to
            ' show up in.
            TicksUntil(Function() False, 300)
            Assert.Equal(paused, Points(Form3).Count)
            Form3.ButtonStopChart.PerformClick()
            TicksUntil(Function() Points(Form3).Count > paused)
            Assert.True(Points(Form3).Count > paused)
            CloseForms(Form3)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesThePortAndEnablesForm1()
        Using device As New StandIn(), boxes As New BoxCloser()
            Dim Form3 = OpenForm3(device)
            ' Form1 stays disabled while Form3 is open, and only the exit below gives it back.
            Assert.False(QuaroTra.My.MyProject.Forms.Form1.Enabled)
            Form3.ButtonChartExit.PerformClick()
            Assert.False(SP1.IsOpen)
            Assert.True(QuaroTra.My.MyProject.Forms.Form1.Enabled)
            Assert.Equal({"Data saved in location C:\DRAVETIX\Data"}, boxes.Messages)
            QuaroTra.My.MyProject.Forms.Form1.Close()
        End Using
    End Sub
End Class
