' An editor for the eight bits of one stored byte. On load it reads the address, the default value
' and all captions from the shared line source through s_index, goto_*_line and get_line, then
' reads the current byte with EE_Read. Each bit is shown as a left/right button pair whose colors
' swap with the bit's state. Left buttons set a bit, right buttons clear it, and Default restores
' the loaded default. Each edit only changes D8LR_data and shows Label8 until Write stores the
' byte with EE_Write, so the Load handler must run before any button.
Option Strict Off
Option Explicit On
Friend Class D8LR
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' The working copy of the byte. Every button edits it, display_input_data renders it, and
	''' Write_Button_Click stores it.
	''' </summary>
	Dim D8LR_data As Byte
	''' <summary>
	''' The EE address parsed during load. Both EE_Read and EE_Write use it.
	''' </summary>
	Dim D8LR_address As Short
	''' <summary>
	''' The value that Default_Button restores, parsed from the DEFAULT section at load.
	''' </summary>
	Dim default_data As Byte
	Dim index As Short
    Dim in_line As String
	
	Private Sub Default_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Default_Button.Click
				
		' Only the working copy changes here. Label8 stays visible until Write_Button stores the
		' byte.
		D8LR_data = default_data
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	Private Sub D8LR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' s_index is reset to the selected function's index before each goto_*_line call, so each
		' section is looked up from the same base rather than from where the previous get_line
		' calls finished.
		s_index = const_function_index(selected_dialog_index) 'set the variable for the ADDRESS line number for the selected function
		goto_ADDRESS_line() 'go to the ADDRESS line number
		
		index = get_line() 'get the next line
		' The first s_length characters of the line are converted with CShort. Text that is not
		' numeric raises a conversion exception here and stops the load.
		D8LR_address = CShort(Mid(s_line, 1, s_length))
        '----------------------------------------------------------------------------------------------------------------------
        s_index = const_function_index(selected_dialog_index)
        goto_DEFAULT_line()
        index = get_line()
		' default_data is a Byte, and Option Strict Off allows this implicit narrowing. A value
		' outside 0 to 255 raises an overflow exception at run time.
		default_data = CShort(Mid(s_line, 1, s_length))

        '----------------------------------------------------------------------------------------------------------------------
        s_index = const_function_index(selected_dialog_index) 'point to the beginning of the "DATA" information
        goto_DATA_line() 'go to the "DATA" line number
		index = get_line() 'get the next line
		' Twelve consecutive lines after the DATA line supply, in order, the form title, the
		' Frame1, FrameL and FrameR captions, and the Label0 to Label7 captions. The line order in
		' the source must match this order.
		Me.Text = Mid(s_line, 1, s_length)
		
		index = get_line() 'get the next line
		Frame1.Text = Mid(s_line, 1, s_length)
		
		index = get_line() 'get the next line
		FrameL.Text = Mid(s_line, 1, s_length)
		
		index = get_line() 'get the next line
		FrameR.Text = Mid(s_line, 1, s_length)
		
		index = get_line() 'get the next line
		Label0.Text = Mid(s_line, 1, s_length)
		
		index = get_line() 'get the next line
		Label1.Text = Mid(s_line, 1, s_length)
		
		index = get_line() 'get the next line
		Label2.Text = Mid(s_line, 1, s_length)
		
		index = get_line() 'get the next line
		Label3.Text = Mid(s_line, 1, s_length)
		
		index = get_line() 'get the next line
		Label4.Text = Mid(s_line, 1, s_length)
		
		index = get_line() 'get the next line
		Label5.Text = Mid(s_line, 1, s_length)
		
		index = get_line() 'get the next line
		Label6.Text = Mid(s_line, 1, s_length)
		
		index = get_line() 'get the next line
		Label7.Text = Mid(s_line, 1, s_length)
		
		' Label8 is hidden because the byte about to be read matches what is stored.
		Label8.Visible = False
		
        ' D8LR_address must already hold the parsed address when this read runs.
        D8LR_data = EE_Read(D8LR_address)
		display_input_data()
				
	End Sub
	
	''' <summary>
	''' Tests bits 0 to 7 with masks &amp;H1 to &amp;H80. A set bit colors the L button &amp;H0 and
	''' the R button &amp;H8000000F, and a clear bit does the reverse. Under Option Strict Off a
	''' nonzero And result counts as True. For example, &amp;H05 colors option0L and option2L with
	''' &amp;H0, and the other six pairs have their R button colored &amp;H0.
	''' </summary>
	Sub display_input_data()
				
		If (D8LR_data And &H1) Then
			option0L.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
			option0R.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		Else
			option0L.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
			option0R.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
		End If
		If (D8LR_data And &H2) Then
			option1L.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
			option1R.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		Else
			option1L.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
			option1R.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
		End If
		If (D8LR_data And &H4) Then
			option2L.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
			option2R.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		Else
			option2L.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
			option2R.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
		End If
		If (D8LR_data And &H8) Then
			option3L.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
			option3R.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		Else
			option3L.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
			option3R.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
		End If
		If (D8LR_data And &H10) Then
			option4L.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
			option4R.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		Else
			option4L.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
			option4R.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
		End If
		If (D8LR_data And &H20) Then
			option5L.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
			option5R.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		Else
			option5L.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
			option5R.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
		End If
		If (D8LR_data And &H40) Then
			option6L.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
			option6R.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		Else
			option6L.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
			option6R.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
		End If
		If (D8LR_data And &H80) Then
			option7L.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
			option7R.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		Else
			option7L.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
			option7R.BackColor = System.Drawing.ColorTranslator.FromOle(&H0)
		End If
		
	End Sub
	
	Private Sub option0L_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option0L.Click
				
		' Each L handler ORs in its single bit and each R handler ANDs with that bit's complement.
		' The s suffix makes the literals Short, and the result is narrowed back to Byte. It
		' always fits because the operands never exceed &HFF.
		D8LR_data = D8LR_data Or &H1s
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub option0R_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option0R.Click
				
		' &HFE clears only bit 0. For example, &H0F And &HFE gives &H0E, and applying it again
		' leaves &H0E unchanged.
		D8LR_data = D8LR_data And &HFEs
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub option1L_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option1L.Click
				
		D8LR_data = D8LR_data Or &H2s
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub option1R_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option1R.Click
				
		D8LR_data = D8LR_data And &HFDs
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub option2L_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option2L.Click
				
		D8LR_data = D8LR_data Or &H4s
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub option2R_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option2R.Click
				
		D8LR_data = D8LR_data And &HFBs
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub option3L_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option3L.Click
				
		D8LR_data = D8LR_data Or &H8s
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub option3R_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option3R.Click
				
		D8LR_data = D8LR_data And &HF7s
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub option4L_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option4L.Click
				
		D8LR_data = D8LR_data Or &H10s
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub option4R_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option4R.Click
				
		D8LR_data = D8LR_data And &HEFs
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub option5L_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option5L.Click
				
		D8LR_data = D8LR_data Or &H20s
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub option5R_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option5R.Click
				
		D8LR_data = D8LR_data And &HDFs
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub option6L_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option6L.Click
				
		D8LR_data = D8LR_data Or &H40s
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub option6R_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option6R.Click
				
		D8LR_data = D8LR_data And &HBFs
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub option7L_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option7L.Click
				
		D8LR_data = D8LR_data Or &H80s
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub option7R_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles option7R.Click
				
		' &H7F clears bit 7. For example, &H80 becomes &H00 and &HFF becomes &H7F.
		D8LR_data = D8LR_data And &H7Fs
		Label8.Visible = True
		display_input_data()
				
	End Sub
	
	
	Private Sub Write_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Write_Button.Click
				
		' Writes the working copy to the address read at load. Label8 is hidden afterwards, with
		' no check of the write's result in this handler.
		Call EE_Write(D8LR_address, D8LR_data)
		Label8.Visible = False
				
	End Sub
End Class
