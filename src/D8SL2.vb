' Edits one EEPROM byte with a horizontal scroll bar whose range comes from the dialog's
' configuration lines. Load reads the address, default, captions, minimum and maximum, then reads
' the byte with EE_Read and shows it through display_input_data. Dragging the bar or pressing
' Default changes only D8SL2_data and the text box, and Write stores it with EE_Write.
Option Strict Off
Option Explicit On
Partial Friend Class D8SL2
	Inherits System.Windows.Forms.Form
	' Implements the "D8SL2" Dialog: one slider over a plain unsigned byte.
	Dim D8SL2_data As Byte
	Dim D8SL2_address As Short
	Dim default_data As Byte
	Dim index As Short
	Dim out_of_range_flag As Boolean

	Private Sub Default_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Default_Button.Click

		D8SL2_data = default_data
		Label1.Visible = True
		display_input_data()

	End Sub

	Private Sub D8SL2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		s_index = const_function_index(selected_dialog_index)
		goto_ADDRESS_line()
		index = get_line()
		D8SL2_address = CShort(Mid(s_line, 1, s_length))

		s_index = const_function_index(selected_dialog_index)
		goto_DEFAULT_line()
		index = get_line()
		default_data = CShort(Mid(s_line, 1, s_length))

		s_index = const_function_index(selected_dialog_index)
		goto_DATA_line()

		index = get_line()
		Me.Text = Mid(s_line, 1, s_length)

		index = get_line()
		Frame1.Text = Mid(s_line, 1, s_length)

		index = get_line()
		Label2.Text = Mid(s_line, 1, s_length)

		index = get_line()
		HScroll1.Minimum = CShort(Mid(s_line, 1, s_length))

		' With a configured maximum of 200 and a LargeChange of 10, Maximum becomes 209, and the
		' highest value the bar can reach is 209 - 10 + 1 = 200.
		index = get_line()
		' LargeChange - 1 is added so that the thumb reaches the configured maximum.
		HScroll1.Maximum = CShort(Mid(s_line, 1, s_length)) + HScroll1.LargeChange - 1

		D8SL2_data = EE_Read(D8SL2_address)

		out_of_range_flag = False
		display_input_data()

		' Label1 stays shown only when display_input_data replaced the byte with the default,
		' which has not been written yet.
		If out_of_range_flag = False Then
			Label1.Visible = False
		End If

	End Sub

	Private Sub HScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles HScroll1.Scroll

		' Only thumb drags and the closing EndScroll update the byte; arrow and page clicks are
		' followed by EndScroll, which carries their final position.
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.ThumbTrack, System.Windows.Forms.ScrollEventType.EndScroll
				Label1.Visible = True
				D8SL2_data = eventArgs.NewValue
				Text1.Text = CStr(eventArgs.NewValue)
		End Select

	End Sub

	Private Sub Write_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Write_Button.Click

		EE_Write(D8SL2_address, D8SL2_data)
		Label1.Visible = False

	End Sub

	Public Sub display_input_data()

		' Maximum - LargeChange + 1 undoes the adjustment made in Load and gives back the
		' configured maximum; with a range of 10 to 200, a byte of 255 falls back to default_data.
		If (D8SL2_data > (HScroll1.Maximum - HScroll1.LargeChange + 1)) Or (D8SL2_data < HScroll1.Minimum) Then
			MsgBox("Setting value out of range - Setting to default value.  Settings may need to be loaded!")
			D8SL2_data = default_data
			out_of_range_flag = True
			Label1.Visible = True
		End If
		HScroll1.Value = D8SL2_data
		Text1.Text = CStr(D8SL2_data)

	End Sub

End Class
