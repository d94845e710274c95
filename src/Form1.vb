Imports System.IO.Ports
''' <summary>
''' Main window: picks the port and baud rate that Form2 and Form3 open SP1 with.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' A port name that is not listed can still be typed into the box.
            ComboBoxPort.Items.AddRange(SerialPort.GetPortNames())
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonAutoZero_Click(sender As Object, e As EventArgs) Handles ButtonAutoZero.Click
        Try
            serialportCom = ComboBoxPort.Text
            serialportBaud = ComboBoxBaud.Text
            Form2.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonCharting_Click(sender As Object, e As EventArgs) Handles ButtonCharting.Click
        Try
            serialportCom = ComboBoxPort.Text
            serialportBaud = ComboBoxBaud.Text
            Form3.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonInformation_Click(sender As Object, e As EventArgs) Handles ButtonInformation.Click
        Try
            Form4.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
