Public Class AutoZeroTests

    ''' <summary>The device reads and writes numbers with a dot, whatever the PC's culture.</summary>
    <Theory>
    <InlineData("en-US")>
    <InlineData("de-DE")>
    Public Sub ZeroSetsTheReadingAsTheNewZero(culture As String)
        Using device As New StandIn(), boxes As New BoxCloser(), onThePC As New CultureScope(culture)
            device.OpenForm1().ButtonAutoZero.PerformClick()
            Dim Form2 = QuaroTra.My.MyProject.Forms.Form2
            Form2.ButtonSendZero.PerformClick()
            Assert.Equal({"Auto Zero Is Complete!"}, boxes.Messages)
            ' Format follows the culture set by onThePC, so the box must read 0.000 in en-US and
            ' 0,000 in de-DE.
            Assert.Equal(Format(0, "0.000"), Form2.ZeroBox.Text)
            SP1.Write("!001:SZ?" & vbCr)
            Assert.Equal(AscW("+"c), SP1.ReadByte())
            Assert.Equal("0.488", SP1.ReadLine())
            Form2.Close()
            QuaroTra.My.MyProject.Forms.Form1.Close()
        End Using
    End Sub

    ''' <summary>Nothing answers, or an unsigned text answers every query.</summary>
    <Theory>
    <InlineData(Nothing)>
    <InlineData("ERR")>
    Public Sub ZeroWithNoSignedReplyShowsTheTimeout(reply As String)
        Using device As New StandIn(If(reply Is Nothing, {}, {reply})), boxes As New BoxCloser()
            device.OpenForm1().ButtonAutoZero.PerformClick()
            If reply Is Nothing Then device.Pause()
            Dim Form2 = QuaroTra.My.MyProject.Forms.Form2
            Form2.ButtonSendZero.PerformClick()
            Assert.Contains("timed out", Assert.Single(boxes.Messages))
            Assert.Equal("", Form2.ZeroBox.Text)
            Form2.Close()
            QuaroTra.My.MyProject.Forms.Form1.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ClosingForm2ClosesThePortAndEnablesForm1()
        Using device As New StandIn(), boxes As New BoxCloser()
            Dim Form1 = device.OpenForm1()
            Form1.ButtonAutoZero.PerformClick()
            Assert.True(SP1.IsOpen)
            Assert.False(Form1.Enabled)
            QuaroTra.My.MyProject.Forms.Form2.Close()
            Assert.False(SP1.IsOpen)
            Assert.True(Form1.Enabled)
            Assert.Empty(boxes.Messages)
            Form1.Close()
        End Using
    End Sub
End Class
