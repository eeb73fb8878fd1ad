' Lets the user move one of four motors a chosen distance in a chosen direction, then waits for
' the move to finish. Load calls InitMain to create the shared VXM and VxmFilter objects, and
' Closing calls EndMain to release them, so a run only works between those two events. A click
' builds a command string and passes it through VxmFilter. The form shows the result and sends
' that same text over the serial port.
Imports System.ComponentModel

Friend Class FrmMoveMotorAndWaitForDone
	Inherits System.Windows.Forms.Form
	Public Sub New()
		MyBase.New()
		' A new form becomes the shared default only when DefInstance is creating it, or when this
		' form is the program's start-up form.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try 
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As FrmMoveMotorAndWaitForDone
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As FrmMoveMotorAndWaitForDone
		Get
			' A disposed default is replaced, so reopening through DefInstance after a close gives
			' a fresh form.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New FrmMoveMotorAndWaitForDone
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
    Private Sub FrmMoveMotorAndWaitForDone_Load( _
    ByVal eventSender As System.Object, _
    ByVal eventArgs As System.EventArgs) _
    Handles MyBase.Load
        Call InitMain()

        With Me.CmbMotorNum
            .Items.Clear()

            .Items.Insert(0, "1")
            .Items.Insert(1, "2")
            .Items.Insert(2, "3")
            .Items.Insert(3, "4")

            .SelectedIndex = 0
        End With

        With Me.CmbDirection
            .Items.Clear()

            .Items.Insert(0, "Negative")
            .Items.Insert(1, "Positive")

            .SelectedIndex = 1
        End With
    End Sub
    Private Sub FrmMoveMotorAndWaitForDone_Closing( _
    ByVal eventSender As System.Object, _
    ByVal eventArgs As System.ComponentModel.CancelEventArgs) _
    Handles MyBase.Closing
        Call EndMain()
    End Sub
    Private Sub CmdExampleRun_Click( _
    ByVal eventSender As System.Object, _
    ByVal eventArgs As System.EventArgs) _
    Handles CmdExampleRun.Click
        Dim MotorNum As String
        Dim Distance As String
        Dim VxmCommand As String
        With Me
            ' Index 0 to 3 maps to motor "1" to "4". Str puts a leading space before positive
            ' numbers, and Trim removes it.
            MotorNum = Trim(Str(.CmbMotorNum.SelectedIndex + 1))

            ' The direction comes only from CmbDirection. For example, "-250" with Negative
            ' becomes "F,PM-0,I1M-250,". Text that Val cannot read becomes 0.
            .TxtDistance.Text = Replace(.TxtDistance.Text, "-", "")
            ' Strip the negative sign if the 'Val' function detects it
            Distance = Trim(Str(Val(.TxtDistance.Text)))

            Select Case .CmbDirection.SelectedIndex
                Case 0		'Negative
                    VxmCommand = "F,PM-0,I" & MotorNum & "M-" & Distance & ","
                Case 1       'Positive
                    VxmCommand = "F,PM-0,I" & MotorNum & "M" & Distance & ","
            End Select
           
            .TxtCommandsSent.Text = VxmFilter.AutoFormatCommands(VxmCommand, 1)

            ' The formatted text is read back from the box, so exactly what is shown gets sent.
            VxmCommand = .TxtCommandsSent.Text
        End With

        With VXM
            ' The controller is brought online before commands are sent, and the program finishes
            ' before it goes offline and the port closes.
            Call .PortOpen(1, 9600)
            Call .BringOnline()
            Call .SendCommandsToPort(VxmCommand)
            Call .RunVxmProgramAndWaitForFinish(1)
            Call .BringOffline()
            Call .PortClose()
        End With
    End Sub
End Class
