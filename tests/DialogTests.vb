''' <summary>
''' Each setting of AB123.def opened as const_dialog opens it. Its functions, in order: D8LR at
''' 256, D8SL1 at 257, D8SL1 at 258, D8SL2 at 259, D8SL3 at 260 and 261, D8P1 at 262, DD1 at 263.
''' </summary>
Public Class DialogTests
    ''' <summary>
    ''' Must match, character for character, the text that each dialog's display_input_data shows
    ''' when the unit's byte is out of range.
    ''' </summary>
    Private Const OUT_OF_RANGE As String = "Setting value out of range - Setting to default value.  Settings may need to be loaded!"

    <Fact>
    Public Sub D8LR_sets_and_clears_bits()
        ' Byte 256 starts as &HA4, and OpenSetting(0) opens the first function of the definition
        ' file, the D8LR at 256.
        Using StartProgram((256, &HA4))
            OpenSetting(0, Sub(f)
                               Dim d = CType(f, D8LR)
                               Assert.Equal({"Servo Reversing", "Output direction", "Reversed", "Normal", "Front Ep", "Rear P"}, {d.Text, d.Frame1.Text, d.FrameL.Text, d.FrameR.Text, d.Label0.Text, d.Label7.Text})
                               Assert.Equal(Color.Black.ToArgb(), d.option2L.BackColor.ToArgb())
                               Assert.NotEqual(Color.Black.ToArgb(), d.option0L.BackColor.ToArgb())
                               Assert.False(d.Label8.Visible)
                               ' Clicking options changes the dialog's byte but writes nothing
                               ' yet, so only the reminder Label8 appears.
                               Click(d.option0L)
                               Click(d.option2R)
                               Assert.True(d.Label8.Visible)
                               d.Write_Button.PerformClick()
                               Assert.False(d.Label8.Visible)
                           End Sub)
            ' &HA1 differs from &HA4 only in bit 0, now set, and bit 2, now cleared, which the
            ' test expects from clicking option0L and option2R.
            Assert.Equal(&HA1, UnitByte(256))
        End Using
    End Sub

    <Fact>
    Public Sub D8SL1_slides_a_signed_byte()
        ' 3 lies within the -20 to 20 of this setting, so Load shows it and hides the reminder.
        Using StartProgram((257, 3))
            OpenSetting(1, Sub(f)
                               Dim d = CType(f, D8SL1)
                               Assert.Equal({"Aileron Trim", "Aileron", "Trim, -20 to 20", "3"}, {d.Text, d.Frame1.Text, d.Label2.Text, d.Text1.Text})
                               Assert.False(d.Label1.Visible)
                               ' Drag raises an EndScroll event, which the dialog's Scroll handler
                               ' takes as a new value.
                               Drag(d.HScroll1, 12)
                               Assert.Equal("12", d.Text1.Text)
                               Assert.True(d.Label1.Visible)
                               d.Write_Button.PerformClick()
                               Assert.False(d.Label1.Visible)
                           End Sub)
            Assert.Equal(12, UnitByte(257))
        End Using
    End Sub

    <Fact>
    Public Sub D8SL2_slides_an_unsigned_byte()
        ' 200 lies within 0 to 255, so the slider starts there; the definition file gives this
        ' setting the default 128.
        Using StartProgram((259, 200))
            OpenSetting(3, Sub(f)
                               Dim d = CType(f, D8SL2)
                               Assert.Equal({"Gyro Gain", "Gyro", "Gain, 0 to 255", "200"}, {d.Text, d.Frame1.Text, d.Label2.Text, d.Text1.Text})
                               Assert.Equal(200, d.HScroll1.Value)
                               Assert.False(d.Label1.Visible)
                               ' Default only shows 128 and the reminder; the Write below stores
                               ' the dragged 17, not 128.
                               d.Default_Button.PerformClick()
                               Assert.Equal({"128", "True"}, {d.Text1.Text, CStr(d.Label1.Visible)})
                               Drag(d.HScroll1, 17)
                               Assert.Equal("17", d.Text1.Text)
                               Assert.True(d.Label1.Visible)
                               d.Write_Button.PerformClick()
                               Assert.False(d.Label1.Visible)
                           End Sub)
            Assert.Equal(17, UnitByte(259))
        End Using
    End Sub

    <Fact>
    Public Sub D8SL3_slides_two_bytes()
        ' D8SL3 shows two bytes, 260 and 261, in one dialog, and one Write stores both.
        Using StartProgram((260, 10), (261, 20))
            OpenSetting(4, Sub(f)
                               Dim d = CType(f, D8SL3)
                               Assert.Equal({"Mixing", "Front and rear mixing", "Aileron to front and rear", "Elevator to front and rear", "10", "20"}, {d.Text, d.Frame1.Text, d.Label1_1.Text, d.Label2_1.Text, d.Text1.Text, d.Text2.Text})
                               Assert.False(d.w_reminder_label.Visible)
                               Drag(d.HScroll1, 30)
                               Drag(d.HScroll2, 40)
                               Assert.True(d.w_reminder_label.Visible)
                               d.Write_Button.PerformClick()
                               Assert.False(d.w_reminder_label.Visible)
                           End Sub)
            Assert.Equal({30, 40}, {UnitByte(260), UnitByte(261)})
        End Using
    End Sub

    <Fact>
    Public Sub D8P1_picks_one_of_its_choices()
        ' 2 names the third caption, Hover; with three choices, only 0 to 2 are in range.
        Using StartProgram((262, 2))
            OpenSetting(5, Sub(f)
                               Dim d = CType(f, D8P1)
                               Assert.Equal({"Flight Mode", "Mode at start-up"}, {d.Text, d.Frame1.Text})
                               Assert.Equal({"Normal", "Sport", "Hover"}, d.List1.Items.Cast(Of String)())
                               Assert.Equal(2, d.List1.SelectedIndex)
                               Assert.False(d.Label1.Visible)
                               ' This setting's default is 0, the first choice.
                               d.Default_Button.PerformClick()
                               Assert.Equal(0, d.List1.SelectedIndex)
                               Assert.True(d.Label1.Visible)
                               ' Setting SelectedIndex raises SelectedIndexChanged, which puts 1
                               ' in the dialog's byte before Write stores it.
                               d.List1.SelectedIndex = 1
                               d.Write_Button.PerformClick()
                               Assert.False(d.Label1.Visible)
                           End Sub)
            Assert.Equal(1, UnitByte(262))
        End Using
    End Sub

    <Fact>
    Public Sub DD1_takes_a_typed_number()
        ' This DD1 has limits 0 to 50 and default 10, so 25 shows unchanged.
        Using StartProgram((263, 25))
            OpenSetting(6, Sub(f)
                               Dim d = CType(f, DD1)
                               Assert.Equal({"Failsafe Delay", "Failsafe", "Delay in tenths of a second, 0 to 50", "25"}, {d.Text, d.Frame1.Text, d.Label2.Text, d.Text1.Text})
                               Assert.False(d.Label1.Visible)
                               d.Default_Button.PerformClick()
                               Assert.Equal("10", d.Text1.Text)
                               ' Writing the default 10 clears the reminder as any accepted entry
                               ' does.
                               d.Write_Button.PerformClick()
                               Assert.False(d.Label1.Visible)
                               ' Assigning the text raises TextChanged, which shows the reminder
                               ' again.
                               d.Text1.Text = "42"
                               Assert.True(d.Label1.Visible)
                               d.Write_Button.PerformClick()
                               Assert.False(d.Label1.Visible)
                           End Sub)
            Assert.Equal(42, UnitByte(263))
        End Using
    End Sub

    <Fact>
    Public Sub D8SL1_and_D8SL3_keep_the_sign_in_bit_7()
        ' &H85 has bit 7 set and 5 in the low seven bits, shown as -5; by the same rule the
        ' dragged -9 is expected back as &H89.
        Using StartProgram((258, &H85), (260, 0), (261, &H85))
            OpenSetting(2, Sub(f)
                               Dim d = CType(f, D8SL1)
                               Assert.Equal("-5", d.Text1.Text)
                               Drag(d.HScroll1, -9)
                               d.Write_Button.PerformClick()
                           End Sub)
            ' Bytes 260 and 261 hold 0 and &H85, shown as 0 and -5; only the first slider is
            ' moved.
            OpenSetting(4, Sub(f)
                               Dim d = CType(f, D8SL3)
                               Assert.Equal({"0", "-5"}, {d.Text1.Text, d.Text2.Text})
                               Drag(d.HScroll1, -9)
                               d.Write_Button.PerformClick()
                           End Sub)
            ' Byte 261 keeps &H85 because Write stores its unchanged -5 back in the same form.
            Assert.Equal({&H89, &H89, &H85}, {UnitByte(258), UnitByte(260), UnitByte(261)})
        End Using
    End Sub

    <Fact>
    Public Sub Unit_value_out_of_range_shows_the_default()
        ' Each setting opened here holds a byte outside its range: 30 beyond the 20 of the D8SL1
        ' at 257, &HFF at 261, 3 for a list of only three choices, and 51 above the DD1's 50.
        Using StartProgram((257, 30), (260, 10), (261, &HFF), (262, 3), (263, 51))
            Dim shown As New List(Of String)
            Dim notices As New List(Of Boolean)
            Dim messages As New List(Of String)
            messages.AddRange(OpenSetting(1, Sub(f)
                                                 shown.Add(CType(f, D8SL1).Text1.Text)
                                                 notices.Add(CType(f, D8SL1).Label1.Visible)
                                             End Sub))
            messages.AddRange(OpenSetting(4, Sub(f)
                                                 shown.Add(CType(f, D8SL3).Text1.Text & " " & CType(f, D8SL3).Text2.Text)
                                                 notices.Add(CType(f, D8SL3).w_reminder_label.Visible)
                                             End Sub))
            messages.AddRange(OpenSetting(5, Sub(f)
                                                 shown.Add(CStr(CType(f, D8P1).List1.SelectedIndex))
                                                 notices.Add(CType(f, D8P1).Label1.Visible)
                                             End Sub))
            messages.AddRange(OpenSetting(6, Sub(f)
                                                 shown.Add(CType(f, DD1).Text1.Text)
                                                 notices.Add(CType(f, DD1).Label1.Visible)
                                             End Sub))
            ' Each dialog shows its default instead: 0, then 50 on both sliders of D8SL3 even
            ' though 260 holds an in-range 10, then choice 0, then 10.
            Assert.Equal({"0", "50 50", "0", "10"}, shown)
            ' out_of_range_flag keeps Load from hiding the reminder, because the default has not
            ' yet reached the unit.
            Assert.Equal({True, True, True, True}, notices)
            ' Exactly one message box per dialog, each answered by WhileModal, which returns its
            ' text.
            Assert.Equal({OUT_OF_RANGE, OUT_OF_RANGE, OUT_OF_RANGE, OUT_OF_RANGE}, messages)
            ' Nothing was written.
            Assert.Equal(30, UnitByte(257))
        End Using
    End Sub

    <Fact>
    Public Sub DD1_refuses_an_entry_that_is_no_whole_number_within_its_limits()
        ' The unit starts at the in-range 10, so any entry that got through would show as a
        ' changed byte.
        Using StartProgram((263, 10))
            OpenSetting(6, Sub(f)
                               Dim d = CType(f, DD1)
                               ' In turn: empty, not a number, not whole, above the maximum, below
                               ' the minimum.
                               For Each entry In {"", "abc", "2.5", "51", "-1"}
                                   d.Text1.Text = entry
                                   ' Write shows the message box and leaves before EE_Write, and
                                   ' the reminder stays up because nothing was stored.
                                   Assert.Equal({"Enter a whole number from 0 to 50."}, WhileModal(Sub() d.Write_Button.PerformClick()))
                                   Assert.True(d.Label1.Visible)
                               Next
                           End Sub)
            ' None of the refused entries reached the unit.
            Assert.Equal(10, UnitByte(263))
        End Using
    End Sub
End Class
