' Stands in for the GP:50 pressure transducer, which this machine does not have. It opens a
' pseudo-terminal, links it at the path given as the first argument, so that the path can be
' picked as the port in Form1, and answers the commands that Form2 and Form3 send:
'   mono GP50.exe <port path> [pressure, default 0.488] [temperature, default 21.50]
' A pressure that is not a number, such as ERR, is sent as it is, unsigned, to every query.
Imports System.Globalization
Imports System.IO
Imports System.Text

Module GP50

    Private Declare Function posix_openpt Lib "libc" (flags As Integer) As Integer
    Private Declare Function grantpt Lib "libc" (fd As Integer) As Integer
    Private Declare Function unlockpt Lib "libc" (fd As Integer) As Integer
    Private Declare Function ptsname Lib "libc" (fd As Integer) As IntPtr
    Private Declare Function read Lib "libc" (fd As Integer, buffer As Byte(), count As IntPtr) As IntPtr
    Private Declare Function write Lib "libc" (fd As Integer, buffer As Byte(), count As IntPtr) As IntPtr
    Private Declare Function symlink Lib "libc" (target As String, link As String) As Integer

    Dim pressure As Decimal = 0.488D
    Dim temperature As Decimal = 21.50D
    Dim zero As Decimal = 0.500D
    Dim errorReply As String

    Function Main(args As String()) As Integer
        If args.Length > 1 AndAlso Not Decimal.TryParse(args(1), NumberStyles.Number, CultureInfo.InvariantCulture, pressure) Then errorReply = args(1)
        If args.Length > 2 Then temperature = Decimal.Parse(args(2), CultureInfo.InvariantCulture)
        Dim master = posix_openpt(2 Or &H100)  ' O_RDWR | O_NOCTTY
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then
            Console.Error.WriteLine("No pseudo-terminal could be opened.")
            Return 1
        End If
        File.Delete(args(0))
        If symlink(Runtime.InteropServices.Marshal.PtrToStringAnsi(ptsname(master)), args(0)) <> 0 Then
            Console.Error.WriteLine("The port could not be linked at " & args(0))
            Return 1
        End If
        Console.WriteLine("GP:50 stand-in on " & args(0))
        Dim command As New StringBuilder
        Dim buffer(255) As Byte
        Do
            ' Without a program on the other end the read fails, so it waits and tries again.
            Dim count = read(master, buffer, New IntPtr(buffer.Length)).ToInt32()
            If count <= 0 Then
                Threading.Thread.Sleep(50)
                Continue Do
            End If
            For i = 0 To count - 1
                If buffer(i) = 13 Then
                    Dim reply = Answer(command.ToString())
                    If reply IsNot Nothing Then write(master, reply, New IntPtr(reply.Length))
                    command.Clear()
                Else
                    command.Append(ChrW(buffer(i)))
                End If
            Next
        Loop
    End Function

    ''' <summary>
    ''' The reply to one command, or Nothing when it has none: a sign, the magnitude and a carriage
    ''' return.
    ''' </summary>
    Function Answer(command As String) As Byte()
        Dim value As Decimal
        Select Case command
            Case "!001:sys?" : value = pressure - zero
            Case "!001:SZ?" : value = zero
            Case "!001:temp?" : value = temperature
            Case Else
                If command.StartsWith("!001:sz=") Then zero = Decimal.Parse(command.Substring(8), CultureInfo.InvariantCulture)
                Return Nothing
        End Select
        If errorReply IsNot Nothing Then Return Encoding.ASCII.GetBytes(errorReply & vbCr)
        Return Encoding.ASCII.GetBytes(If(value < 0, "-", "+") & Math.Abs(value).ToString(CultureInfo.InvariantCulture) & vbCr)
    End Function
End Module
