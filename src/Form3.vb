Option Explicit On
Option Strict Off

Imports System.Math
Imports System.Threading
Imports System
Imports System.IO
Imports System.Byte
Imports System.Drawing.Image
Imports System.Char
Imports System.Threading.Timer
Public Class Form3
    Dim outputSeries As New System.Windows.Forms.DataVisualization.Charting.Series
    Dim time As String
    Dim signByte As Byte
    Dim port_name() As String
    Dim i As Integer
    Dim j As Integer
    Dim k As Long
    Dim serialReadtemp As Decimal
    Dim serialReadpress As Decimal
    Dim serialreadcontPress As Integer
    Dim serialreadcontTemp As Integer
    Dim serialreadautozero As Integer
    Dim serialreadautozero1 As Integer
    Dim serialreadautozero2 As Integer
    Dim serialreadautozero3 As String
    Dim serialreadMV As Integer
    Dim send_data As String
    Dim input As Integer = 0
    Dim receive_data As String
    Dim Ctr As System.Windows.Forms.Control
    Dim BRx(256) As Byte
    Dim stopClickPress As Boolean = False
    Dim stopClickTemp As Boolean = False
    Dim QQQ As Byte
    Dim radio1 As Boolean = False
    Dim FilenameFormat As String = "C:\DRAVETIX\Data_{0}.txt"
    Dim Filename As String = ""
    Dim FileNumber As Integer = 0

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Form1 is enabled again in ButtonChartExit_Click and Form3_FormClosed.
            Form1.Enabled = False 'Disables the first form while charting is in process
            NumericUpDownChart.Minimum = 50 'Sets a maximum and minimum range for the timer so the user doesn't enter a value that's too high or too low
            NumericUpDownChart.Maximum = 600000
            NumericUpDownChart.Increment = 10
            NumericUpDownChart.Value = 1000
            NumericUpDownChart.Enabled = True
            If IO.Directory.Exists("C:\DRAVETIX") = False Then 'If directory doesn't exist than it is created, if it does exist it just passes this step
                IO.Directory.CreateDirectory("C:\DRAVETIX")
            End If

            Filename = String.Format(FilenameFormat, FileNumber)
            ' The first free index is used. For example, if Data_0.txt and Data_1.txt exist, the
            ' log becomes Data_2.txt.
            Do While My.Computer.FileSystem.FileExists(Filename) 'Checks directory for existing .txt files so no data is overwritten
                FileNumber += 1
                Filename = String.Format(FilenameFormat, FileNumber)
            Loop
            ' After the loop the name is free, so an empty log file is created here.
            If File.Exists(Filename) = False Then 'Creates a new data log if the string Filename doesn't exist in the directory
                Dim CreateFile As FileStream = File.Create(Filename)
                CreateFile.Close()
            End If
            ' This removes the designer's Series1 so that only the "Output" series is drawn.
            Chart1.Series.Clear() 'Clears the chart so a new series is created
            outputSeries.Name = "Output" 'Chart series name
            outputSeries.ChartType = DataVisualization.Charting.SeriesChartType.Line 'Series type
            Chart1.Series.Add(outputSeries) 'Add series to chart
            outputSeries.XValueType = time 'Sets the x-axis value type

            outputSeries.BorderWidth = 5 'Sets the line thickness on the chart
            outputSeries.Color = Drawing.Color.Red 'Sets the color of the chart line
            ' SerialPort does not allow PortName to be changed while the port is open, so any open
            ' port is closed first.
            If SP1.IsOpen Then SP1.Close() 'Closes COM port if its already open

            With SP1 'Serial port setup
                .Encoding = System.Text.Encoding.Default
                .DataBits = 8
                .StopBits = System.IO.Ports.StopBits.One
                .Parity = System.IO.Ports.Parity.None
                .Handshake = System.IO.Ports.Handshake.None
                .ReadTimeout = 1500
                .WriteTimeout = 1500
                .PortName = serialportCom
                .BaudRate = serialportBaud
                .Open()
                ' The buffers are cleared after Open so bytes received before this session are not
                ' read as a reply.
                .DiscardOutBuffer()
                .DiscardInBuffer()
                .RtsEnable = False
                .DtrEnable = False
                ' Device replies are read up to this carriage return. The commands sent in
                ' Timer1_Tick also end in byte 13.
                .NewLine = vbCr
            End With
            Timer1.Interval = Convert.ToInt32(NumericUpDownChart.Value) 'Sets the initial loop time to a value set in NumericUpDownChart
            Timer1.Enabled = True 'Enables the timer
            RadioButtonPressure.Checked = True 'Set the pressure radiobutton as selected
            RadioButtonTemp.Checked = False 'Deselects the temperature radio button
        Catch ex As Exception 'Unidentified errors
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The interval is reloaded on every tick, so a new NumericUpDownChart value takes
            ' effect from the next tick. The 50 to 600000 range keeps it positive and within
            ' Int32.
            Timer1.Interval = (Convert.ToInt32(NumericUpDownChart.Value)) 'Changes the loop time to a value set in NumericUpDownChart
            If SP1.IsOpen = False Then 'If COM port is closed it opens
                SP1.Open()
            End If
            ' Bytes left from an earlier reply are dropped first, so the next byte read belongs to
            ' this request.
            SP1.DiscardInBuffer() 'Discards the input buffer to clear old readings
            If RadioButtonPressure.Checked Then 'Checks if radio button for pressure has been clicked

                Dim data1() As Byte
                'Sends '!001:sys?' followed by a carriage return
                data1 = {33, 48, 48, 49, 58, 115, 121, 115, 63, 13}
                SP1.Write(data1, 0, 10)
                Dim dash1 As Byte = 45
                Dim plus1 As Byte = 43
                ' ReadByte blocks for up to ReadTimeout, which is 1500 ms. If no byte arrives, a
                ' TimeoutException goes to the Catch, and that stops the timer.
