' Stand-in for the controller maker's serial driver DLL, "Evvolio VXM Serial Driver", and for the
' controller with its motors behind it: a device that is not here. It opens no serial port. It
' keeps the port's state, holds the commands sent, and writes one console line for each call.
Public Class VxmSerialDriver
    Private ComPort As Integer
    Private BaudRate As Integer
    Private OnLine As Boolean
    Private Program As String = ""

    Public Sub PortOpen(ByVal ComPort As Integer, ByVal BaudRate As Integer)
        Me.ComPort = ComPort
        Me.BaudRate = BaudRate
        Console.WriteLine("PortOpen: port " & ComPort & " at " & BaudRate & " baud")
    End Sub
    Public Sub BringOnline()
        OnLine = True
        Console.WriteLine("BringOnline: port " & ComPort & " on-line")
    End Sub
    Public Sub SendCommandsToPort(ByVal Commands As String)
        Program &= Commands
        Console.WriteLine("SendCommandsToPort: " & Commands)
    End Sub
    ''' <summary>
    ''' Runs the program held, which the stand-in finishes at once, and returns.
    ''' </summary>
    Public Sub RunVxmProgramAndWaitForFinish(ByVal Mode As Integer)
        Console.WriteLine("RunVxmProgramAndWaitForFinish: " & UBound(Split(Program, ",")) & " commands ran on port " & ComPort & _
            IIf(OnLine, " on-line", " off-line") & " and finished")
        Program = ""
    End Sub
    Public Sub BringOffline()
        OnLine = False
        Console.WriteLine("BringOffline: port " & ComPort & " off-line")
    End Sub
    Public Sub PortClose()
        Console.WriteLine("PortClose: port " & ComPort & " at " & BaudRate & " baud closed")
        ComPort = 0
        BaudRate = 0
    End Sub
End Class
