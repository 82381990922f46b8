Partial Class frmTimeCompare
    Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	Friend WithEvents lblMinute As System.Windows.Forms.Label
	Friend WithEvents lblHour As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.cmdCompare = New System.Windows.Forms.Button
		Me.lblDescription = New System.Windows.Forms.Label
		Me.lblHour = New System.Windows.Forms.Label
		Me.lblMinute = New System.Windows.Forms.Label
		Me.txtMinute = New System.Windows.Forms.TextBox
		Me.txtHour = New System.Windows.Forms.TextBox
		Me.lblColon = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'cmdCompare
		'
		Me.cmdCompare.AutoSize = True
		Me.cmdCompare.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCompare.Location = New System.Drawing.Point(120, 16)
		Me.cmdCompare.Name = "cmdCompare"
		Me.cmdCompare.TabIndex = 2
		Me.cmdCompare.Text = "Compare"
		'
		'lblDescription
		'
		Me.lblDescription.Location = New System.Drawing.Point(8, 112)
		Me.lblDescription.Name = "lblDescription"
		Me.lblDescription.Size = New System.Drawing.Size(304, 136)
		Me.lblDescription.TabIndex = 1
		Me.lblDescription.Text = "This program will compare the current time with the time you specify.  It doesn't" & _
		" compare AM and PM, though.  If you can't find out how to do that, just reply to " & _
		"your thread asking for it.  Please don't screw with it unless you want it to puke" & _
		" all over you -I didn't program it to handle user stupidity. :p"
		'
		'lblHour
		'
		Me.lblHour.Location = New System.Drawing.Point(112, 56)
		Me.lblHour.Name = "lblHour"
		Me.lblHour.Size = New System.Drawing.Size(40, 23)
		Me.lblHour.TabIndex = 2
		Me.lblHour.Text = "Hour"
		'
		'lblMinute
		'
		Me.lblMinute.Location = New System.Drawing.Point(152, 56)
		Me.lblMinute.Name = "lblMinute"
		Me.lblMinute.Size = New System.Drawing.Size(56, 23)
		Me.lblMinute.TabIndex = 3
		Me.lblMinute.Text = "Minute"
		'
		'txtMinute
		'
		Me.txtMinute.Location = New System.Drawing.Point(160, 80)
		Me.txtMinute.Name = "txtMinute"
		Me.txtMinute.Size = New System.Drawing.Size(32, 23)
		Me.txtMinute.TabIndex = 1
		Me.txtMinute.Text = ""
		'
		'txtHour
		'
		Me.txtHour.Location = New System.Drawing.Point(112, 80)
		Me.txtHour.Name = "txtHour"
		Me.txtHour.Size = New System.Drawing.Size(32, 23)
		Me.txtHour.TabIndex = 0
		Me.txtHour.Text = ""
		'
		'lblColon
		'
		Me.lblColon.Location = New System.Drawing.Point(144, 80)
		Me.lblColon.Name = "lblColon"
		Me.lblColon.Size = New System.Drawing.Size(8, 23)
		Me.lblColon.TabIndex = 6
		Me.lblColon.Text = ":"
		'
		'frmTimeCompare
		'
		Me.AcceptButton = Me.cmdCompare
		Me.AutoScaleBaseSize = New System.Drawing.Size(7, 16)
		Me.ClientSize = New System.Drawing.Size(320, 250)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblColon, Me.txtHour, Me.txtMinute, Me.lblMinute, Me.lblHour, Me.lblDescription, Me.cmdCompare})
		Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Name = "frmTimeCompare"
		Me.Text = "Time Compare"
		Me.ResumeLayout(False)

	End Sub

    Friend WithEvents txtMinute As System.Windows.Forms.TextBox
    Friend WithEvents txtHour As System.Windows.Forms.TextBox
    Friend WithEvents lblColon As System.Windows.Forms.Label
    Friend WithEvents cmdCompare As System.Windows.Forms.Button
    Friend WithEvents lblDescription As System.Windows.Forms.Label
End Class
