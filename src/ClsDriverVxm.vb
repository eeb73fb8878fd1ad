Option Strict Off
Option Explicit On

''' <summary>
''' The controller maker's serial driver DLL: LoadDriver loads it and creates its class, which every
''' other member calls late-bound.
''' </summary>
Friend Class ClsDriverVxm
    Private Dll As Object

    Public Sub LoadDriver(ByVal DriverPath As String)
        Dll = System.Reflection.Assembly.LoadFrom(DriverPath).CreateInstance("VxmSerialDriver")
    End Sub
    Public Sub UnLoadDriver()
        Dll = Nothing
    End Sub
    Public Sub PortOpen(ByVal ComPort As Integer, ByVal BaudRate As Integer)
        Call Dll.PortOpen(ComPort, BaudRate)
    End Sub
    Public Sub BringOnline()
        Call Dll.BringOnline()
    End Sub
    Public Sub SendCommandsToPort(ByVal Commands As String)
        Call Dll.SendCommandsToPort(Commands)
    End Sub
    Public Sub RunVxmProgramAndWaitForFinish(ByVal Mode As Integer)
        Call Dll.RunVxmProgramAndWaitForFinish(Mode)
    End Sub
    Public Sub BringOffline()
        Call Dll.BringOffline()
    End Sub
    Public Sub PortClose()
        Call Dll.PortClose()
    End Sub
End Class
