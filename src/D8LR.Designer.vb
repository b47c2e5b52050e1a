<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class D8LR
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
	Public WithEvents option0R As System.Windows.Forms.PictureBox
	Public WithEvents option1R As System.Windows.Forms.PictureBox
	Public WithEvents option2R As System.Windows.Forms.PictureBox
	Public WithEvents option3R As System.Windows.Forms.PictureBox
	Public WithEvents option4R As System.Windows.Forms.PictureBox
	Public WithEvents option5R As System.Windows.Forms.PictureBox
	Public WithEvents option6R As System.Windows.Forms.PictureBox
	Public WithEvents option7R As System.Windows.Forms.PictureBox
	Public WithEvents FrameR As System.Windows.Forms.GroupBox
	Public WithEvents Default_Button As System.Windows.Forms.Button
	Public WithEvents Write_Button As System.Windows.Forms.Button
	Public WithEvents option0L As System.Windows.Forms.PictureBox
	Public WithEvents option1L As System.Windows.Forms.PictureBox
	Public WithEvents option2L As System.Windows.Forms.PictureBox
	Public WithEvents option3L As System.Windows.Forms.PictureBox
	Public WithEvents option4L As System.Windows.Forms.PictureBox
	Public WithEvents option5L As System.Windows.Forms.PictureBox
	Public WithEvents option6L As System.Windows.Forms.PictureBox
	Public WithEvents option7L As System.Windows.Forms.PictureBox
	Public WithEvents FrameL As System.Windows.Forms.GroupBox
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label0 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FrameR = New System.Windows.Forms.GroupBox()
        Me.option0R = New System.Windows.Forms.PictureBox()
        Me.option1R = New System.Windows.Forms.PictureBox()
        Me.option2R = New System.Windows.Forms.PictureBox()
        Me.option3R = New System.Windows.Forms.PictureBox()
        Me.option4R = New System.Windows.Forms.PictureBox()
        Me.option5R = New System.Windows.Forms.PictureBox()
        Me.option6R = New System.Windows.Forms.PictureBox()
        Me.option7R = New System.Windows.Forms.PictureBox()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Default_Button = New System.Windows.Forms.Button()
        Me.Write_Button = New System.Windows.Forms.Button()
        Me.FrameL = New System.Windows.Forms.GroupBox()
        Me.option0L = New System.Windows.Forms.PictureBox()
        Me.option1L = New System.Windows.Forms.PictureBox()
        Me.option2L = New System.Windows.Forms.PictureBox()
        Me.option3L = New System.Windows.Forms.PictureBox()
        Me.option4L = New System.Windows.Forms.PictureBox()
        Me.option5L = New System.Windows.Forms.PictureBox()
        Me.option6L = New System.Windows.Forms.PictureBox()
        Me.option7L = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label0 = New System.Windows.Forms.Label()
        Me.FrameR.SuspendLayout()
        CType(Me.option0R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.option1R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.option2R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.option3R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.option4R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.option5R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.option6R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.option7R, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.FrameL.SuspendLayout()
        CType(Me.option0L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.option1L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.option2L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.option3L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.option4L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.option5L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.option6L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.option7L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FrameR
        '
        Me.FrameR.BackColor = System.Drawing.SystemColors.Control
        Me.FrameR.Controls.Add(Me.option0R)
        Me.FrameR.Controls.Add(Me.option1R)
        Me.FrameR.Controls.Add(Me.option2R)
        Me.FrameR.Controls.Add(Me.option3R)
        Me.FrameR.Controls.Add(Me.option4R)
        Me.FrameR.Controls.Add(Me.option5R)
        Me.FrameR.Controls.Add(Me.option6R)
        Me.FrameR.Controls.Add(Me.option7R)
        Me.FrameR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameR.Location = New System.Drawing.Point(248, 40)
        Me.FrameR.Name = "FrameR"
        Me.FrameR.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameR.Size = New System.Drawing.Size(89, 233)
        Me.FrameR.TabIndex = 10
        Me.FrameR.TabStop = False
        Me.FrameR.Text = "FrameR"
        '
        'option0R
        '
        Me.option0R.BackColor = System.Drawing.SystemColors.Control
        Me.option0R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option0R.Cursor = System.Windows.Forms.Cursors.Default
        Me.option0R.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option0R.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option0R.Location = New System.Drawing.Point(16, 32)
        Me.option0R.Name = "option0R"
        Me.option0R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option0R.Size = New System.Drawing.Size(17, 17)
        Me.option0R.TabIndex = 26
        '
        'option1R
        '
        Me.option1R.BackColor = System.Drawing.SystemColors.Control
        Me.option1R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option1R.Cursor = System.Windows.Forms.Cursors.Default
        Me.option1R.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option1R.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option1R.Location = New System.Drawing.Point(16, 56)
        Me.option1R.Name = "option1R"
        Me.option1R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option1R.Size = New System.Drawing.Size(17, 17)
        Me.option1R.TabIndex = 25
        '
        'option2R
        '
        Me.option2R.BackColor = System.Drawing.SystemColors.Control
        Me.option2R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option2R.Cursor = System.Windows.Forms.Cursors.Default
        Me.option2R.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option2R.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option2R.Location = New System.Drawing.Point(16, 80)
        Me.option2R.Name = "option2R"
        Me.option2R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option2R.Size = New System.Drawing.Size(17, 17)
        Me.option2R.TabIndex = 24
        '
        'option3R
        '
        Me.option3R.BackColor = System.Drawing.SystemColors.Control
        Me.option3R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option3R.Cursor = System.Windows.Forms.Cursors.Default
        Me.option3R.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option3R.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option3R.Location = New System.Drawing.Point(16, 104)
        Me.option3R.Name = "option3R"
        Me.option3R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option3R.Size = New System.Drawing.Size(17, 17)
        Me.option3R.TabIndex = 23
        '
        'option4R
        '
        Me.option4R.BackColor = System.Drawing.SystemColors.Control
        Me.option4R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option4R.Cursor = System.Windows.Forms.Cursors.Default
        Me.option4R.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option4R.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option4R.Location = New System.Drawing.Point(16, 128)
        Me.option4R.Name = "option4R"
        Me.option4R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option4R.Size = New System.Drawing.Size(17, 17)
        Me.option4R.TabIndex = 22
        '
        'option5R
        '
        Me.option5R.BackColor = System.Drawing.SystemColors.Control
        Me.option5R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option5R.Cursor = System.Windows.Forms.Cursors.Default
        Me.option5R.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option5R.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option5R.Location = New System.Drawing.Point(16, 152)
        Me.option5R.Name = "option5R"
        Me.option5R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option5R.Size = New System.Drawing.Size(17, 17)
        Me.option5R.TabIndex = 21
        '
        'option6R
        '
        Me.option6R.BackColor = System.Drawing.SystemColors.Control
        Me.option6R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option6R.Cursor = System.Windows.Forms.Cursors.Default
        Me.option6R.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option6R.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option6R.Location = New System.Drawing.Point(16, 176)
        Me.option6R.Name = "option6R"
        Me.option6R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option6R.Size = New System.Drawing.Size(17, 17)
        Me.option6R.TabIndex = 20
        '
        'option7R
        '
        Me.option7R.BackColor = System.Drawing.SystemColors.Control
        Me.option7R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option7R.Cursor = System.Windows.Forms.Cursors.Default
        Me.option7R.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option7R.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option7R.Location = New System.Drawing.Point(16, 200)
        Me.option7R.Name = "option7R"
        Me.option7R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option7R.Size = New System.Drawing.Size(17, 17)
        Me.option7R.TabIndex = 12
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Default_Button)
        Me.Frame1.Controls.Add(Me.Write_Button)
        Me.Frame1.Controls.Add(Me.FrameL)
        Me.Frame1.Controls.Add(Me.Label8)
        Me.Frame1.Controls.Add(Me.Label7)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.Label0)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(40, 16)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(385, 329)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Frame1"
        '
        'Default_Button
        '
        Me.Default_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Default_Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Default_Button.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Default_Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Default_Button.Location = New System.Drawing.Point(320, 240)
        Me.Default_Button.Name = "Default_Button"
        Me.Default_Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Default_Button.Size = New System.Drawing.Size(49, 25)
        Me.Default_Button.TabIndex = 28
        Me.Default_Button.Text = "Default"
        Me.Default_Button.UseVisualStyleBackColor = False
        '
        'Write_Button
        '
        Me.Write_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Write_Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Write_Button.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Write_Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Write_Button.Location = New System.Drawing.Point(320, 288)
        Me.Write_Button.Name = "Write_Button"
        Me.Write_Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Write_Button.Size = New System.Drawing.Size(49, 25)
        Me.Write_Button.TabIndex = 27
        Me.Write_Button.Text = "Write"
        Me.Write_Button.UseVisualStyleBackColor = False
        '
        'FrameL
        '
        Me.FrameL.BackColor = System.Drawing.SystemColors.Control
        Me.FrameL.Controls.Add(Me.option0L)
        Me.FrameL.Controls.Add(Me.option1L)
        Me.FrameL.Controls.Add(Me.option2L)
        Me.FrameL.Controls.Add(Me.option3L)
        Me.FrameL.Controls.Add(Me.option4L)
        Me.FrameL.Controls.Add(Me.option5L)
        Me.FrameL.Controls.Add(Me.option6L)
        Me.FrameL.Controls.Add(Me.option7L)
        Me.FrameL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameL.Location = New System.Drawing.Point(112, 24)
        Me.FrameL.Name = "FrameL"
        Me.FrameL.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameL.Size = New System.Drawing.Size(89, 233)
        Me.FrameL.TabIndex = 2
        Me.FrameL.TabStop = False
        Me.FrameL.Text = "FrameL"
        '
        'option0L
        '
        Me.option0L.BackColor = System.Drawing.SystemColors.Control
        Me.option0L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option0L.Cursor = System.Windows.Forms.Cursors.Default
        Me.option0L.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option0L.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option0L.Location = New System.Drawing.Point(16, 32)
        Me.option0L.Name = "option0L"
        Me.option0L.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option0L.Size = New System.Drawing.Size(17, 17)
        Me.option0L.TabIndex = 19
        '
        'option1L
        '
        Me.option1L.BackColor = System.Drawing.SystemColors.Control
        Me.option1L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option1L.Cursor = System.Windows.Forms.Cursors.Default
        Me.option1L.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option1L.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option1L.Location = New System.Drawing.Point(16, 56)
        Me.option1L.Name = "option1L"
        Me.option1L.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option1L.Size = New System.Drawing.Size(17, 17)
        Me.option1L.TabIndex = 18
        '
        'option2L
        '
        Me.option2L.BackColor = System.Drawing.SystemColors.Control
        Me.option2L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option2L.Cursor = System.Windows.Forms.Cursors.Default
        Me.option2L.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option2L.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option2L.Location = New System.Drawing.Point(16, 80)
        Me.option2L.Name = "option2L"
        Me.option2L.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option2L.Size = New System.Drawing.Size(17, 17)
        Me.option2L.TabIndex = 17
        '
        'option3L
        '
        Me.option3L.BackColor = System.Drawing.SystemColors.Control
        Me.option3L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option3L.Cursor = System.Windows.Forms.Cursors.Default
        Me.option3L.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option3L.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option3L.Location = New System.Drawing.Point(16, 104)
        Me.option3L.Name = "option3L"
        Me.option3L.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option3L.Size = New System.Drawing.Size(17, 17)
        Me.option3L.TabIndex = 16
        '
        'option4L
        '
        Me.option4L.BackColor = System.Drawing.SystemColors.Control
        Me.option4L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option4L.Cursor = System.Windows.Forms.Cursors.Default
        Me.option4L.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option4L.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option4L.Location = New System.Drawing.Point(16, 128)
        Me.option4L.Name = "option4L"
        Me.option4L.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option4L.Size = New System.Drawing.Size(17, 17)
        Me.option4L.TabIndex = 15
        '
        'option5L
        '
        Me.option5L.BackColor = System.Drawing.SystemColors.Control
        Me.option5L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option5L.Cursor = System.Windows.Forms.Cursors.Default
        Me.option5L.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option5L.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option5L.Location = New System.Drawing.Point(16, 152)
        Me.option5L.Name = "option5L"
        Me.option5L.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option5L.Size = New System.Drawing.Size(17, 17)
        Me.option5L.TabIndex = 14
        '
        'option6L
        '
        Me.option6L.BackColor = System.Drawing.SystemColors.Control
        Me.option6L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option6L.Cursor = System.Windows.Forms.Cursors.Default
        Me.option6L.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option6L.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option6L.Location = New System.Drawing.Point(16, 176)
        Me.option6L.Name = "option6L"
        Me.option6L.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option6L.Size = New System.Drawing.Size(17, 17)
        Me.option6L.TabIndex = 13
        '
        'option7L
        '
        Me.option7L.BackColor = System.Drawing.SystemColors.Control
        Me.option7L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.option7L.Cursor = System.Windows.Forms.Cursors.Default
        Me.option7L.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option7L.ForeColor = System.Drawing.SystemColors.ControlText
        Me.option7L.Location = New System.Drawing.Point(16, 200)
        Me.option7L.Name = "option7L"
        Me.option7L.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.option7L.Size = New System.Drawing.Size(17, 17)
        Me.option7L.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(48, 296)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(249, 17)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Click on the ""Write"" button to update the data."
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(16, 224)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(89, 17)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Label7"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(16, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(89, 17)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Label6"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(16, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(89, 17)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Label5"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(89, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Label4"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(16, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(89, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(16, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(89, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(89, 17)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Label1"
        '
        'Label0
        '
        Me.Label0.BackColor = System.Drawing.SystemColors.Control
        Me.Label0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label0.Location = New System.Drawing.Point(16, 56)
        Me.Label0.Name = "Label0"
        Me.Label0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label0.Size = New System.Drawing.Size(89, 17)
        Me.Label0.TabIndex = 1
        Me.Label0.Text = "Label0"
        '
        'D8LR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(510, 397)
        Me.Controls.Add(Me.FrameR)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(292, 190)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "D8LR"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "User Dialog Box"
        Me.FrameR.ResumeLayout(False)
        CType(Me.option0R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.option1R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.option2R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.option3R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.option4R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.option5R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.option6R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.option7R, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.FrameL.ResumeLayout(False)
        CType(Me.option0L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.option1L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.option2L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.option3L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.option4L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.option5L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.option6L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.option7L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
