Imports System.IO
Imports Xunit

''' <summary>
''' Each job through the form, as the program joins it: Start, Run Example and Close.
''' </summary>
Public Class FrmMoveMotorAndWaitForDoneTests
    ''' <summary>
    ''' Reads the form's lists and defaults straight after Show, then checks that both driver files
    ''' are among the loaded assemblies.
    ''' </summary>
    <Fact>
    Public Sub StartFillsTheListsAndLoadsBothDllsFromGetPath()
        Using Form As New FrmMoveMotorAndWaitForDone
            Form.Show()
            Assert.Equal({"1", "2", "3", "4"}, Form.CmbMotorNum.Items.Cast(Of String)())
            Assert.Equal("1", Form.CmbMotorNum.Text)
            Assert.Equal({"Negative", "Positive"}, Form.CmbDirection.Items.Cast(Of String)())
            Assert.Equal("Positive", Form.CmbDirection.Text)
            Assert.Equal("400", Form.TxtDistance.Text)
            ' Turns each non-dynamic assembly's CodeBase URI into a local file path, so it can be
            ' compared with GetPath() joined to a file name.
            Dim Loaded = AppDomain.CurrentDomain.GetAssemblies().Where(Function(A) Not A.IsDynamic).Select(Function(A) New Uri(A.CodeBase).LocalPath)
            Assert.Contains(GetPath() & "Evvolio VXM Serial Driver.dll", Loaded)
            Assert.Contains(GetPath() & "Evvolio VXM Commands.dll", Loaded)
        End Using
    End Sub

    ''' <summary>
    ''' Index 1 of the motor list is motor 2 and index 0 is Negative, so a typed -250 is shown as
    ''' 250 and sent as I2M-250; index 3 with Positive sends I4M75.
    ''' </summary>
    <Theory>
    <InlineData(1, 0, "-250", "250", "F," & vbCrLf & "PM-0," & vbCrLf & "I2M-250,")>
    <InlineData(3, 1, "75", "75", "F," & vbCrLf & "PM-0," & vbCrLf & "I4M75,")>
    Public Sub RunExampleSendsTheShownCommandsAndWaitsForDone(MotorIndex As Integer, DirectionIndex As Integer,
            Typed As String, Distance As String, Shown As String)
        ' Restored in Finally so that later tests never write into this test's disposed
        ' StringWriter.
        Dim StdOut = Console.Out
        Using Form As New FrmMoveMotorAndWaitForDone, Output As New StringWriter
            Form.Show()
            Form.CmbMotorNum.SelectedIndex = MotorIndex
            Form.CmbDirection.SelectedIndex = DirectionIndex
            Form.TxtDistance.Text = Typed
            Console.SetOut(Output)
            Try
                Form.CmdExampleRun.PerformClick()
            Finally
                Console.SetOut(StdOut)
            End Try
            Assert.Equal(Distance, Form.TxtDistance.Text)
            Assert.Equal(Shown, Form.TxtCommandsSent.Text)
            ' The count of 3 comes from UBound of Split over the sent text's three commas, which
            ' yields four pieces. The closing empty string matches the newline after the last
            ' console line.
            Assert.Equal(String.Join(Output.NewLine, {
                "PortOpen: port 1 at 9600 baud",
                "BringOnline: port 1 on-line",
                "SendCommandsToPort: " & Shown,
                "RunVxmProgramAndWaitForFinish: 3 commands ran on port 1 on-line and finished",
                "BringOffline: port 1 off-line",
                "PortClose: port 1 at 9600 baud closed", ""}), Output.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub CloseUnloadsBothDllsAndClearsTheGlobals()
        Dim Form As New FrmMoveMotorAndWaitForDone
        Form.Show()
        ' Keeps the wrappers before Close clears the globals, so the test can show that their
        ' inner Dll objects were dropped too: a late-bound call on Nothing throws
        ' NullReferenceException.
        Dim Driver = VXM, Filter = VxmFilter
        Form.Close()
        Assert.Null(VXM)
        Assert.Null(VxmFilter)
        Assert.Null(Pause)
        Assert.Throws(Of NullReferenceException)(Sub() Driver.PortOpen(1, 9600))
        Assert.Throws(Of NullReferenceException)(Function() Filter.AutoFormatCommands("F,", 1))
    End Sub

    <Fact>
    Public Sub RunExampleKeepsTheListedMotorAndDirectionWhenKeysAreTyped()
        Const WM_CHAR = &H102
        Using Form As New FrmMoveMotorAndWaitForDone
            Form.Show()
            For Each Box In {Form.CmbMotorNum, Form.CmbDirection}
                ' Sends a typed 7 straight to each list's window; the expected I1M400 shows that
                ' the default motor and direction are still used.
                Box.WindowTarget.OnMessage(Message.Create(Box.Handle, WM_CHAR, New IntPtr(AscW("7"c)), IntPtr.Zero))
            Next
            Form.CmdExampleRun.PerformClick()
            Assert.Equal("F," & vbCrLf & "PM-0," & vbCrLf & "I1M400,", Form.TxtCommandsSent.Text)
        End Using
    End Sub
End Class