Repeat1:
                signByte = SP1.ReadByte() 'Reads the serial datastream. The first value sent is the sign
                If signByte = dash1 Then 'If is the - dash
                    ' The sign byte has already been taken, so ReadLine returns only the magnitude
                    ' up to the carriage return set as NewLine. The value is negated below when
                    ' the sign was a dash.
                    serialReadpress = Decimal.Parse(SP1.ReadLine(), Globalization.CultureInfo.InvariantCulture) 'Reads datastream until newline character is received and saves the value as a decimal
                    ' Pressure is rounded to 3 decimals and temperature to 2. For example, "-"
                    ' followed by "12.34567" plots -12.346.
                    outputSeries.Points.AddY(Convert.ToDouble(Math.Round(serialReadpress * -1, 3))) 'Writes the value to the chart
                    ' Each line holds the value, the time of day, a tab and the reading type.
                    System.IO.File.AppendAllText(Filename, Math.Round(serialReadpress * -1, 3).ToString(Globalization.CultureInfo.InvariantCulture) & "," & TimeOfDay & "," & vbTab & "Pressure" & vbNewLine) 'Appends the value to the data log in the format: Pressure, Time, Reading type
                ElseIf signByte = plus1 Then 'If is the + sign
                    serialReadpress = Decimal.Parse(SP1.ReadLine(), Globalization.CultureInfo.InvariantCulture)
                    outputSeries.Points.AddY(Convert.ToDouble(Math.Round(serialReadpress, 3)))
                    System.IO.File.AppendAllText(Filename, Math.Round(serialReadpress, 3).ToString(Globalization.CultureInfo.InvariantCulture) & "," & TimeOfDay & "," & vbTab & "Pressure" & vbNewLine)
                Else
                    GoTo Repeat1 'Loops until a sign is sent
                End If
            End If
            ' Both radio buttons sit in the same container, so only one is checked and only one
            ' request is sent per tick.
            If RadioButtonTemp.Checked Then 'Checks if radio button for temperature has been clicked

                Dim data2() As Byte
                'Sends '!001:temp?' followed by a carriage return
                data2 = {33, 48, 48, 49, 58, 116, 101, 109, 112, 63, 13}
                SP1.Write(data2, 0, 11)
                Dim dash2 As Byte = 45
                Dim plus2 As Byte = 43
Repeat2:
                signByte = SP1.ReadByte() 'Reads the serial datastream. The first value sent is the sign
                If signByte = dash2 Then 'If is the - dash
                    serialReadtemp = Decimal.Parse(SP1.ReadLine(), Globalization.CultureInfo.InvariantCulture) 'Reads datastream until newline character is received and saves the value as a decimal
                    outputSeries.Points.AddY(Convert.ToDouble(Math.Round(serialReadtemp * -1, 2))) 'Writes the value to the chart
                    System.IO.File.AppendAllText(Filename, Math.Round(serialReadtemp * -1, 2).ToString(Globalization.CultureInfo.InvariantCulture) & "," & TimeOfDay & "," & vbTab & "Temperature" & vbNewLine) 'Appends the value to the data log in the format: Temperature, Time, Reading type
                ElseIf signByte = plus2 Then 'If is the + sign
                    serialReadtemp = Decimal.Parse(SP1.ReadLine(), Globalization.CultureInfo.InvariantCulture)
                    outputSeries.Points.AddY(Convert.ToDouble(Math.Round(serialReadtemp, 2)))
                    System.IO.File.AppendAllText(Filename, Math.Round(serialReadtemp, 2).ToString(Globalization.CultureInfo.InvariantCulture) & "," & TimeOfDay & "," & vbTab & "Temperature" & vbNewLine)
                Else
                    GoTo Repeat2 'Loops until a sign is sent
                End If
            End If
        Catch ex As Exception 'Unidentified errrors
            ' After any error the timer stays off and no more readings are taken until Stop/Start
            ' is pressed.
            Timer1.Enabled = False
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub delay(ByVal wait As Long)
        For count As Long = 0 To wait Step 1
            'does nothing for a time set by wait
        Next count
    End Sub

    Private Sub ButtonChartExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChartExit.Click
        Try
            ' The timer stops before the port closes, because a tick reopens a closed port.
            Timer1.Enabled = False
            SP1.Close()
            Form1.Enabled = True
            Me.Close()
        Catch Ex As Exception
            MessageBox.Show(Ex.Message)
        End Try
    End Sub

    Private Sub Form3_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' The timer stops before the MessageBox because the box keeps pumping messages, and a
            ' tick could otherwise reopen the port before it is closed below.
            Timer1.Enabled = False
            MessageBox.Show("Data saved in location C:\DRAVETIX\Data", "GP:50 Digi-Graph") 'Messagebox tells the user the file location upon closing the chart window 
            SP1.Close()
            Form1.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonStopChart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStopChart.Click
        Try
            ' Pausing stops both charting and logging, and the port stays open.
            If Timer1.Enabled = True Then 'Button toggles the timer on/off
                Timer1.Enabled = False
            Else
                Timer1.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    End Class
