<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class D8P1
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents Default_Button As System.Windows.Forms.Button
	Public WithEvents Write_Button As System.Windows.Forms.Button
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.Default_Button = New System.Windows.Forms.Button()
		Me.Write_Button = New System.Windows.Forms.Button()
		Me.List1 = New System.Windows.Forms.ListBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame1
		'
		Me.Frame1.Controls.Add(Me.Default_Button)
		Me.Frame1.Controls.Add(Me.Write_Button)
		Me.Frame1.Controls.Add(Me.List1)
		Me.Frame1.Controls.Add(Me.Label1)
		Me.Frame1.Location = New System.Drawing.Point(40, 40)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Size = New System.Drawing.Size(321, 209)
		Me.Frame1.TabIndex = 0
		Me.Frame1.Text = "Frame1"
		'
		'Default_Button
		'
		Me.Default_Button.Location = New System.Drawing.Point(256, 96)
		Me.Default_Button.Name = "Default_Button"
		Me.Default_Button.Size = New System.Drawing.Size(49, 25)
		Me.Default_Button.TabIndex = 3
		Me.Default_Button.Text = "Default"
		'
		'Write_Button
		'
		Me.Write_Button.Location = New System.Drawing.Point(256, 144)
		Me.Write_Button.Name = "Write_Button"
		Me.Write_Button.Size = New System.Drawing.Size(49, 25)
		Me.Write_Button.TabIndex = 2
		Me.Write_Button.Text = "Write"
		'
		'List1
		'
		Me.List1.Location = New System.Drawing.Point(16, 24)
		Me.List1.Name = "List1"
		Me.List1.Size = New System.Drawing.Size(217, 134)
		Me.List1.TabIndex = 1
		'
		'Label1
		'
		Me.Label1.ForeColor = System.Drawing.Color.Red
		Me.Label1.Location = New System.Drawing.Point(24, 176)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(273, 17)
		Me.Label1.TabIndex = 4
		Me.Label1.Text = "Click on the ""Write"" button to update the data."
		'
		'D8P1
		'
		Me.ClientSize = New System.Drawing.Size(400, 281)
		Me.Controls.Add(Me.Frame1)
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(324, 190)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "D8P1"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "D8P1"
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
