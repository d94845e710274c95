Imports System.Threading.Thread
Public Class Form2


    Public Delegate Sub SetTextCallback(ByVal [text] As String)
    Dim port_name() As String
    Dim i, j As Integer
    Dim k As Long
    Dim serialReadtemp As Decimal
    Dim serialReadpress As Decimal
    Dim serialreadcontPress As Integer
    Dim serialreadcontTemp As Integer
    Dim serialreadautozero As Decimal
    Dim serialreadautozero1 As Decimal
    Dim serialreadautozero2 As Decimal
    Dim serialreadautozero3 As Decimal
    Dim serialreadMV As Integer
    Dim send_data As String
    Dim input As Integer = 0
    Dim receive_data As String
    Dim Ctr As Control
    Dim BRx(256) As Byte
    Dim stopClickPress As Boolean = False
    Dim stopClickTemp As Boolean = False
    Dim signByte As Byte
    Dim QQQ As Byte
    Dim radio1 As Boolean = False

    ''' <summary>
    ''' Closing first lets these settings be applied to the shared SP1, and Form1 stays disabled
    ''' until this window closes.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If SP1.IsOpen Then SP1.Close()
            SP1.Encoding = System.Text.Encoding.Default
            SP1.DataBits = 8
            SP1.StopBits = IO.Ports.StopBits.One
            SP1.Parity = IO.Ports.Parity.None
            SP1.Handshake = IO.Ports.Handshake.None
            ' Every ReadByte and ReadLine below throws after 1.5 s without data, which ends the
            ' click in its Catch.
            SP1.ReadTimeout = 1500
            SP1.WriteTimeout = 1500
            SP1.PortName = serialportCom
            SP1.BaudRate = serialportBaud
            SP1.Open()
            SP1.DiscardOutBuffer()
            SP1.DiscardInBuffer()
            SP1.RtsEnable = False
            SP1.DtrEnable = False
            ' ReadLine stops at the carriage return that ends each instrument reply.
            SP1.NewLine = vbCr
            Form1.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ButtonSendZero_Click(sender As Object, e As EventArgs) Handles ButtonSendZero.Click
        Dim sendZero1() As Byte
        Dim sendZero2() As Byte
        Dim sendZero3() As Byte
        Dim dash, plus As Byte

        Try
            ' Clears leftover bytes so the first byte read belongs to the sys reply.
            SP1.DiscardInBuffer()
            sendZero3 = {33, 48, 48, 49, 58, 115, 121, 115, 63, 13}  '!001:sys?/cr SEND SYS COMMAND

            SP1.Write(sendZero3, 0, 10)
            delay(1000000)   ' give controller time to write to screen
            dash = 45  ' minus sign for negative numbers
            plus = 43  ' plus sign for positive numbers
            ' ReadByte consumes the sign, so ReadLine returns only the digits and the sign is
            ' reapplied below; any other byte is skipped until ReadByte times out.
            Do
                signByte = SP1.ReadByte()  ' find out whether the first byte is plus or minus
                If signByte = dash Then
                    serialreadautozero = Decimal.Parse(SP1.ReadLine(), Globalization.CultureInfo.InvariantCulture)  ' + or - and the return number
                    serialreadautozero = serialreadautozero * (-1)  ' set negative number multiply by -1
                    Exit Do
                ElseIf signByte = plus Then
                    serialreadautozero = Decimal.Parse(SP1.ReadLine(), Globalization.CultureInfo.InvariantCulture)  ' take in the whole number
                    Exit Do
                End If
            Loop
            delay(10000000)   ' give controller time to write to screen
            SP1.DiscardInBuffer()
            sendZero2 = {33, 48, 48, 49, 58, 83, 90, 63, 13} ' !001:SZ?/cr Command to send to serial port
            SP1.Write(sendZero2, 0, 9)
            Do
                signByte = SP1.ReadByte()  ' find out whether the first byte is plus or minus
                If signByte = dash Then
                    serialreadautozero1 = Decimal.Parse(SP1.ReadLine(), Globalization.CultureInfo.InvariantCulture)
                    serialreadautozero1 = serialreadautozero1 * (-1)  ' set to negative number
                    Exit Do
                ElseIf signByte = plus Then
                    serialreadautozero1 = Decimal.Parse(SP1.ReadLine(), Globalization.CultureInfo.InvariantCulture)
                    Exit Do ' leave the loop
                End If
            Loop

            ' The new zero is the current zero plus the system reading, e.g. sys -0.012 with SZ
            ' 0.500 sends sz=0.488.
            serialreadautozero2 = serialreadautozero1 + serialreadautozero
            SP1.DiscardInBuffer()
            SP1.Write("!001:sz=" & serialreadautozero2.ToString(Globalization.CultureInfo.InvariantCulture) & vbCr)

            delay(1000000)  ' give controller time to write to screen
            Application.DoEvents()
            MessageBox.Show("Auto Zero Is Complete!", "GP:50 Auto Zero")
            SP1.DiscardOutBuffer()
            SP1.DiscardInBuffer()
            sendZero1 = {33, 48, 48, 49, 58, 115, 121, 115, 63, 13} '!001:sys?/cr SEND SYS READBACK COMMAND
            SP1.Write(sendZero1, 0, 10)
            Do
                signByte = SP1.ReadByte()
                If signByte = dash Then
                    serialreadautozero3 = Decimal.Parse(SP1.ReadLine(), Globalization.CultureInfo.InvariantCulture) ' GET THE SYSTEM READBACK
                    ' Math.Round on Decimal rounds halves to even, so 0.0125 shows as 0.012.
                    ZeroBox.Text = Math.Round(serialreadautozero3 * -1, 3)
                    Exit Do
                ElseIf signByte = plus Then
                    serialreadautozero3 = Decimal.Parse(SP1.ReadLine(), Globalization.CultureInfo.InvariantCulture) ' GET THE SYSTEM READBACK
                    ZeroBox.Text = Math.Round(serialreadautozero3, 3)
                    Exit Do
                End If

            Loop

            Application.DoEvents()
            delay(10000000)  ' give controller time to write to screen
            SP1.DiscardOutBuffer()
            SP1.DiscardInBuffer()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Busy loop that blocks the UI thread, so the real wait depends on CPU speed.
    ''' </summary>
    Public Sub delay(ByVal wait As Long)
        For k As Long = 0 To wait
            ' used as part of delay between serial I/O

        Next

    End Sub
    ''' <summary>
    ''' Releases the shared port and gives control back to Form1.
    ''' </summary>
    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            SP1.Close()
            Form1.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectAllToolStripMenuItem.Click
        ZeroBox.SelectAll()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
        ZeroBox.Copy()
    End Sub
End Class
