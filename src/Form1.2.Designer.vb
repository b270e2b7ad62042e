Partial Friend Class form1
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
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ToolTip1.Active = True
		Me.txtOut = New System.Windows.Forms.TextBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.cmdInsult = New System.Windows.Forms.Button
		Me.txtV = New System.Windows.Forms.TextBox
		Me.txtA = New System.Windows.Forms.TextBox
		Me.txtN = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Text = "Insult with correct article using the if statement"
        Me.ClientSize = New System.Drawing.Size(412, 392)
        Me.Location = New System.Drawing.Point(4, 24)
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
		Me.Name = "form1"
		Me.txtOut.AutoSize = False
        Me.txtOut.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOut.Size = New System.Drawing.Size(241, 78)
        Me.txtOut.Location = New System.Drawing.Point(136, 288)
        Me.txtOut.ReadOnly = True
        Me.txtOut.Multiline = True
		Me.txtOut.TabIndex = 9
		Me.txtOut.AcceptsReturn = True
		Me.txtOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtOut.BackColor = System.Drawing.SystemColors.Window
		Me.txtOut.CausesValidation = True
		Me.txtOut.Enabled = True
		Me.txtOut.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOut.HideSelection = True
		Me.txtOut.MaxLength = 0
		Me.txtOut.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOut.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtOut.TabStop = True
		Me.txtOut.Visible = True
		Me.txtOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtOut.Name = "txtOut"
		Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Command1.Text = "Stop"
        Me.Command1.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.Size = New System.Drawing.Size(105, 37)
        Me.Command1.Location = New System.Drawing.Point(272, 18)
		Me.Command1.TabIndex = 8
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.CausesValidation = True
		Me.Command1.Enabled = True
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.TabStop = True
		Me.Command1.Name = "Command1"
		Me.cmdInsult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdInsult.Text = "Do It"
        Me.cmdInsult.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInsult.Size = New System.Drawing.Size(105, 37)
        Me.cmdInsult.Location = New System.Drawing.Point(136, 18)
		Me.cmdInsult.TabIndex = 7
		Me.cmdInsult.BackColor = System.Drawing.SystemColors.Control
		Me.cmdInsult.CausesValidation = True
		Me.cmdInsult.Enabled = True
		Me.cmdInsult.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdInsult.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdInsult.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdInsult.TabStop = True
		Me.cmdInsult.Name = "cmdInsult"
		Me.txtV.AutoSize = False
        Me.txtV.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtV.Size = New System.Drawing.Size(241, 33)
        Me.txtV.Location = New System.Drawing.Point(136, 207)
		Me.txtV.TabIndex = 6
		Me.txtV.AcceptsReturn = True
		Me.txtV.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtV.BackColor = System.Drawing.SystemColors.Window
		Me.txtV.CausesValidation = True
		Me.txtV.Enabled = True
		Me.txtV.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtV.HideSelection = True
		Me.txtV.ReadOnly = False
		Me.txtV.MaxLength = 0
		Me.txtV.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtV.MultiLine = False
		Me.txtV.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtV.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtV.TabStop = True
		Me.txtV.Visible = True
		Me.txtV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtV.Name = "txtV"
		Me.txtA.AutoSize = False
        Me.txtA.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA.Size = New System.Drawing.Size(241, 33)
        Me.txtA.Location = New System.Drawing.Point(136, 144)
		Me.txtA.TabIndex = 5
		Me.txtA.AcceptsReturn = True
		Me.txtA.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtA.BackColor = System.Drawing.SystemColors.Window
		Me.txtA.CausesValidation = True
		Me.txtA.Enabled = True
		Me.txtA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtA.HideSelection = True
		Me.txtA.ReadOnly = False
		Me.txtA.MaxLength = 0
		Me.txtA.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtA.MultiLine = False
		Me.txtA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtA.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtA.TabStop = True
		Me.txtA.Visible = True
		Me.txtA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtA.Name = "txtA"
		Me.txtN.AutoSize = False
        Me.txtN.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtN.Size = New System.Drawing.Size(241, 33)
        Me.txtN.Location = New System.Drawing.Point(136, 81)
		Me.txtN.TabIndex = 4
		Me.txtN.AcceptsReturn = True
		Me.txtN.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtN.BackColor = System.Drawing.SystemColors.Window
		Me.txtN.CausesValidation = True
		Me.txtN.Enabled = True
		Me.txtN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtN.HideSelection = True
		Me.txtN.ReadOnly = False
		Me.txtN.MaxLength = 0
		Me.txtN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtN.MultiLine = False
		Me.txtN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtN.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtN.TabStop = True
		Me.txtN.Visible = True
		Me.txtN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtN.Name = "txtN"
		Me.Label4.Text = "Insult:"
        Me.Label4.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Size = New System.Drawing.Size(81, 28)
        Me.Label4.Location = New System.Drawing.Point(16, 288)
		Me.Label4.TabIndex = 3
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Enabled = True
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.UseMnemonic = True
		Me.Label4.Visible = True
		Me.Label4.AutoSize = False
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label4.Name = "Label4"
		Me.Label3.Text = "Verb:"
        Me.Label3.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Size = New System.Drawing.Size(81, 28)
        Me.Label3.Location = New System.Drawing.Point(16, 207)
		Me.Label3.TabIndex = 2
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Enabled = True
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.UseMnemonic = True
		Me.Label3.Visible = True
		Me.Label3.AutoSize = False
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label3.Name = "Label3"
		Me.Label2.Text = "Adjective:"
        Me.Label2.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Size = New System.Drawing.Size(105, 28)
        Me.Label2.Location = New System.Drawing.Point(16, 144)
		Me.Label2.TabIndex = 1
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Enabled = True
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.UseMnemonic = True
		Me.Label2.Visible = True
		Me.Label2.AutoSize = False
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label2.Name = "Label2"
		Me.Label1.Text = "Noun:"
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Size = New System.Drawing.Size(81, 28)
        Me.Label1.Location = New System.Drawing.Point(16, 81)
		Me.Label1.TabIndex = 0
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Enabled = True
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label1.AutoSize = False
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Name = "Label1"
		Me.Controls.Add(txtOut)
		Me.Controls.Add(Command1)
		Me.Controls.Add(cmdInsult)
		Me.Controls.Add(txtV)
		Me.Controls.Add(txtA)
		Me.Controls.Add(txtN)
		Me.Controls.Add(Label4)
		Me.Controls.Add(Label3)
		Me.Controls.Add(Label2)
		Me.Controls.Add(Label1)
	End Sub
	Public WithEvents txtOut As System.Windows.Forms.TextBox
	Public WithEvents txtA As System.Windows.Forms.TextBox
	Public WithEvents txtV As System.Windows.Forms.TextBox
	Public WithEvents cmdInsult As System.Windows.Forms.Button
	Public WithEvents txtN As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
End Class
