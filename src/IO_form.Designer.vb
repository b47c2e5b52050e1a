<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IO_form
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar_A = New System.Windows.Forms.ProgressBar()
        Me.Label_A_pcnt = New System.Windows.Forms.Label()
        Me.Label_A_pw = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label_E_pw = New System.Windows.Forms.Label()
        Me.Label_E_pcnt = New System.Windows.Forms.Label()
        Me.ProgressBar_E = New System.Windows.Forms.ProgressBar()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label_R_pw = New System.Windows.Forms.Label()
        Me.Label_R_pcnt = New System.Windows.Forms.Label()
        Me.ProgressBar_R = New System.Windows.Forms.ProgressBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label_P_pw = New System.Windows.Forms.Label()
        Me.Label_P_pcnt = New System.Windows.Forms.Label()
        Me.ProgressBar_P = New System.Windows.Forms.ProgressBar()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label_5_pw = New System.Windows.Forms.Label()
        Me.Label_5_pcnt = New System.Windows.Forms.Label()
        Me.ProgressBar_5 = New System.Windows.Forms.ProgressBar()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label_X_pw = New System.Windows.Forms.Label()
        Me.Label_X_pcnt = New System.Windows.Forms.Label()
        Me.ProgressBar_X = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProgressBar_Epfo = New System.Windows.Forms.ProgressBar()
        Me.Label_Epfo_pcnt = New System.Windows.Forms.Label()
        Me.Label_Epfo_pw = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ProgressBar_Afo = New System.Windows.Forms.ProgressBar()
        Me.Label_Afo_pcnt = New System.Windows.Forms.Label()
        Me.Label_Afo_pw = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ProgressBar_Efo = New System.Windows.Forms.ProgressBar()
        Me.Label_Efo_pcnt = New System.Windows.Forms.Label()
        Me.Label_Efo_pw = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ProgressBar_Pfo = New System.Windows.Forms.ProgressBar()
        Me.Label_Pfo_pcnt = New System.Windows.Forms.Label()
        Me.Label_Pfo_pw = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label_Pro_pw = New System.Windows.Forms.Label()
        Me.Label_Pro_pcnt = New System.Windows.Forms.Label()
        Me.ProgressBar_Pro = New System.Windows.Forms.ProgressBar()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label_Ero_pw = New System.Windows.Forms.Label()
        Me.Label_Ero_pcnt = New System.Windows.Forms.Label()
        Me.ProgressBar_Ero = New System.Windows.Forms.ProgressBar()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label_Aro_pw = New System.Windows.Forms.Label()
        Me.Label_Aro_pcnt = New System.Windows.Forms.Label()
        Me.ProgressBar_Aro = New System.Windows.Forms.ProgressBar()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label_Epro_pw = New System.Windows.Forms.Label()
        Me.Label_Epro_pcnt = New System.Windows.Forms.Label()
        Me.ProgressBar_Epro = New System.Windows.Forms.ProgressBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 250
        '
        'ProgressBar_A
        '
        Me.ProgressBar_A.Location = New System.Drawing.Point(116, 34)
        Me.ProgressBar_A.Maximum = 2100
        Me.ProgressBar_A.Minimum = 900
        Me.ProgressBar_A.Name = "ProgressBar_A"
        Me.ProgressBar_A.Size = New System.Drawing.Size(500, 10)
        Me.ProgressBar_A.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_A.TabIndex = 0
        Me.ProgressBar_A.Value = 900
        '
        'Label_A_pcnt
        '
        Me.Label_A_pcnt.AutoSize = True
        Me.Label_A_pcnt.Location = New System.Drawing.Point(78, 31)
        Me.Label_A_pcnt.Name = "Label_A_pcnt"
        Me.Label_A_pcnt.Size = New System.Drawing.Size(14, 13)
        Me.Label_A_pcnt.TabIndex = 1
        Me.Label_A_pcnt.Text = "0"
        '
        'Label_A_pw
        '
        Me.Label_A_pw.AutoSize = True
        Me.Label_A_pw.Location = New System.Drawing.Point(634, 31)
        Me.Label_A_pw.Name = "Label_A_pw"
        Me.Label_A_pw.Size = New System.Drawing.Size(14, 13)
        Me.Label_A_pw.TabIndex = 2
        Me.Label_A_pw.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "A"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "E"
        '
        'Label_E_pw
        '
        Me.Label_E_pw.AutoSize = True
        Me.Label_E_pw.Location = New System.Drawing.Point(634, 56)
        Me.Label_E_pw.Name = "Label_E_pw"
        Me.Label_E_pw.Size = New System.Drawing.Size(14, 13)
        Me.Label_E_pw.TabIndex = 6
        Me.Label_E_pw.Text = "0"
        '
        'Label_E_pcnt
        '
        Me.Label_E_pcnt.AutoSize = True
        Me.Label_E_pcnt.Location = New System.Drawing.Point(78, 56)
        Me.Label_E_pcnt.Name = "Label_E_pcnt"
        Me.Label_E_pcnt.Size = New System.Drawing.Size(14, 13)
        Me.Label_E_pcnt.TabIndex = 5
        Me.Label_E_pcnt.Text = "0"
        '
        'ProgressBar_E
        '
        Me.ProgressBar_E.Location = New System.Drawing.Point(116, 59)
        Me.ProgressBar_E.Maximum = 2100
        Me.ProgressBar_E.Minimum = 900
        Me.ProgressBar_E.Name = "ProgressBar_E"
        Me.ProgressBar_E.Size = New System.Drawing.Size(500, 10)
        Me.ProgressBar_E.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_E.TabIndex = 4
        Me.ProgressBar_E.Value = 900
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 16)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "R"
        '
        'Label_R_pw
        '
        Me.Label_R_pw.AutoSize = True
        Me.Label_R_pw.Location = New System.Drawing.Point(634, 81)
        Me.Label_R_pw.Name = "Label_R_pw"
        Me.Label_R_pw.Size = New System.Drawing.Size(14, 13)
        Me.Label_R_pw.TabIndex = 10
        Me.Label_R_pw.Text = "0"
        '
        'Label_R_pcnt
        '
        Me.Label_R_pcnt.AutoSize = True
        Me.Label_R_pcnt.Location = New System.Drawing.Point(78, 81)
        Me.Label_R_pcnt.Name = "Label_R_pcnt"
        Me.Label_R_pcnt.Size = New System.Drawing.Size(14, 13)
        Me.Label_R_pcnt.TabIndex = 9
        Me.Label_R_pcnt.Text = "0"
        '
        'ProgressBar_R
        '
        Me.ProgressBar_R.Location = New System.Drawing.Point(116, 84)
        Me.ProgressBar_R.Maximum = 2100
        Me.ProgressBar_R.Minimum = 900
        Me.ProgressBar_R.Name = "ProgressBar_R"
        Me.ProgressBar_R.Size = New System.Drawing.Size(500, 10)
        Me.ProgressBar_R.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_R.TabIndex = 8
        Me.ProgressBar_R.Value = 900
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(18, 16)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "P"
        '
        'Label_P_pw
        '
        Me.Label_P_pw.AutoSize = True
        Me.Label_P_pw.Location = New System.Drawing.Point(633, 106)
        Me.Label_P_pw.Name = "Label_P_pw"
        Me.Label_P_pw.Size = New System.Drawing.Size(14, 13)
        Me.Label_P_pw.TabIndex = 14
        Me.Label_P_pw.Text = "0"
        '
        'Label_P_pcnt
        '
        Me.Label_P_pcnt.AutoSize = True
        Me.Label_P_pcnt.Location = New System.Drawing.Point(78, 106)
        Me.Label_P_pcnt.Name = "Label_P_pcnt"
        Me.Label_P_pcnt.Size = New System.Drawing.Size(14, 13)
        Me.Label_P_pcnt.TabIndex = 13
        Me.Label_P_pcnt.Text = "0"
        '
        'ProgressBar_P
        '
        Me.ProgressBar_P.Location = New System.Drawing.Point(116, 109)
        Me.ProgressBar_P.Maximum = 2100
        Me.ProgressBar_P.Minimum = 900
        Me.ProgressBar_P.Name = "ProgressBar_P"
        Me.ProgressBar_P.Size = New System.Drawing.Size(500, 10)
        Me.ProgressBar_P.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_P.TabIndex = 12
        Me.ProgressBar_P.Value = 900
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(12, 128)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 16)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "5"
        '
        'Label_5_pw
        '
        Me.Label_5_pw.AutoSize = True
        Me.Label_5_pw.Location = New System.Drawing.Point(634, 131)
        Me.Label_5_pw.Name = "Label_5_pw"
        Me.Label_5_pw.Size = New System.Drawing.Size(14, 13)
        Me.Label_5_pw.TabIndex = 18
        Me.Label_5_pw.Text = "0"
        '
        'Label_5_pcnt
        '
        Me.Label_5_pcnt.AutoSize = True
        Me.Label_5_pcnt.Location = New System.Drawing.Point(78, 131)
        Me.Label_5_pcnt.Name = "Label_5_pcnt"
        Me.Label_5_pcnt.Size = New System.Drawing.Size(14, 13)
        Me.Label_5_pcnt.TabIndex = 17
        Me.Label_5_pcnt.Text = "0"
        '
        'ProgressBar_5
        '
        Me.ProgressBar_5.Location = New System.Drawing.Point(116, 134)
        Me.ProgressBar_5.Maximum = 2100
        Me.ProgressBar_5.Minimum = 900
        Me.ProgressBar_5.Name = "ProgressBar_5"
        Me.ProgressBar_5.Size = New System.Drawing.Size(500, 10)
        Me.ProgressBar_5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_5.TabIndex = 16
        Me.ProgressBar_5.Value = 900
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(13, 153)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 16)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "X"
        '
        'Label_X_pw
        '
        Me.Label_X_pw.AutoSize = True
        Me.Label_X_pw.Location = New System.Drawing.Point(633, 156)
        Me.Label_X_pw.Name = "Label_X_pw"
        Me.Label_X_pw.Size = New System.Drawing.Size(14, 13)
        Me.Label_X_pw.TabIndex = 22
        Me.Label_X_pw.Text = "0"
        '
        'Label_X_pcnt
        '
        Me.Label_X_pcnt.AutoSize = True
        Me.Label_X_pcnt.Location = New System.Drawing.Point(78, 159)
        Me.Label_X_pcnt.Name = "Label_X_pcnt"
        Me.Label_X_pcnt.Size = New System.Drawing.Size(14, 13)
        Me.Label_X_pcnt.TabIndex = 21
        Me.Label_X_pcnt.Text = "0"
        '
        'ProgressBar_X
        '
        Me.ProgressBar_X.Location = New System.Drawing.Point(116, 162)
        Me.ProgressBar_X.Maximum = 2100
        Me.ProgressBar_X.Minimum = 900
        Me.ProgressBar_X.Name = "ProgressBar_X"
        Me.ProgressBar_X.Size = New System.Drawing.Size(500, 10)
        Me.ProgressBar_X.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_X.TabIndex = 20
        Me.ProgressBar_X.Value = 900
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label_X_pw)
        Me.GroupBox1.Controls.Add(Me.Label_X_pcnt)
        Me.GroupBox1.Controls.Add(Me.ProgressBar_X)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label_5_pw)
        Me.GroupBox1.Controls.Add(Me.Label_5_pcnt)
        Me.GroupBox1.Controls.Add(Me.ProgressBar_5)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label_P_pw)
        Me.GroupBox1.Controls.Add(Me.Label_P_pcnt)
        Me.GroupBox1.Controls.Add(Me.ProgressBar_P)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label_R_pw)
        Me.GroupBox1.Controls.Add(Me.Label_R_pcnt)
        Me.GroupBox1.Controls.Add(Me.ProgressBar_R)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label_E_pw)
        Me.GroupBox1.Controls.Add(Me.Label_E_pcnt)
        Me.GroupBox1.Controls.Add(Me.ProgressBar_E)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label_A_pw)
        Me.GroupBox1.Controls.Add(Me.Label_A_pcnt)
        Me.GroupBox1.Controls.Add(Me.ProgressBar_A)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(24, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(691, 181)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Inputs"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(63, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Percent"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(603, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Microseconds"
        '
        'ProgressBar_Epfo
        '
        Me.ProgressBar_Epfo.ForeColor = System.Drawing.Color.Red
        Me.ProgressBar_Epfo.Location = New System.Drawing.Point(116, 34)
        Me.ProgressBar_Epfo.Maximum = 2100
        Me.ProgressBar_Epfo.Minimum = 900
        Me.ProgressBar_Epfo.Name = "ProgressBar_Epfo"
        Me.ProgressBar_Epfo.Size = New System.Drawing.Size(500, 10)
        Me.ProgressBar_Epfo.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_Epfo.TabIndex = 0
        Me.ProgressBar_Epfo.Value = 900
        '
        'Label_Epfo_pcnt
        '
        Me.Label_Epfo_pcnt.AutoSize = True
        Me.Label_Epfo_pcnt.Location = New System.Drawing.Point(78, 31)
        Me.Label_Epfo_pcnt.Name = "Label_Epfo_pcnt"
        Me.Label_Epfo_pcnt.Size = New System.Drawing.Size(14, 13)
        Me.Label_Epfo_pcnt.TabIndex = 1
        Me.Label_Epfo_pcnt.Text = "0"
        '
        'Label_Epfo_pw
        '
        Me.Label_Epfo_pw.AutoSize = True
        Me.Label_Epfo_pw.Location = New System.Drawing.Point(634, 31)
        Me.Label_Epfo_pw.Name = "Label_Epfo_pw"
        Me.Label_Epfo_pw.Size = New System.Drawing.Size(14, 13)
        Me.Label_Epfo_pw.TabIndex = 2
        Me.Label_Epfo_pw.Text = "0"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(12, 28)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(27, 16)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "Ep"
        '
        'ProgressBar_Afo
        '
        Me.ProgressBar_Afo.ForeColor = System.Drawing.Color.Red
        Me.ProgressBar_Afo.Location = New System.Drawing.Point(116, 59)
        Me.ProgressBar_Afo.Maximum = 2100
        Me.ProgressBar_Afo.Minimum = 900
        Me.ProgressBar_Afo.Name = "ProgressBar_Afo"
        Me.ProgressBar_Afo.Size = New System.Drawing.Size(500, 10)
        Me.ProgressBar_Afo.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_Afo.TabIndex = 4
        Me.ProgressBar_Afo.Value = 900
        '
        'Label_Afo_pcnt
        '
        Me.Label_Afo_pcnt.AutoSize = True
        Me.Label_Afo_pcnt.Location = New System.Drawing.Point(78, 56)
        Me.Label_Afo_pcnt.Name = "Label_Afo_pcnt"
        Me.Label_Afo_pcnt.Size = New System.Drawing.Size(14, 13)
        Me.Label_Afo_pcnt.TabIndex = 5
        Me.Label_Afo_pcnt.Text = "0"
        '
        'Label_Afo_pw
        '
        Me.Label_Afo_pw.AutoSize = True
        Me.Label_Afo_pw.Location = New System.Drawing.Point(634, 56)
        Me.Label_Afo_pw.Name = "Label_Afo_pw"
        Me.Label_Afo_pw.Size = New System.Drawing.Size(14, 13)
        Me.Label_Afo_pw.TabIndex = 6
        Me.Label_Afo_pw.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(12, 54)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(18, 16)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "A"
        '
        'ProgressBar_Efo
        '
        Me.ProgressBar_Efo.ForeColor = System.Drawing.Color.Red
        Me.ProgressBar_Efo.Location = New System.Drawing.Point(116, 84)
        Me.ProgressBar_Efo.Maximum = 2100
        Me.ProgressBar_Efo.Minimum = 900
        Me.ProgressBar_Efo.Name = "ProgressBar_Efo"
        Me.ProgressBar_Efo.Size = New System.Drawing.Size(500, 10)
        Me.ProgressBar_Efo.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_Efo.TabIndex = 8
        Me.ProgressBar_Efo.Value = 900
        '
        'Label_Efo_pcnt
        '
        Me.Label_Efo_pcnt.AutoSize = True
        Me.Label_Efo_pcnt.Location = New System.Drawing.Point(78, 81)
        Me.Label_Efo_pcnt.Name = "Label_Efo_pcnt"
        Me.Label_Efo_pcnt.Size = New System.Drawing.Size(14, 13)
        Me.Label_Efo_pcnt.TabIndex = 9
        Me.Label_Efo_pcnt.Text = "0"
        '
        'Label_Efo_pw
        '
        Me.Label_Efo_pw.AutoSize = True
        Me.Label_Efo_pw.Location = New System.Drawing.Point(634, 81)
        Me.Label_Efo_pw.Name = "Label_Efo_pw"
        Me.Label_Efo_pw.Size = New System.Drawing.Size(14, 13)
        Me.Label_Efo_pw.TabIndex = 10
        Me.Label_Efo_pw.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(13, 78)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(18, 16)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "E"
        '
        'ProgressBar_Pfo
        '
        Me.ProgressBar_Pfo.ForeColor = System.Drawing.Color.Red
        Me.ProgressBar_Pfo.Location = New System.Drawing.Point(116, 109)
        Me.ProgressBar_Pfo.Maximum = 2100
        Me.ProgressBar_Pfo.Minimum = 900
        Me.ProgressBar_Pfo.Name = "ProgressBar_Pfo"
        Me.ProgressBar_Pfo.Size = New System.Drawing.Size(500, 10)
        Me.ProgressBar_Pfo.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_Pfo.TabIndex = 12
        Me.ProgressBar_Pfo.Value = 900
        '
        'Label_Pfo_pcnt
        '
        Me.Label_Pfo_pcnt.AutoSize = True
        Me.Label_Pfo_pcnt.Location = New System.Drawing.Point(78, 106)
        Me.Label_Pfo_pcnt.Name = "Label_Pfo_pcnt"
        Me.Label_Pfo_pcnt.Size = New System.Drawing.Size(14, 13)
        Me.Label_Pfo_pcnt.TabIndex = 13
        Me.Label_Pfo_pcnt.Text = "0"
        '
        'Label_Pfo_pw
        '
        Me.Label_Pfo_pw.AutoSize = True
        Me.Label_Pfo_pw.Location = New System.Drawing.Point(633, 106)
        Me.Label_Pfo_pw.Name = "Label_Pfo_pw"
        Me.Label_Pfo_pw.Size = New System.Drawing.Size(14, 13)
        Me.Label_Pfo_pw.TabIndex = 14
        Me.Label_Pfo_pw.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(13, 104)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(18, 16)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "P"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label_Pfo_pw)
        Me.GroupBox2.Controls.Add(Me.Label_Pfo_pcnt)
        Me.GroupBox2.Controls.Add(Me.ProgressBar_Pfo)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label_Efo_pw)
        Me.GroupBox2.Controls.Add(Me.Label_Efo_pcnt)
        Me.GroupBox2.Controls.Add(Me.ProgressBar_Efo)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label_Afo_pw)
        Me.GroupBox2.Controls.Add(Me.Label_Afo_pcnt)
        Me.GroupBox2.Controls.Add(Me.ProgressBar_Afo)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label_Epfo_pw)
        Me.GroupBox2.Controls.Add(Me.Label_Epfo_pcnt)
        Me.GroupBox2.Controls.Add(Me.ProgressBar_Epfo)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(24, 208)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(691, 131)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Front Outputs"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label_Pro_pw)
        Me.GroupBox3.Controls.Add(Me.Label_Pro_pcnt)
        Me.GroupBox3.Controls.Add(Me.ProgressBar_Pro)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label_Ero_pw)
        Me.GroupBox3.Controls.Add(Me.Label_Ero_pcnt)
        Me.GroupBox3.Controls.Add(Me.ProgressBar_Ero)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label_Aro_pw)
        Me.GroupBox3.Controls.Add(Me.Label_Aro_pcnt)
        Me.GroupBox3.Controls.Add(Me.ProgressBar_Aro)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Label_Epro_pw)
        Me.GroupBox3.Controls.Add(Me.Label_Epro_pcnt)
        Me.GroupBox3.Controls.Add(Me.ProgressBar_Epro)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(24, 356)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(691, 151)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Rear Outputs"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(13, 104)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(18, 16)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "P"
        '
        'Label_Pro_pw
        '
        Me.Label_Pro_pw.AutoSize = True
        Me.Label_Pro_pw.Location = New System.Drawing.Point(633, 106)
        Me.Label_Pro_pw.Name = "Label_Pro_pw"
        Me.Label_Pro_pw.Size = New System.Drawing.Size(14, 13)
        Me.Label_Pro_pw.TabIndex = 14
        Me.Label_Pro_pw.Text = "0"
        '
        'Label_Pro_pcnt
        '
        Me.Label_Pro_pcnt.AutoSize = True
        Me.Label_Pro_pcnt.Location = New System.Drawing.Point(78, 106)
        Me.Label_Pro_pcnt.Name = "Label_Pro_pcnt"
        Me.Label_Pro_pcnt.Size = New System.Drawing.Size(14, 13)
        Me.Label_Pro_pcnt.TabIndex = 13
        Me.Label_Pro_pcnt.Text = "0"
        '
        'ProgressBar_Pro
        '
        Me.ProgressBar_Pro.ForeColor = System.Drawing.Color.Red
        Me.ProgressBar_Pro.Location = New System.Drawing.Point(116, 109)
        Me.ProgressBar_Pro.Maximum = 2100
        Me.ProgressBar_Pro.Minimum = 900
        Me.ProgressBar_Pro.Name = "ProgressBar_Pro"
        Me.ProgressBar_Pro.Size = New System.Drawing.Size(500, 10)
        Me.ProgressBar_Pro.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_Pro.TabIndex = 12
        Me.ProgressBar_Pro.Value = 900
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(13, 78)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(18, 16)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "E"
        '
        'Label_Ero_pw
        '
        Me.Label_Ero_pw.AutoSize = True
        Me.Label_Ero_pw.Location = New System.Drawing.Point(634, 81)
        Me.Label_Ero_pw.Name = "Label_Ero_pw"
        Me.Label_Ero_pw.Size = New System.Drawing.Size(14, 13)
        Me.Label_Ero_pw.TabIndex = 10
        Me.Label_Ero_pw.Text = "0"
        '
        'Label_Ero_pcnt
        '
        Me.Label_Ero_pcnt.AutoSize = True
        Me.Label_Ero_pcnt.Location = New System.Drawing.Point(78, 81)
        Me.Label_Ero_pcnt.Name = "Label_Ero_pcnt"
        Me.Label_Ero_pcnt.Size = New System.Drawing.Size(14, 13)
        Me.Label_Ero_pcnt.TabIndex = 9
        Me.Label_Ero_pcnt.Text = "0"
        '
        'ProgressBar_Ero
        '
        Me.ProgressBar_Ero.ForeColor = System.Drawing.Color.Red
        Me.ProgressBar_Ero.Location = New System.Drawing.Point(116, 84)
        Me.ProgressBar_Ero.Maximum = 2100
        Me.ProgressBar_Ero.Minimum = 900
        Me.ProgressBar_Ero.Name = "ProgressBar_Ero"
        Me.ProgressBar_Ero.Size = New System.Drawing.Size(500, 10)
        Me.ProgressBar_Ero.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_Ero.TabIndex = 8
        Me.ProgressBar_Ero.Value = 900
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(12, 54)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(18, 16)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "A"
        '
        'Label_Aro_pw
        '
        Me.Label_Aro_pw.AutoSize = True
        Me.Label_Aro_pw.Location = New System.Drawing.Point(634, 56)
        Me.Label_Aro_pw.Name = "Label_Aro_pw"
        Me.Label_Aro_pw.Size = New System.Drawing.Size(14, 13)
        Me.Label_Aro_pw.TabIndex = 6
        Me.Label_Aro_pw.Text = "0"
        '
        'Label_Aro_pcnt
        '
        Me.Label_Aro_pcnt.AutoSize = True
        Me.Label_Aro_pcnt.Location = New System.Drawing.Point(78, 56)
        Me.Label_Aro_pcnt.Name = "Label_Aro_pcnt"
        Me.Label_Aro_pcnt.Size = New System.Drawing.Size(14, 13)
        Me.Label_Aro_pcnt.TabIndex = 5
        Me.Label_Aro_pcnt.Text = "0"
        '
        'ProgressBar_Aro
        '
        Me.ProgressBar_Aro.ForeColor = System.Drawing.Color.Red
        Me.ProgressBar_Aro.Location = New System.Drawing.Point(116, 59)
        Me.ProgressBar_Aro.Maximum = 2100
        Me.ProgressBar_Aro.Minimum = 900
        Me.ProgressBar_Aro.Name = "ProgressBar_Aro"
        Me.ProgressBar_Aro.Size = New System.Drawing.Size(500, 10)
        Me.ProgressBar_Aro.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_Aro.TabIndex = 4
        Me.ProgressBar_Aro.Value = 900
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(12, 28)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(27, 16)
        Me.Label40.TabIndex = 3
        Me.Label40.Text = "Ep"
        '
        'Label_Epro_pw
        '
        Me.Label_Epro_pw.AutoSize = True
        Me.Label_Epro_pw.Location = New System.Drawing.Point(634, 31)
        Me.Label_Epro_pw.Name = "Label_Epro_pw"
        Me.Label_Epro_pw.Size = New System.Drawing.Size(14, 13)
        Me.Label_Epro_pw.TabIndex = 2
        Me.Label_Epro_pw.Text = "0"
        '
        'Label_Epro_pcnt
        '
        Me.Label_Epro_pcnt.AutoSize = True
        Me.Label_Epro_pcnt.Location = New System.Drawing.Point(78, 31)
        Me.Label_Epro_pcnt.Name = "Label_Epro_pcnt"
        Me.Label_Epro_pcnt.Size = New System.Drawing.Size(14, 13)
        Me.Label_Epro_pcnt.TabIndex = 1
        Me.Label_Epro_pcnt.Text = "0"
        '
        'ProgressBar_Epro
        '
        Me.ProgressBar_Epro.ForeColor = System.Drawing.Color.Red
        Me.ProgressBar_Epro.Location = New System.Drawing.Point(116, 34)
        Me.ProgressBar_Epro.Maximum = 2100
        Me.ProgressBar_Epro.Minimum = 900
        Me.ProgressBar_Epro.Name = "ProgressBar_Epro"
        Me.ProgressBar_Epro.Size = New System.Drawing.Size(500, 10)
        Me.ProgressBar_Epro.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_Epro.TabIndex = 0
        Me.ProgressBar_Epro.Value = 900
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(113, 130)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "900 us"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(564, 130)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "2100 us"
        '
        'IO_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(734, 519)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "IO_form"
        Me.Text = "RT Monitor"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ProgressBar_A As System.Windows.Forms.ProgressBar
    Friend WithEvents Label_A_pcnt As System.Windows.Forms.Label
    Friend WithEvents Label_A_pw As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label_E_pw As System.Windows.Forms.Label
    Friend WithEvents Label_E_pcnt As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_E As System.Windows.Forms.ProgressBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label_R_pw As System.Windows.Forms.Label
    Friend WithEvents Label_R_pcnt As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_R As System.Windows.Forms.ProgressBar
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label_P_pw As System.Windows.Forms.Label
    Friend WithEvents Label_P_pcnt As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_P As System.Windows.Forms.ProgressBar
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label_5_pw As System.Windows.Forms.Label
    Friend WithEvents Label_5_pcnt As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_5 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label_X_pw As System.Windows.Forms.Label
    Friend WithEvents Label_X_pcnt As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_X As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar_Epfo As System.Windows.Forms.ProgressBar
    Friend WithEvents Label_Epfo_pcnt As System.Windows.Forms.Label
    Friend WithEvents Label_Epfo_pw As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_Afo As System.Windows.Forms.ProgressBar
    Friend WithEvents Label_Afo_pcnt As System.Windows.Forms.Label
    Friend WithEvents Label_Afo_pw As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_Efo As System.Windows.Forms.ProgressBar
    Friend WithEvents Label_Efo_pcnt As System.Windows.Forms.Label
    Friend WithEvents Label_Efo_pw As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_Pfo As System.Windows.Forms.ProgressBar
    Friend WithEvents Label_Pfo_pcnt As System.Windows.Forms.Label
    Friend WithEvents Label_Pfo_pw As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label_Pro_pw As System.Windows.Forms.Label
    Friend WithEvents Label_Pro_pcnt As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_Pro As System.Windows.Forms.ProgressBar
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label_Ero_pw As System.Windows.Forms.Label
    Friend WithEvents Label_Ero_pcnt As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_Ero As System.Windows.Forms.ProgressBar
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label_Aro_pw As System.Windows.Forms.Label
    Friend WithEvents Label_Aro_pcnt As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_Aro As System.Windows.Forms.ProgressBar
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label_Epro_pw As System.Windows.Forms.Label
    Friend WithEvents Label_Epro_pcnt As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_Epro As System.Windows.Forms.ProgressBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
