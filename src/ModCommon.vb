Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility.VB6

Module ModCommon
    '********************************************************************************
    '** This module contains any global code needed for all the forms in your project
    '** such as enums, constants, variables, and functions.
    '********************************************************************************

    '********************************************************************************
    '** Global variable declarations
    '********************************************************************************
    Public VXM As ClsDriverVxm
    Public VxmFilter As ClsVxmCommands
    Public Pause As ClsTimeDelay

    Public Sub InitMain()
        VXM = New ClsDriverVxm
        VxmFilter = New ClsVxmCommands
        Pause = New ClsTimeDelay
        ' The DLL names are appended directly, so GetPath() must return a folder ending in a
        ' separator.
        Call VXM.LoadDriver(GetPath() & "Evvolio VXM Serial Driver.dll")
        Call VxmFilter.LoadDll(GetPath() & "Evvolio VXM Commands.dll")
    End Sub
    ''' <summary>
    ''' Everything is set to Nothing here, so InitMain must run again before VXM or VxmFilter is
    ''' used.
    ''' </summary>
    Public Sub EndMain()
        'Unload serial driver if it is still loaded
        Call VXM.UnLoadDriver()
        Call VxmFilter.UnLoadDll()
        VXM = Nothing
        VxmFilter = Nothing
        Pause = Nothing
    End Sub
    ''' <summary>
    ''' The program's folder, ending in a separator.
    ''' </summary>
    Public Function GetPath() As String
        GetPath = System.AppDomain.CurrentDomain.BaseDirectory.TrimEnd(System.IO.Path.DirectorySeparatorChar) & _
            System.IO.Path.DirectorySeparatorChar
    End Function
End Module
