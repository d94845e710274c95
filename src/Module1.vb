Imports System.IO.Ports

Module Module1

    ''' <summary>
    ''' Must be set before Form2 loads, since its Load opens SP1 with them.
    ''' </summary>
    Public serialportCom As String  ' make the variables public
    Public serialportBaud As String
    Friend SP1 As New SerialPort

End Module
