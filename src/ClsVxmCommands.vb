Option Strict Off
Option Explicit On

''' <summary>
''' The controller maker's commands DLL: LoadDll loads it and creates its class, which
''' AutoFormatCommands calls late-bound.
''' </summary>
Friend Class ClsVxmCommands
    Private Dll As Object

    Public Sub LoadDll(ByVal DllPath As String)
        Dll = System.Reflection.Assembly.LoadFrom(DllPath).CreateInstance("VxmCommands")
    End Sub
    Public Sub UnLoadDll()
        Dll = Nothing
    End Sub
    Public Function AutoFormatCommands(ByVal Commands As String, ByVal Mode As Integer) As String
        AutoFormatCommands = Dll.AutoFormatCommands(Commands, Mode)
    End Function
End Class
