Partial Class Form1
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
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Command1 = New System.Windows.Forms.Button
        Me.txtn = New System.Windows.Forms.TextBox
        Me.txtt = New System.Windows.Forms.TextBox
        Me.txtg = New System.Windows.Forms.TextBox
        Me.txtr = New System.Windows.Forms.TextBox
        Me.txth = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(152, 63)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(161, 37)
        Me.Command1.TabIndex = 2
        Me.Command1.Text = "Calculate Pay"
        '
        'txtn
        '
        Me.txtn.AcceptsReturn = True
        Me.txtn.AutoSize = False
        Me.txtn.BackColor = System.Drawing.SystemColors.Window
        Me.txtn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtn.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtn.Location = New System.Drawing.Point(152, 360)
        Me.txtn.MaxLength = 0
        Me.txtn.Multiline = True
        Me.txtn.Name = "txtn"
        Me.txtn.ReadOnly = True
        Me.txtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtn.Size = New System.Drawing.Size(161, 28)
        Me.txtn.TabIndex = 4
        Me.txtn.Text = ""
        Me.txtn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtt
        '
        Me.txtt.AcceptsReturn = True
        Me.txtt.AutoSize = False
        Me.txtt.BackColor = System.Drawing.SystemColors.Window
        Me.txtt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtt.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtt.Location = New System.Drawing.Point(152, 306)
        Me.txtt.MaxLength = 0
        Me.txtt.Multiline = True
        Me.txtt.Name = "txtt"
        Me.txtt.ReadOnly = True
        Me.txtt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtt.Size = New System.Drawing.Size(161, 28)
        Me.txtt.TabIndex = 3
        Me.txtt.Text = ""
        Me.txtt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtg
        '
        Me.txtg.AcceptsReturn = True
        Me.txtg.AutoSize = False
        Me.txtg.BackColor = System.Drawing.SystemColors.Window
        Me.txtg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtg.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtg.Location = New System.Drawing.Point(152, 252)
        Me.txtg.MaxLength = 0
        Me.txtg.Multiline = True
        Me.txtg.Name = "txtg"
        Me.txtg.ReadOnly = True
        Me.txtg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtg.Size = New System.Drawing.Size(161, 28)
        Me.txtg.TabIndex = 2
        Me.txtg.Text = ""
        Me.txtg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtr
        '
        Me.txtr.AcceptsReturn = True
        Me.txtr.AutoSize = False
        Me.txtr.BackColor = System.Drawing.SystemColors.Window
        Me.txtr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtr.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtr.Location = New System.Drawing.Point(152, 198)
        Me.txtr.MaxLength = 0
        Me.txtr.Multiline = True
        Me.txtr.Name = "txtr"
        Me.txtr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtr.Size = New System.Drawing.Size(161, 28)
        Me.txtr.TabIndex = 1
        Me.txtr.Text = ""
        Me.txtr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txth
        '
        Me.txth.AcceptsReturn = True
        Me.txth.AutoSize = False
        Me.txth.BackColor = System.Drawing.SystemColors.Window
        Me.txth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txth.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txth.Location = New System.Drawing.Point(152, 144)
        Me.txth.MaxLength = 0
        Me.txth.Multiline = True
        Me.txth.Name = "txth"
        Me.txth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txth.Size = New System.Drawing.Size(161, 28)
        Me.txth.TabIndex = 0
        Me.txth.Text = ""
        Me.txth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(24, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(313, 28)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Payroll with overtime and 20% tax"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(32, 360)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(81, 28)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Net Pay"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(32, 306)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(81, 28)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "20% tax"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(32, 252)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(81, 28)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Gross"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(32, 198)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(81, 28)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Rate"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(32, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(81, 28)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Hours"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(367, 417)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Command1, Me.txtn, Me.txtt, Me.txtg, Me.txtr, Me.txth, Me.Label6, Me.Label5, Me.Label4, Me.Label3, Me.Label2, Me.Label1})
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 24)
        Me.Name = "Form1"
        Me.Text = "Payroll with overtime"
        Me.ResumeLayout(False)

    End Sub
#End Region 
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents txtn As System.Windows.Forms.TextBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents txtt As System.Windows.Forms.TextBox
    Public WithEvents txtg As System.Windows.Forms.TextBox
    Public WithEvents txtr As System.Windows.Forms.TextBox
    Public WithEvents txth As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
End Class
