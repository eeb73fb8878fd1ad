' Stand-in for the controller maker's commands DLL, "Evvolio VXM Commands", which cannot be had
' here. It formats the command text that it is given in its plainest working form.
Public Class VxmCommands
    ''' <summary>
    ''' Upper case, blanks dropped, each comma-ended command on its own line. The stand-in has one
    ''' way of formatting, whatever the Mode.
    ''' </summary>
    Public Function AutoFormatCommands(ByVal Commands As String, ByVal Mode As Integer) As String
        Return Commands.ToUpper().Replace(" ", "").Replace(",", "," & vbCrLf).TrimEnd()
    End Function
End Class
