''' <summary>Runs the forms in the given culture until disposed, as on a PC set to it.</summary>
Friend Class CultureScope
    Implements IDisposable

    Private ReadOnly Before As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New(culture As String)
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(culture)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = Before
    End Sub
End Class
