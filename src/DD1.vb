Option Strict Off
Option Explicit On
Partial Friend Class DD1
	Inherits System.Windows.Forms.Form
	' Implements the "DD1" Dialog: one byte typed as a whole number.
	Dim DD1_data As Byte
	''' <summary>
	''' EEPROM address of this setting's byte, taken from the line that goto_ADDRESS_line finds;
	''' Load reads the byte from it and Write stores to it.
	''' </summary>
	Dim DD1_address As Short
	Dim default_data As Byte
	''' <summary>
	''' Limits from the last two DATA lines; Load checks the unit's byte against them and Write
	''' checks each typed entry against them.
	''' </summary>
	Dim DD1_minimum As Short
	Dim DD1_maximum As Short
	Dim index As Short
	Dim out_of_range_flag As Boolean

	Private Sub Default_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Default_Button.Click

		' Only shown here; nothing reaches the device until Write.
		DD1_data = default_data
		Label1.Visible = True
		display_input_data()

	End Sub

	Private Sub DD1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		' Each of the three lookups starts again from const_function_index(selected_dialog_index),
		' so every goto_ search begins at the chosen setting's own place in the definition file.
		s_index = const_function_index(selected_dialog_index)
		goto_ADDRESS_line()
		index = get_line()
		DD1_address = CShort(Mid(s_line, 1, s_length))

		s_index = const_function_index(selected_dialog_index)
		goto_DEFAULT_line()
		index = get_line()
		default_data = CShort(Mid(s_line, 1, s_length))

		s_index = const_function_index(selected_dialog_index)
		' The next five lines are read in this order: title, frame caption, label, minimum,
		' maximum.
		goto_DATA_line()

		index = get_line()
		Me.Text = Mid(s_line, 1, s_length)

		index = get_line()
		Frame1.Text = Mid(s_line, 1, s_length)

		index = get_line()
		Label2.Text = Mid(s_line, 1, s_length)

		index = get_line()
		DD1_minimum = CShort(Mid(s_line, 1, s_length))

		index = get_line()
		DD1_maximum = CShort(Mid(s_line, 1, s_length))

		DD1_data = EE_Read(DD1_address)

		out_of_range_flag = False
		display_input_data()

		' Setting Text1.Text in display_input_data can raise Text1_TextChanged, which shows
		' Label1, so it is hidden again here unless the unit's byte was out of range and the
		' default still needs a Write.
		If out_of_range_flag = False Then
			Label1.Visible = False
		End If

	End Sub

	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged

		' Any change of the text, including the one display_input_data makes, shows the reminder
		' until an accepted Write hides it.
		Label1.Visible = True

	End Sub

	Private Sub Write_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Write_Button.Click
		Dim entry As String = Trim(Text1.Text)

		' Nothing is written unless the entry is a whole number within the limits.
		If (entry = "") OrElse Not IsNumeric(entry) OrElse (CDbl(entry) <> Int(CDbl(entry))) OrElse (CDbl(entry) < DD1_minimum) OrElse (CDbl(entry) > DD1_maximum) Then
			MsgBox("Enter a whole number from " & DD1_minimum & " to " & DD1_maximum & ".")
			Exit Sub
		End If
		DD1_data = CByte(entry)
		EE_Write(DD1_address, DD1_data)
		Label1.Visible = False

	End Sub

	Public Sub display_input_data()

		If (DD1_data > DD1_maximum) Or (DD1_data < DD1_minimum) Then
			MsgBox("Setting value out of range - Setting to default value.  Settings may need to be loaded!")
			DD1_data = default_data
			out_of_range_flag = True
		End If
		' The byte is shown as a plain whole number, and Write parses whatever the box then holds.
		Text1.Text = CStr(DD1_data)

	End Sub

End Class
