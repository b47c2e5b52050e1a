''' <summary>
''' Starts the program against a connected unit and checks what start-up does: the main window opens
''' the unit, reads its application id and type, and loads the matching definition file whose
''' functions fill the settings list; a missing file disables the settings menu; a definition file
''' cut short still loads; and the real-time monitor shows the unit's pulse widths clamped to 900 to
''' 2100. Each test sets up the unit through ConnectUnit or StartProgram before the main window's
''' Load runs, since Load is what opens it.
''' </summary>
Public Class StartUpTests

    <Fact>
    Public Sub Main_window_opens_the_unit_and_lists_the_settings_of_its_definition_file()
        ' StartProgram shows the main window, whose Load opens the unit and loads AB123.def before
        ' this returns.
        Dim main = StartProgram()
        Assert.Equal("AB123", App_id)
        Assert.Equal(UNIT_APP_TYPE, App_id_type)
        Assert.True(const_file_loaded_flag)
        ' const_function_dialog holds one dialog name per function, in file order; only its first
        ' const_function_count entries are filled.
        Assert.Equal({"D8LR", "D8SL1", "D8SL1", "D8SL2", "D8SL3", "D8P1", "DD1"}, const_function_dialog.Take(const_function_count))
        Dim listed As String() = Nothing
        ' The settings dialog is modal, so WhileModal reads its list while it is open and then
        ' closes it.
        WhileModal(Sub() main.mnuModifySettings.PerformClick(), Sub(f) listed = CType(f, const_dialog).List1.Items.Cast(Of String)().ToArray())
        Assert.Equal({"Servo Reversing", "Aileron Trim", "Elevator Trim", "Gyro Gain", "Mixing", "Flight Mode", "Failsafe Delay"}, listed)
        main.mnuExit.PerformClick()
        Assert.True(main.IsDisposed)
        ' Closing the main window closed the unit.
        Assert.Equal(F32x_INVALID_HANDLE, SI_Close(hUSBDevice))
    End Sub

    <Fact>
    Public Sub Missing_definition_file_suspends_the_settings()
        ConnectUnit()
        ' The unit now reports AB999, for which no definition file exists.
        Environment.SetEnvironmentVariable("SIUSBXP_APP_ID", "AB999")
        Using main As New MDIFormMain()
            Dim messages = WhileModal(Sub() main.Show())
            ' load_const_file reports the missing file in one message, and the settings menu stays
            ' disabled.
            Assert.Equal({"Error - File AB999.def not found.  All setting operations suspended."}, messages)
            Assert.False(const_file_loaded_flag)
            Assert.False(main.mnuModifySettings.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Definition_file_without_END_line_loads_to_its_last_line()
        ' The definition files sit in an AB folder beside the program, the same folder that
        ' Get_Appid_and_Type gives as sw_pathname for this unit.
        Dim folder = Path.Combine(Path.GetDirectoryName(GetType(MDIFormMain).Assembly.Location), "AB")
        Dim lines = File.ReadAllLines(Path.Combine(folder, "AB123.def"))
        ' Three cut copies of AB123.def saved as AB124.def: without its last line, without its
        ' last fourteen lines, and empty.
        For Each content In {lines.Take(lines.Length - 1), lines.Take(lines.Length - 14), lines.Take(0)}
            File.WriteAllLines(Path.Combine(folder, "AB124.def"), content)
            ConnectUnit()
            Environment.SetEnvironmentVariable("SIUSBXP_APP_ID", "AB124")
            Using main As New MDIFormMain()
                Assert.Empty(WhileModal(Sub() main.Show()))
                Assert.True(main.mnuModifySettings.Enabled)
                ' Both cut files still yield all seven functions and the empty one yields none,
                ' yet no message appears and the menu stays enabled.
                Assert.Equal(If(content.Any(), 7, 0), const_function_count)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub RT_Monitor_shows_the_unit_pulse_widths_clamped_to_900_to_2100()
        Using main = StartProgram()
            ' Inputs A E R P 5 X, then front Ep A E P, then rear Ep A E P.
            File.WriteAllText(PulseFile, "1500 1234 2100 900 2200 800  1000 1100 1200 1300  1400 1600 1700 3000")
            main.mnuRTMonitor.PerformClick()
            Dim monitor = CType(main.MdiChildren.Single(), IO_form)
            Dim give_up = Now.AddSeconds(10)
            ' Pumps messages until the first and last labels leave 0, giving up after ten seconds
            ' so a silent monitor fails the asserts rather than hanging.
            Do While (monitor.Label_Pro_pw.Text = "0" Or monitor.Label_A_pw.Text = "0") And Now < give_up
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
            ' 2200 is shown as 2100 and 800 as 900; each width carries a leading space.
            Assert.Equal({" 1500", " 1234", " 2100", " 900", " 2100", " 900"}, {monitor.Label_A_pw.Text, monitor.Label_E_pw.Text, monitor.Label_R_pw.Text, monitor.Label_P_pw.Text, monitor.Label_5_pw.Text, monitor.Label_X_pw.Text})
            ' The expected percentages fit (width - 1000) / 10 with the fraction dropped: 1234
            ' gives 23, 900 gives -10, 2100 gives 110.
            Assert.Equal({" 50", " 23", " 110", "-10", " 110", "-10"}, {monitor.Label_A_pcnt.Text, monitor.Label_E_pcnt.Text, monitor.Label_R_pcnt.Text, monitor.Label_P_pcnt.Text, monitor.Label_5_pcnt.Text, monitor.Label_X_pcnt.Text})
            Assert.Equal({1500, 1234, 2100, 900, 2100, 900}, {monitor.ProgressBar_A.Value, monitor.ProgressBar_E.Value, monitor.ProgressBar_R.Value, monitor.ProgressBar_P.Value, monitor.ProgressBar_5.Value, monitor.ProgressBar_X.Value})
            ' The last value, 3000, is clamped to 2100 like 2200 above.
            Assert.Equal({" 1000", " 1100", " 1200", " 1300", " 1400", " 1600", " 1700", " 2100"}, {monitor.Label_Epfo_pw.Text, monitor.Label_Afo_pw.Text, monitor.Label_Efo_pw.Text, monitor.Label_Pfo_pw.Text, monitor.Label_Epro_pw.Text, monitor.Label_Aro_pw.Text, monitor.Label_Ero_pw.Text, monitor.Label_Pro_pw.Text})
            Assert.Equal({" 0", " 10", " 20", " 30", " 40", " 60", " 70", " 110"}, {monitor.Label_Epfo_pcnt.Text, monitor.Label_Afo_pcnt.Text, monitor.Label_Efo_pcnt.Text, monitor.Label_Pfo_pcnt.Text, monitor.Label_Epro_pcnt.Text, monitor.Label_Aro_pcnt.Text, monitor.Label_Ero_pcnt.Text, monitor.Label_Pro_pcnt.Text})
            Assert.Equal({1000, 1100, 1200, 1300, 1400, 1600, 1700, 2100}, {monitor.ProgressBar_Epfo.Value, monitor.ProgressBar_Afo.Value, monitor.ProgressBar_Efo.Value, monitor.ProgressBar_Pfo.Value, monitor.ProgressBar_Epro.Value, monitor.ProgressBar_Aro.Value, monitor.ProgressBar_Ero.Value, monitor.ProgressBar_Pro.Value})
        End Using
    End Sub
End Class
