Imports System.Diagnostics
Imports System.IO

''' <summary>
''' Runs the GP:50 stand-in on a new port path, which Form1 is then given as its port.
''' </summary>
Friend Class StandIn
    Implements IDisposable

    Public ReadOnly Port As String = Path.Combine(Path.GetTempPath(), "ttyGP50-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Device As Process

    Public Sub New(ParamArray readings As String())
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GP50.exe")
        Device = Process.Start(New ProcessStartInfo("mono", $"""{exe}"" {Port} {String.Join(" ", readings)}") With {.UseShellExecute = False})
        Dim waited = Stopwatch.StartNew()
        Do Until File.Exists(Port) OrElse waited.ElapsedMilliseconds > 10000
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>Stops the stand-in without closing its port, so nothing answers there.</summary>
    Public Sub Pause()
        Process.Start("kill", "-STOP " & Device.Id).WaitForExit()
    End Sub

    ''' <summary>Opens Form1 and picks this port in it, as a user does.</summary>
    Public Function OpenForm1() As QuaroTra.Form1
        Dim Form1 = QuaroTra.My.MyProject.Forms.Form1
        Form1.Show()
        Form1.ComboBoxPort.Text = Port
        Return Form1
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Device.Kill()
        Device.WaitForExit()
        File.Delete(Port)
    End Sub
End Class
