' Edits one signed setting stored as a byte. On load, it takes an address, a default, the window
' captions and the slider limits from the selected dialog's constant lines, then reads the stored
' byte and shows it on a scroll bar and a text box. Slider moves re-encode the value into
' D8SL1_data as sign and magnitude, with &H80 as the sign bit, and Write sends it back to the same
' address. display_input_data decodes the byte and falls back to default_data when the value lies
' outside the slider range.
Option Strict Off
Option Explicit On
Partial Friend Class D8SL1
	Inherits System.Windows.Forms.Form
	Dim D8SL1_data As Byte
	Dim D8SL1_address As Short
	''' <summary>
	''' Filled through CShort in Load, so a default line outside 0 to 255 raises an overflow on
	''' assignment.
	''' </summary>
	Dim default_data As Byte
    Dim index As Short ' index into the dlg constant array []
    ''' <summary>
    ''' Set only when display_input_data substitutes the default, so Load then leaves Label1
    ''' visible.
    ''' </summary>
    Dim out_of_range_flag As Boolean
    Dim in_line As String
	
	Private Sub Default_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Default_Button.Click

		' Nothing is stored here; the default only reaches the address when Write is pressed, and
		' Label1 stays visible until then.
		D8SL1_data = default_data
		Label1.Visible = True
		display_input_data()
		
	End Sub
	
	Private Sub D8SL1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        ' Each section resets s_index to the dialog's start before seeking its line, because
        ' get_line advances the shared s_line and s_length.
        s_index = const_function_index(selected_dialog_index)
        goto_ADDRESS_line()
        index = get_line()

        D8SL1_address = CShort(Mid(s_line, 1, s_length))

        s_index = const_function_index(selected_dialog_index)
        goto_DEFAULT_line()
        index = get_line()

        default_data = CShort(Mid(s_line, 1, s_length))

        s_index = const_function_index(selected_dialog_index)
        goto_DATA_line()

        ' Lines after DATA must come in this order: window title, frame caption, label text,
        ' minimum, maximum.
        index = get_line()
        Me.Text = Mid(s_line, 1, s_length)

        index = get_line()
        Frame1.Text = Mid(s_line, 1, s_length)

        index = get_line()
        Label2.Text = Mid(s_line, 1, s_length)

        index = get_line()
        HScroll1.Minimum = CShort(Mid(s_line, 1, s_length))

        index = get_line()
        ' A scroll bar only reaches Maximum - LargeChange + 1, so adding LargeChange - 1 makes the
        ' listed maximum reachable; for example, 10 with LargeChange 5 gives Maximum 14.
        HScroll1.Maximum = CShort(Mid(s_line, 1, s_length)) + HScroll1.LargeChange - 1

		D8SL1_data = EE_Read(D8SL1_address)

        ' Reset first so that only a fallback during this load keeps Label1 shown.
        out_of_range_flag = False
        display_input_data()

		If out_of_range_flag = False Then
			Label1.Visible = False
		End If
		
	End Sub
	
	
	Private Sub HScroll1_Change(ByVal newScrollValue As Integer)
        Dim neg_flag As Boolean = False

        Label1.Visible = True

        Dim magnitude As Byte
        If newScrollValue < 0 Then
            neg_flag = True
            magnitude = Math.Abs(newScrollValue)
        Else
            magnitude = newScrollValue
        End If
        ' Sign and magnitude encoding: -5 becomes 5 Or &H80, which is &H85.
        D8SL1_data = magnitude
        If neg_flag = True Then
            D8SL1_data = D8SL1_data Or &H80S
        End If

        Text1.Text = CStr(newScrollValue)

    End Sub

    ''' <summary>
    ''' Same encoding as HScroll1_Change; it is called while the thumb is dragged.
    ''' </summary>
    Private Sub HScroll1_Scroll(ByVal newScrollValue As Integer)
        Dim neg_flag As Boolean = False

        Label1.Visible = True

        Dim magnitude As Byte
        If newScrollValue < 0 Then
            neg_flag = True
            magnitude = Math.Abs(newScrollValue)
        Else
            magnitude = newScrollValue
        End If
        D8SL1_data = magnitude
        If neg_flag = True Then
            D8SL1_data = D8SL1_data Or &H80S
        End If

        Text1.Text = CStr(newScrollValue)

    End Sub
	
	Private Sub Write_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Write_Button.Click

		EE_Write(D8SL1_address, D8SL1_data)
		Label1.Visible = False
		
	End Sub
	
	Public Sub display_input_data()
        Dim neg_flag As Boolean = False

        Dim old_data As Byte

        old_data = D8SL1_data
        ' Reverses the slider encoding: &H85 gives magnitude 5 with the sign set, which is -5.
        If (old_data And &H80S) = &H80S Then
            neg_flag = True
            old_data = D8SL1_data And &H7FS
        End If
        Dim new_data As Short = old_data
        If neg_flag = True Then
            new_data = new_data * -1
        End If

        ' Uses the reachable upper limit, undoing the adjustment Load made to Maximum.
        If (new_data <= (HScroll1.Maximum - HScroll1.LargeChange + 1)) And (new_data >= HScroll1.Minimum) Then
            HScroll1.Value = new_data
        Else
            MsgBox("Setting value out of range - Setting to default value.  Settings may need to be loaded!")
            D8SL1_data = default_data
            neg_flag = False

            old_data = D8SL1_data
            If (old_data And &H80S) = &H80S Then
                neg_flag = True
                old_data = D8SL1_data And &H7FS
            End If
            new_data = old_data
            If neg_flag = True Then
                new_data = new_data * -1
            End If
            HScroll1.Value = new_data
            out_of_range_flag = True
            Label1.Visible = True
        End If

        Text1.Text = CStr(new_data)

    End Sub

    Private Sub HScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles HScroll1.Scroll

        ' Only ThumbTrack and EndScroll update the data; arrow and page scroll types are not
        ' handled here.
        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.ThumbTrack
                HScroll1_Scroll(eventArgs.NewValue)
            Case System.Windows.Forms.ScrollEventType.EndScroll
                HScroll1_Change(eventArgs.NewValue)
        End Select

    End Sub

End Class
