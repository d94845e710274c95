' The forms share one screen, one SP1 and one log folder, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Closes the message boxes that the forms show, from a Forms timer that ticks inside their
''' modal loop, and keeps each box's message. Under Mono a box is a Form in OpenForms.
''' </summary>
Friend Class BoxCloser
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private WithEvents Timer1 As New Timer With {.Interval = 100, .Enabled = True}

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If text IsNot Nothing AndAlso box.Visible Then
                Messages.Add(CStr(text.GetValue(box)))
                box.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Timer1.Dispose()
    End Sub
End Class
