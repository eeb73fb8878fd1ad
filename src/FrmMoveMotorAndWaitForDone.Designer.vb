Partial Class FrmMoveMotorAndWaitForDone
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	Public WithEvents CmbDirection As System.Windows.Forms.ComboBox
	Public WithEvents TxtDistance As System.Windows.Forms.TextBox
	Public WithEvents CmbMotorNum As System.Windows.Forms.ComboBox
	Public WithEvents CmdExampleRun As System.Windows.Forms.Button
	Public WithEvents TxtCommandsSent As System.Windows.Forms.TextBox
	Public WithEvents LblDirection As System.Windows.Forms.Label
	Public WithEvents LblDistance As System.Windows.Forms.Label
	Public WithEvents LblMotorNum As System.Windows.Forms.Label
	Public WithEvents LblCommandsSent As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmMoveMotorAndWaitForDone))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.ToolTip1.Active = True
        Me.CmbDirection = New System.Windows.Forms.ComboBox
        Me.TxtDistance = New System.Windows.Forms.TextBox
        Me.CmbMotorNum = New System.Windows.Forms.ComboBox
        Me.CmdExampleRun = New System.Windows.Forms.Button
        Me.TxtCommandsSent = New System.Windows.Forms.TextBox
        Me.LblDirection = New System.Windows.Forms.Label
        Me.LblDistance = New System.Windows.Forms.Label
        Me.LblMotorNum = New System.Windows.Forms.Label
        Me.LblCommandsSent = New System.Windows.Forms.Label
        Me.Text = "Move Motor and Wait for Done"
        Me.ClientSize = New System.Drawing.Size(548, 492)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "FrmMoveMotorAndWaitForDone"
        CmbDirection.Size = New System.Drawing.Size(81, 21)
        CmbDirection.Location = New System.Drawing.Point(56, 72)
        CmbDirection.TabIndex = 7
        CmbDirection.Text = "Combo1"
        CmbDirection.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CmbDirection.BackColor = System.Drawing.SystemColors.Window
        CmbDirection.CausesValidation = True
        CmbDirection.Enabled = True
        CmbDirection.ForeColor = System.Drawing.SystemColors.WindowText
        CmbDirection.IntegralHeight = True
        CmbDirection.Cursor = System.Windows.Forms.Cursors.Default
        CmbDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        CmbDirection.Sorted = False
        CmbDirection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        CmbDirection.TabStop = True
        CmbDirection.Visible = True
        CmbDirection.Name = "CmbDirection"
        TxtDistance.AutoSize = False
        TxtDistance.Size = New System.Drawing.Size(49, 19)
        TxtDistance.Location = New System.Drawing.Point(56, 40)
        TxtDistance.TabIndex = 6
        TxtDistance.Text = "400"
        TxtDistance.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtDistance.AcceptsReturn = True
        TxtDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        TxtDistance.BackColor = System.Drawing.SystemColors.Window
        TxtDistance.CausesValidation = True
        TxtDistance.Enabled = True
        TxtDistance.ForeColor = System.Drawing.SystemColors.WindowText
        TxtDistance.HideSelection = True
        TxtDistance.ReadOnly = False
        TxtDistance.MaxLength = 0
        TxtDistance.Cursor = System.Windows.Forms.Cursors.IBeam
        TxtDistance.Multiline = False
        TxtDistance.RightToLeft = System.Windows.Forms.RightToLeft.No
        TxtDistance.ScrollBars = System.Windows.Forms.ScrollBars.None
        TxtDistance.TabStop = True
        TxtDistance.Visible = True
        TxtDistance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        TxtDistance.Name = "TxtDistance"
        CmbMotorNum.Size = New System.Drawing.Size(33, 21)
        CmbMotorNum.Location = New System.Drawing.Point(80, 8)
        CmbMotorNum.TabIndex = 3
        CmbMotorNum.Text = "Combo1"
        CmbMotorNum.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CmbMotorNum.BackColor = System.Drawing.SystemColors.Window
        CmbMotorNum.CausesValidation = True
        CmbMotorNum.Enabled = True
        CmbMotorNum.ForeColor = System.Drawing.SystemColors.WindowText
        CmbMotorNum.IntegralHeight = True
        CmbMotorNum.Cursor = System.Windows.Forms.Cursors.Default
        CmbMotorNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        CmbMotorNum.Sorted = False
        CmbMotorNum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        CmbMotorNum.TabStop = True
        CmbMotorNum.Visible = True
        CmbMotorNum.Name = "CmbMotorNum"
        CmdExampleRun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CmdExampleRun.Text = "Run Example"
        CmdExampleRun.Size = New System.Drawing.Size(105, 33)
        CmdExampleRun.Location = New System.Drawing.Point(128, 128)
        CmdExampleRun.TabIndex = 1
        CmdExampleRun.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CmdExampleRun.BackColor = System.Drawing.SystemColors.Control
        CmdExampleRun.CausesValidation = True
        CmdExampleRun.Enabled = True
        CmdExampleRun.ForeColor = System.Drawing.SystemColors.ControlText
        CmdExampleRun.Cursor = System.Windows.Forms.Cursors.Default
        CmdExampleRun.RightToLeft = System.Windows.Forms.RightToLeft.No
        CmdExampleRun.TabStop = True
        CmdExampleRun.Name = "CmdExampleRun"
        TxtCommandsSent.AutoSize = False
        TxtCommandsSent.Size = New System.Drawing.Size(369, 241)
        TxtCommandsSent.Location = New System.Drawing.Point(8, 208)
        TxtCommandsSent.Multiline = True
        TxtCommandsSent.ScrollBars = System.Windows.Forms.ScrollBars.Both
        TxtCommandsSent.WordWrap = False
        TxtCommandsSent.TabIndex = 0
        TxtCommandsSent.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCommandsSent.AcceptsReturn = True
        TxtCommandsSent.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        TxtCommandsSent.BackColor = System.Drawing.SystemColors.Window
        TxtCommandsSent.CausesValidation = True
        TxtCommandsSent.Enabled = True
        TxtCommandsSent.ForeColor = System.Drawing.SystemColors.WindowText
        TxtCommandsSent.HideSelection = True
        TxtCommandsSent.ReadOnly = False
        TxtCommandsSent.MaxLength = 0
        TxtCommandsSent.Cursor = System.Windows.Forms.Cursors.IBeam
        TxtCommandsSent.RightToLeft = System.Windows.Forms.RightToLeft.No
        TxtCommandsSent.TabStop = True
        TxtCommandsSent.Visible = True
        TxtCommandsSent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        TxtCommandsSent.Name = "TxtCommandsSent"
        LblDirection.Text = "Direction"
        LblDirection.Size = New System.Drawing.Size(49, 17)
        LblDirection.Location = New System.Drawing.Point(8, 72)
        LblDirection.TabIndex = 8
        LblDirection.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblDirection.TextAlign = System.Drawing.ContentAlignment.TopLeft
        LblDirection.BackColor = System.Drawing.SystemColors.Control
        LblDirection.Enabled = True
        LblDirection.ForeColor = System.Drawing.SystemColors.ControlText
        LblDirection.Cursor = System.Windows.Forms.Cursors.Default
        LblDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        LblDirection.UseMnemonic = True
        LblDirection.Visible = True
        LblDirection.AutoSize = False
        LblDirection.BorderStyle = System.Windows.Forms.BorderStyle.None
        LblDirection.Name = "LblDirection"
        LblDistance.Text = "Distance"
        LblDistance.Size = New System.Drawing.Size(49, 17)
        LblDistance.Location = New System.Drawing.Point(8, 40)
        LblDistance.TabIndex = 5
        LblDistance.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblDistance.TextAlign = System.Drawing.ContentAlignment.TopLeft
        LblDistance.BackColor = System.Drawing.SystemColors.Control
        LblDistance.Enabled = True
        LblDistance.ForeColor = System.Drawing.SystemColors.ControlText
        LblDistance.Cursor = System.Windows.Forms.Cursors.Default
        LblDistance.RightToLeft = System.Windows.Forms.RightToLeft.No
        LblDistance.UseMnemonic = True
        LblDistance.Visible = True
        LblDistance.AutoSize = False
        LblDistance.BorderStyle = System.Windows.Forms.BorderStyle.None
        LblDistance.Name = "LblDistance"
        LblMotorNum.Text = "Motor Number"
        LblMotorNum.Size = New System.Drawing.Size(81, 17)
        LblMotorNum.Location = New System.Drawing.Point(8, 8)
        LblMotorNum.TabIndex = 4
        LblMotorNum.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblMotorNum.TextAlign = System.Drawing.ContentAlignment.TopLeft
        LblMotorNum.BackColor = System.Drawing.SystemColors.Control
        LblMotorNum.Enabled = True
        LblMotorNum.ForeColor = System.Drawing.SystemColors.ControlText
        LblMotorNum.Cursor = System.Windows.Forms.Cursors.Default
        LblMotorNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        LblMotorNum.UseMnemonic = True
        LblMotorNum.Visible = True
        LblMotorNum.AutoSize = False
        LblMotorNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        LblMotorNum.Name = "LblMotorNum"
        LblCommandsSent.Text = "Commands Sent to VXM"
        LblCommandsSent.Size = New System.Drawing.Size(137, 17)
        LblCommandsSent.Location = New System.Drawing.Point(8, 192)
        LblCommandsSent.TabIndex = 2
        LblCommandsSent.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCommandsSent.TextAlign = System.Drawing.ContentAlignment.TopLeft
        LblCommandsSent.BackColor = System.Drawing.SystemColors.Control
        LblCommandsSent.Enabled = True
        LblCommandsSent.ForeColor = System.Drawing.SystemColors.ControlText
        LblCommandsSent.Cursor = System.Windows.Forms.Cursors.Default
        LblCommandsSent.RightToLeft = System.Windows.Forms.RightToLeft.No
        LblCommandsSent.UseMnemonic = True
        LblCommandsSent.Visible = True
        LblCommandsSent.AutoSize = False
        LblCommandsSent.BorderStyle = System.Windows.Forms.BorderStyle.None
        LblCommandsSent.Name = "LblCommandsSent"
        Me.Controls.Add(CmbDirection)
        Me.Controls.Add(TxtDistance)
        Me.Controls.Add(CmbMotorNum)
        Me.Controls.Add(CmdExampleRun)
        Me.Controls.Add(TxtCommandsSent)
        Me.Controls.Add(LblDirection)
        Me.Controls.Add(LblDistance)
        Me.Controls.Add(LblMotorNum)
        Me.Controls.Add(LblCommandsSent)
    End Sub
#End Region 
End Class
