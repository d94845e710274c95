''' <summary>
''' Opens Form4 from Form1's information button and checks that each of the four copy menu items
''' puts its own label's text on the clipboard, reading it right after each click.
''' </summary>
Public Class InformationTests

    <Fact>
    Public Sub EachCopyItemCopiesItsOwnLabel()
        Dim Form1 = QuaroTra.My.MyProject.Forms.Form1
        Form1.Show()
        Form1.ButtonInformation.PerformClick()
        Dim Form4 = QuaroTra.My.MyProject.Forms.Form4
        Assert.True(Form4.Visible)
        Dim pairs = {(Form4.CopyToolStripMenuItem, Form4.Label4), (Form4.CopyToolStripMenuItem1, Form4.Label5),
                     (Form4.CopyToolStripMenuItem2, Form4.Label6), (Form4.CopyToolStripMenuItem3, Form4.Label7)}
        For Each pair In pairs
            pair.Item1.PerformClick()
            Assert.Equal(pair.Item2.Text, Clipboard.GetText())
        Next
        Form4.Close()
        Form1.Close()
    End Sub
End Class
