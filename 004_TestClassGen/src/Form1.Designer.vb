Partial Class Form1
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
	Friend WithEvents txtXML As System.Windows.Forms.TextBox
	Friend WithEvents Button1 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.txtXML = New System.Windows.Forms.TextBox
		Me.Button1 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'txtXML
		'
		Me.txtXML.Dock = System.Windows.Forms.DockStyle.Left
		Me.txtXML.Location = New System.Drawing.Point(0, 0)
		Me.txtXML.Multiline = True
		Me.txtXML.Name = "txtXML"
		Me.txtXML.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtXML.Size = New System.Drawing.Size(408, 280)
		Me.txtXML.TabIndex = 1
		Me.txtXML.Text = ""
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(456, 216)
		Me.Button1.Name = "Button1"
		Me.Button1.TabIndex = 2
		Me.Button1.Text = "Button1"
		'
		'Form1
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(568, 280)
		Me.Controls.Add(Me.Button1)
		Me.Controls.Add(Me.txtXML)
		Me.Name = "Form1"
		Me.Text = "Form1"
		Me.ResumeLayout(False)

	End Sub

End Class
