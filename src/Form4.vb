''' <summary>
''' Opens fixed web addresses when a link label or one of three picture boxes is clicked, and copies
''' one label's text to the clipboard from each of four menu items. The handlers share no state and
''' can run in any order. Each link handler catches any failure to start the browser and shows its
''' message.
''' </summary>
Public Class Form4

   Private Sub LinkLabelWebsite_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelWebsite.LinkClicked
        Try
            ' Process.Start with an address depends on the shell opening it in the default
            ' browser; if that throws, the Catch shows the message and the form stays open.
            System.Diagnostics.Process.Start("http://www.dravetix.example")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PictureBoxTwitter_Click(sender As Object, e As EventArgs) Handles PictureBoxTwitter.Click
        Try
            System.Diagnostics.Process.Start("https://twitter.com/DRAVETIX_")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PictureBoxFacebook_Click(sender As Object, e As EventArgs) Handles PictureBoxFacebook.Click
        Try
            System.Diagnostics.Process.Start("https://www.facebook.com/pages/DRAVETIX/100000000000001")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PictureBoxLinkedin_Click(sender As Object, e As EventArgs) Handles PictureBoxLinkedin.Click
        Try
            System.Diagnostics.Process.Start("http://www.linkedin.com/company/dravetix")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
        ' Label4 carries ContextMenuStrip4, which holds this item, so the menu copies the value it
        ' was opened on.
        ' Clipboard.SetText rejects an empty string, so every copied label must keep non-empty
        ' text.
        Clipboard.SetText(Label4.Text)
    End Sub

    ''' <summary>
    ''' Same pattern as the handler above, but for Label5; none of the copy handlers has a Try
    ''' block, so a clipboard error is not caught here.
    ''' </summary>
    Private Sub CopyToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem1.Click
        Clipboard.SetText(Label5.Text)
    End Sub

    Private Sub CopyToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem2.Click
        Clipboard.SetText(Label6.Text)
    End Sub

    Private Sub CopyToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem3.Click
        Clipboard.SetText(Label7.Text)
    End Sub
End Class
