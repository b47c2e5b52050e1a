Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class D8SL1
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Default_Button As System.Windows.Forms.Button
	Public WithEvents Write_Button As System.Windows.Forms.Button
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents HScroll1 As System.Windows.Forms.HScrollBar
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(D8SL1))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Default_Button = New System.Windows.Forms.Button()
        Me.Write_Button = New System.Windows.Forms.Button()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.HScroll1 = New System.Windows.Forms.HScrollBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        '
        'D8SL1
        '
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "D8SL1"
        Me.ClientSize = New System.Drawing.Size(400, 281)
        Me.Location = New System.Drawing.Point(324, 190)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "D8SL1"
        '
        'Frame1
        '
        Me.Frame1.Text = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(321, 209)
        Me.Frame1.Location = New System.Drawing.Point(40, 40)
        Me.Frame1.TabIndex = 0
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Enabled = True
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Visible = True
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.Name = "Frame1"
        '
        'Default_Button
        '
        Me.Default_Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Default_Button.Text = "Default"
        Me.Default_Button.Size = New System.Drawing.Size(49, 25)
        Me.Default_Button.Location = New System.Drawing.Point(256, 96)
        Me.Default_Button.TabIndex = 4
        Me.Default_Button.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Default_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Default_Button.CausesValidation = True
        Me.Default_Button.Enabled = True
        Me.Default_Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Default_Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Default_Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Default_Button.TabStop = True
        Me.Default_Button.Name = "Default_Button"
        '
        'Write_Button
        '
        Me.Write_Button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Write_Button.Text = "Write"
        Me.Write_Button.Size = New System.Drawing.Size(49, 25)
        Me.Write_Button.Location = New System.Drawing.Point(256, 144)
        Me.Write_Button.TabIndex = 3
        Me.Write_Button.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Write_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Write_Button.CausesValidation = True
        Me.Write_Button.Enabled = True
        Me.Write_Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Write_Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Write_Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Write_Button.TabStop = True
        Me.Write_Button.Name = "Write_Button"
        '
        'Text1
        '
        Me.Text1.AutoSize = False
        Me.Text1.Size = New System.Drawing.Size(41, 19)
        Me.Text1.Location = New System.Drawing.Point(80, 32)
        Me.Text1.ReadOnly = True
        Me.Text1.TabIndex = 2
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.AcceptsReturn = True
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.CausesValidation = True
        Me.Text1.Enabled = True
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.HideSelection = True
        Me.Text1.MaxLength = 0
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Multiline = False
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Text1.TabStop = True
        Me.Text1.Visible = True
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text1.Name = "Text1"
        '
        'HScroll1
        '
        Me.HScroll1.Size = New System.Drawing.Size(161, 17)
        Me.HScroll1.Location = New System.Drawing.Point(16, 72)
        Me.HScroll1.TabIndex = 1
        Me.HScroll1.CausesValidation = True
        Me.HScroll1.Enabled = True
        Me.HScroll1.LargeChange = 1
        Me.HScroll1.Maximum = 32767
        Me.HScroll1.Minimum = 0
        Me.HScroll1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScroll1.SmallChange = 1
        Me.HScroll1.TabStop = True
        Me.HScroll1.Value = 0
        Me.HScroll1.Visible = True
        Me.HScroll1.Name = "HScroll1"
        '
        'Label2
        '
        Me.Label2.Text = "Label2"
        Me.Label2.Size = New System.Drawing.Size(201, 17)
        Me.Label2.Location = New System.Drawing.Point(16, 112)
        Me.Label2.TabIndex = 6
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        '
        'Label1
        '
        Me.Label1.Text = "Click on the ""Write"" button to update the data."
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Size = New System.Drawing.Size(273, 17)
        Me.Label1.Location = New System.Drawing.Point(24, 176)
        Me.Label1.TabIndex = 5
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Enabled = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.UseMnemonic = True
        Me.Label1.Visible = True
        Me.Label1.AutoSize = False
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label1.Name = "Label1"
        Me.Controls.Add(Frame1)
        Me.Frame1.Controls.Add(Default_Button)
        Me.Frame1.Controls.Add(Write_Button)
        Me.Frame1.Controls.Add(Text1)
        Me.Frame1.Controls.Add(HScroll1)
        Me.Frame1.Controls.Add(Label2)
        Me.Frame1.Controls.Add(Label1)
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
