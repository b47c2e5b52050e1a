' Edits one EEPROM byte by choosing from a list. Load reads the address, default and captions from
' the dialog's configuration lines, reads the byte with EE_Read and selects its item through
' display_input_data. Picking an item or pressing Default changes only D8P1_data, which EE_Write
' stores when Write is pressed. Label1 is shown after such a change and hidden after a write.
Option Strict Off
Option Explicit On
Partial Friend Class D8P1
	Inherits System.Windows.Forms.Form
	' Implements the "D8P1" Dialog: the byte holds the position of the chosen item, 0 for the
	' first.
	Dim D8P1_data As Byte
	Dim D8P1_address As Short
	Dim default_data As Byte
	Dim index As Short
	''' <summary>
	''' Set by display_input_data when the stored byte named no choice, so that Load leaves Label1
	''' showing.
	''' </summary>
	Dim out_of_range_flag As Boolean

	Private Sub Default_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Default_Button.Click

		D8P1_data = default_data
		Label1.Visible = True
		display_input_data()

	End Sub

	Private Sub D8P1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim choice_count As Short
		Dim choice As Short

		s_index = const_function_index(selected_dialog_index)
		goto_ADDRESS_line()
		index = get_line()
		D8P1_address = CShort(Mid(s_line, 1, s_length))

		s_index = const_function_index(selected_dialog_index)
		goto_DEFAULT_line()
		index = get_line()
		default_data = CShort(Mid(s_line, 1, s_length))

		s_index = const_function_index(selected_dialog_index)
		' Read in this order: title, frame caption, the number of choices, then one caption for
		' each choice.
		goto_DATA_line()

		index = get_line()
		Me.Text = Mid(s_line, 1, s_length)

		index = get_line()
		Frame1.Text = Mid(s_line, 1, s_length)

		index = get_line()
		choice_count = CShort(Mid(s_line, 1, s_length))

		List1.Items.Clear()
		For choice = 1 To choice_count
			index = get_line()
			List1.Items.Add(Mid(s_line, 1, s_length))
		Next

		D8P1_data = EE_Read(D8P1_address)

		out_of_range_flag = False
		display_input_data()

		' Selecting the item in display_input_data raises List1_SelectedIndexChanged, which shows
		' Label1, so it is hidden here unless the byte read was replaced by the default.
		If out_of_range_flag = False Then
			Label1.Visible = False
		End If

	End Sub

	Private Sub List1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles List1.SelectedIndexChanged

		' SelectedIndex is -1 when nothing is selected, and then the byte is left unchanged.
		If List1.SelectedIndex >= 0 Then
			D8P1_data = List1.SelectedIndex
		End If
		Label1.Visible = True

	End Sub

	Private Sub Write_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Write_Button.Click

		EE_Write(D8P1_address, D8P1_data)
		Label1.Visible = False

	End Sub

	Public Sub display_input_data()

		' A byte at or past the number of choices names no choice.
		If D8P1_data >= List1.Items.Count Then
			' With three choices, bytes 0 to 2 pass; a 3 or a 255 shows this message and falls
			' back to default_data.
			MsgBox("Setting value out of range - Setting to default value.  Settings may need to be loaded!")
			D8P1_data = default_data
			out_of_range_flag = True
			Label1.Visible = True
		End If
		List1.SelectedIndex = D8P1_data

	End Sub

End Class
