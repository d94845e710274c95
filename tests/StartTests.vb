Public Class StartTests

    ''' <summary>Reaches My.Application's protected OnCreateMainForm, as the start calls it.</summary>
    Private Class StartProbe
        Inherits QuaroTra.My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub AutoZeroOpensForm2WithThePickedPortAndBaud()
        Using boxes As New BoxCloser()
            Dim main = New StartProbe().CreateMainForm()
            Assert.Same(QuaroTra.My.MyProject.Forms.Form1, main)
            Dim Form1 = QuaroTra.My.MyProject.Forms.Form1
            Form1.Show()
            Form1.ComboBoxPort.Text = "/nonexistent/ttyGP50"
            Form1.ComboBoxBaud.SelectedItem = "19200"
            Form1.ButtonAutoZero.PerformClick()
            Assert.Equal("/nonexistent/ttyGP50", serialportCom)
            Assert.Equal("19200", serialportBaud)
            Assert.True(QuaroTra.My.MyProject.Forms.Form2.Visible)
            ' No device is on that port, so Form2's Load shows why the port did not open.
            Assert.Single(boxes.Messages)
            QuaroTra.My.MyProject.Forms.Form2.Close()
            Form1.Close()
        End Using
    End Sub
End Class
