''' <summary>
''' The time delay that InitMain creates as Pause; no line of the program calls a member of it.
''' </summary>
Friend Class ClsTimeDelay
End Class
