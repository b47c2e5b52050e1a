' Reads two settings through EE_Read, shows each as a signed value on its own horizontal
' scrollbar, and writes both back with EE_Write. On load it takes addresses, defaults, captions
' and scrollbar limits from const_file, then reads the stored bytes and passes them through
' display_input_data. Each value is kept as a sign-magnitude byte: bit 7 marks a negative value
' and the low seven bits hold its size. Scrollbar handlers encode back into that form, and
' w_reminder_label shows after any change until Write_Button stores both bytes.
Option Strict Off
Option Explicit On
Friend Class D8SL3
	Inherits System.Windows.Forms.Form
	' Implements the "D8SL3" Dialog.
	
	Dim D8SL3_data1 As Byte
	''' <summary>
	''' Addresses read from the ADDRESS section on load; the same addresses are used by EE_Read and
	''' EE_Write.
	''' </summary>
	Dim D8SL3_address1 As Short
	Dim D8SL3_data2 As Byte
	Dim D8SL3_address2 As Short
	''' <summary>
	''' Defaults from the DEFAULT section, used by Default_Button and whenever display_input_data
	''' finds a stored value outside a scrollbar's range.
	''' </summary>
	Dim default_data1 As Byte
	Dim default_data2 As Byte
	Dim index As Short
	''' <summary>
	''' Cleared by the load handler before display_input_data runs and set by it when defaults were
	''' substituted, so the load handler knows whether to hide the reminder.
	''' </summary>
	Dim out_of_range_flag As Boolean
	
	Dim in_line As String
	
	Private Sub Default_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Default_Button.Click
		' Only the form's copies change; nothing is written until Write_Button is pressed, which
		' is why the reminder is shown.
		D8SL3_data1 = default_data1
		D8SL3_data2 = default_data2
		
		w_reminder_label.Visible = True
		
		display_input_data()
	End Sub
	
	Private Sub D8SL3_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' Each section lookup resets s_index to this dialog's entry first, and get_line then walks
		' lines in sequence, so the reads below must follow the file's line order exactly.
		const_file.s_index = const_file.const_function_index(const_file.selected_dialog_index)
		const_file.goto_ADDRESS_line()
		
		index = const_file.get_line
		D8SL3_address1 = CShort(Mid(const_file.s_line, 1, const_file.s_length))
		index = const_file.get_line
		D8SL3_address2 = CShort(Mid(const_file.s_line, 1, const_file.s_length))
		
		const_file.s_index = const_file.const_function_index(const_file.selected_dialog_index)
		const_file.goto_DEFAULT_line()
		' We already checked for these values when we read the dialog file so we
		' do not need to check them now
		index = const_file.get_line
		' The Short result is narrowed to Byte under Option Strict Off, so a default outside 0 to
		' 255 raises an OverflowException here.
		default_data1 = CShort(Mid(const_file.s_line, 1, const_file.s_length))
		
		index = const_file.get_line
		default_data2 = CShort(Mid(const_file.s_line, 1, const_file.s_length))
		
		const_file.s_index = const_file.const_function_index(const_file.selected_dialog_index)
		const_file.goto_DATA_line()
		index = const_file.get_line
		' DATA section order: window title, frame caption, six label texts, then minimum and
		' maximum for each scrollbar.
		Me.Text = Mid(const_file.s_line, 1, const_file.s_length)
		
		index = const_file.get_line
		Frame1.Text = Mid(const_file.s_line, 1, const_file.s_length)
		
		index = const_file.get_line
		Label1_1.Text = Mid(const_file.s_line, 1, const_file.s_length)
		
		index = const_file.get_line
		Label1_2.Text = Mid(const_file.s_line, 1, const_file.s_length)
		
        index = const_file.get_line
		Label1_3.Text = Mid(const_file.s_line, 1, const_file.s_length)
		
        index = const_file.get_line
		Label2_1.Text = Mid(const_file.s_line, 1, const_file.s_length)
		
        index = const_file.get_line
		Label2_2.Text = Mid(const_file.s_line, 1, const_file.s_length)
		
        index = const_file.get_line
		Label2_3.Text = Mid(const_file.s_line, 1, const_file.s_length)
		
        index = const_file.get_line
		HScroll1.Minimum = CShort(Mid(const_file.s_line, 1, const_file.s_length))
		
        index = const_file.get_line
		' A WinForms scrollbar can only reach Maximum - LargeChange + 1, so LargeChange - 1 is
		' added; for a file maximum of 100 and LargeChange 10, Maximum becomes 109 and the thumb
		' stops at 100.
		HScroll1.Maximum = CShort(Mid(const_file.s_line, 1, const_file.s_length)) + HScroll1.LargeChange - 1
		
        index = const_file.get_line
		HScroll2.Minimum = CShort(Mid(const_file.s_line, 1, const_file.s_length))
		
        index = const_file.get_line
		HScroll2.Maximum = CShort(Mid(const_file.s_line, 1, const_file.s_length)) + HScroll2.LargeChange - 1
		
        ' Stored bytes must be in place before display_input_data decodes them.
        D8SL3_data1 = EE_Read(D8SL3_address1)
		D8SL3_data2 = EE_Read(D8SL3_address2)
		
        out_of_range_flag = False
        display_input_data()
        ' If defaults were substituted, the stored bytes still differ from what is shown, so the
        ' reminder stays visible.
        If Not out_of_range_flag Then w_reminder_label.Visible = False
    End Sub
	
	''' <summary>
	''' Encodes the signed scrollbar value as sign-magnitude: -5 gives 5 Or &amp;H80 = &amp;H85
	''' (133), while 5 stays 5. The size must fit in seven bits to decode back to the same value.
	''' </summary>
	Private Sub HScroll1_Change(ByVal newScrollValue As Integer)
		Dim negative_value As Boolean
		
		negative_value = False
		
		w_reminder_label.Visible = True
		
		If (newScrollValue < 0) Then
			negative_value = True
			D8SL3_data1 = System.Math.Abs(newScrollValue)
		Else
			D8SL3_data1 = newScrollValue
		End If
		
		If negative_value Then
			D8SL3_data1 = D8SL3_data1 Or &H80s
		End If
		
		Text1.Text = CStr(newScrollValue)
	End Sub
	
	Private Sub HScroll2_Change(ByVal newScrollValue As Integer)
		Dim negative_value As Boolean
		
		negative_value = False
		
		w_reminder_label.Visible = True
		
		If (newScrollValue < 0) Then
			negative_value = True
			D8SL3_data2 = System.Math.Abs(newScrollValue)
		Else
			D8SL3_data2 = newScrollValue
		End If
		
		If negative_value Then
			D8SL3_data2 = D8SL3_data2 Or &H80s
		End If
		
		Text2.Text = CStr(newScrollValue)
	End Sub
	
	''' <summary>
	''' Same encoding as HScroll1_Change; this one runs while the thumb is dragged.
	''' </summary>
	Private Sub HScroll1_Scroll(ByVal newScrollValue As Integer)
		Dim negative_value As Boolean
		negative_value = False
		
		w_reminder_label.Visible = True
		
		If (newScrollValue < 0) Then
			negative_value = True
			D8SL3_data1 = System.Math.Abs(newScrollValue)
		Else
			D8SL3_data1 = newScrollValue
		End If
		
		If negative_value Then
			D8SL3_data1 = D8SL3_data1 Or &H80s
		End If
		
		Text1.Text = CStr(newScrollValue)
	End Sub
	
	Private Sub HScroll2_Scroll(ByVal newScrollValue As Integer)
		Dim negative_value As Boolean
        negative_value = False
		
		w_reminder_label.Visible = True
		
		If (newScrollValue < 0) Then
			negative_value = True
			D8SL3_data2 = System.Math.Abs(newScrollValue)
		Else
			D8SL3_data2 = newScrollValue
		End If
		
		If negative_value Then
			D8SL3_data2 = D8SL3_data2 Or &H80s
		End If
		
		Text2.Text = CStr(newScrollValue)
	End Sub

    Private Sub Write_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Write_Button.Click
        ' Both settings are always written together, even if only one changed.
        Call EE_Write(D8SL3_address1, D8SL3_data1)
        Call EE_Write(D8SL3_address2, D8SL3_data2)
        w_reminder_label.Visible = False
    End Sub
	
	''' <summary>
	''' Decodes each byte back to a signed value (for example &amp;H85 has bit 7 set, so it becomes
	''' -5), checks it against its scrollbar's reachable range, and falls back to the defaults if
	''' either is out of range.
	''' </summary>
	Public Sub display_input_data()
		Dim temp_value1, temp_value2 As Short
        Dim negative_value1, negative_value2 As Boolean
		Dim out_of_range1, out_of_range2 As Boolean
		Dim temp_data1, temp_data2 As Byte
		
		out_of_range1 = False
		out_of_range2 = False
		
        negative_value1 = False
		
		temp_data1 = D8SL3_data1
		If (temp_data1 And &H80s) = &H80s Then
			negative_value1 = True
			temp_data1 = D8SL3_data1 And &H7Fs
		End If
		temp_value1 = temp_data1
		If (negative_value1) Then
			temp_value1 = temp_value1 * -1
		End If

        negative_value2 = False

        temp_data2 = D8SL3_data2
        If (temp_data2 And &H80s) = &H80s Then
            negative_value2 = True
            temp_data2 = D8SL3_data2 And &H7Fs
        End If
        temp_value2 = temp_data2
        If (negative_value2) Then
            temp_value2 = temp_value2 * -1
        End If
		
        ' The upper bound is the same reachable top used when Maximum was set, not Maximum itself.
        If (temp_value1 <= (HScroll1.Maximum - HScroll1.LargeChange + 1)) And (temp_value1 >= HScroll1.Minimum) Then
            HScroll1.Value = temp_value1
            ' CByte cannot take a negative number, so only non-negative values are stored back;
            ' negative ones keep their encoded form.
            If temp_value1 >= 0 Then D8SL3_data1 = CByte(temp_value1)
        Else
            out_of_range1 = True
        End If

        If (temp_value2 <= (HScroll2.Maximum - HScroll2.LargeChange + 1)) And (temp_value2 >= HScroll2.Minimum) Then
            HScroll2.Value = temp_value2
            If temp_value2 >= 0 Then D8SL3_data2 = CByte(temp_value2)
        Else
            out_of_range2 = True
        End If

        ' Both settings are reset together even when only one was out of range, and the defaults
        ' are decoded the same way without a further range check.
        If out_of_range1 Or out_of_range2 Then
            MsgBox("Setting value out of range - Setting to default value.  Settings may need to be loaded!")
            D8SL3_data1 = default_data1
            D8SL3_data2 = default_data2

            negative_value1 = False

            temp_data1 = D8SL3_data1
            If (temp_data1 And &H80s) = &H80s Then
                negative_value1 = True
                temp_data1 = D8SL3_data1 And &H7Fs
            End If
            temp_value1 = temp_data1
            If (negative_value1) Then
                temp_value1 = temp_value1 * -1
            End If
            HScroll1.Value = temp_value1
            negative_value2 = False

            temp_data2 = D8SL3_data2
            If (temp_data2 And &H80s) = &H80s Then
                negative_value2 = True
                temp_data2 = D8SL3_data2 And &H7Fs
            End If
            temp_value2 = temp_data2
            If (negative_value2) Then
                temp_value2 = temp_value2 * -1
            End If

            HScroll2.Value = temp_value2
            out_of_range_flag = True
            w_reminder_label.Visible = True
        End If

        ' The text boxes show the decoded signed values, whichever path was taken above.
        Text1.Text = temp_value1
        Text2.Text = temp_value2
    End Sub
	
	
	''' <summary>
	''' Only ThumbTrack and EndScroll are forwarded; other scroll event types are ignored here, and
	''' the final value is picked up when EndScroll arrives.
	''' </summary>
	Private Sub HScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles HScroll1.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.ThumbTrack
				HScroll1_Scroll(eventArgs.NewValue)
			Case System.Windows.Forms.ScrollEventType.EndScroll
				HScroll1_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub HScroll2_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles HScroll2.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.ThumbTrack
				HScroll2_Scroll(eventArgs.NewValue)
			Case System.Windows.Forms.ScrollEventType.EndScroll
				HScroll2_Change(eventArgs.NewValue)
		End Select
	End Sub
End Class
