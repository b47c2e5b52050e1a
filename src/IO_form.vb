''' <summary>
''' Polls a device in turns and shows what it reports. Each timer tick writes a sequence number and
''' a command letter into TxBuf and calls Send_BL_Command. It then reads little-endian 16-bit pulse
''' widths from RxBuf starting at index 2 and clamps them to 900–2100. Each value is shown three
''' ways: raw in labels, as a derived percentage in labels, and in progress bars. Ticks alternate
''' between the input set and the output set, so each set refreshes on every second tick. Closing
''' the form disables the timer.
''' </summary>
Public Class IO_form

    ''' <summary>
    ''' Bounds that every pulse width decoded from RxBuf is forced into by clamp_prog.
    ''' </summary>
    Private Const PULSE_WIDTH_MIN As Short = 900
    Private Const PULSE_WIDTH_MAX As Short = 2100
    Private Const PULSE_WIDTH_MID As Short = 1500

    ''' <summary>
    ''' Toggle read by Timer1_Tick: 0 means the next tick polls inputs, 1 means it polls outputs.
    ''' </summary>
    Private alternate_monitor As UShort
    ''' <summary>
    ''' Clamped pulse widths, reused directly as progress bar values.
    ''' </summary>
    Private A_in_prog As UShort
    Private E_in_prog As UShort
    Private R_in_prog As UShort
    Private P_in_prog As UShort
    Private I5_in_prog As UShort
    Private X_in_prog As UShort
    ''' <summary>
    ''' Percentages derived from the matching pulse widths; the clamp limits them to -10 through
    ''' 110.
    ''' </summary>
    Private A_in_pcnt As Short
    Private E_in_pcnt As Short
    Private R_in_pcnt As Short
    Private P_in_pcnt As Short
    Private I5_in_pcnt As Short
    Private X_in_pcnt As Short

    Private A_fout_prog As UShort
    Private E_fout_prog As UShort
    Private P_fout_prog As UShort
    Private Ep_fout_prog As UShort
    Private A_rout_prog As UShort
    Private E_rout_prog As UShort
    Private P_rout_prog As UShort
    Private Ep_rout_prog As UShort
    Private A_fout_pcnt As Short
    Private E_fout_pcnt As Short
    Private P_fout_pcnt As Short
    Private Ep_fout_pcnt As Short
    Private A_rout_pcnt As Short
    Private E_rout_pcnt As Short
    Private P_rout_pcnt As Short
    Private Ep_rout_pcnt As Short

    ''' <summary>
    ''' Out-of-range values snap to the nearest bound, so 800 becomes 900, 2500 becomes 2100 and
    ''' 1500 is unchanged.
    ''' </summary>
    Private Function clamp_prog(inval As Short) As Short
        If (inval < PULSE_WIDTH_MIN) Then
            Return PULSE_WIDTH_MIN
        ElseIf (inval > PULSE_WIDTH_MAX) Then
            Return PULSE_WIDTH_MAX
        End If
        Return inval
    End Function

    Private Sub update_inputs_monitor()
        ' Request layout: byte 0 is the sequence number and byte 1 is the command letter, here "I"
        ' for inputs.
        TxBuf(0) = SeqNum
        TxBuf(1) = Asc("I")
        Send_BL_Command()
        ' Low byte comes first, so bytes 220 and 5 give 220 + 256 * 5 = 1500.
        A_in_prog = clamp_prog(RxBuf(2) + (256 * RxBuf(3)))
        E_in_prog = clamp_prog(RxBuf(4) + (256 * RxBuf(5)))
        R_in_prog = clamp_prog(RxBuf(6) + (256 * RxBuf(7)))
        P_in_prog = clamp_prog(RxBuf(8) + (256 * RxBuf(9)))
        I5_in_prog = clamp_prog(RxBuf(10) + (256 * RxBuf(11)))
        X_in_prog = clamp_prog(RxBuf(12) + (256 * RxBuf(13)))

        ' Percent is pulse width / 10 - 100, so 900 gives -10, 1500 gives 50 and 2100 gives 110.
        A_in_pcnt = (A_in_prog / 10) - 100
        E_in_pcnt = (E_in_prog / 10) - 100
        R_in_pcnt = (R_in_prog / 10) - 100
        P_in_pcnt = (P_in_prog / 10) - 100
        I5_in_pcnt = (I5_in_prog / 10) - 100
        X_in_pcnt = (X_in_prog / 10) - 100

        ' Str adds a leading space to non-negative numbers, so labels show " 1500".
        Label_A_pw.Text = Str(A_in_prog)
        Label_E_pw.Text = Str(E_in_prog)
        Label_R_pw.Text = Str(R_in_prog)
        Label_P_pw.Text = Str(P_in_prog)
        Label_5_pw.Text = Str(I5_in_prog)
        Label_X_pw.Text = Str(X_in_prog)
        Label_A_pcnt.Text = Str(A_in_pcnt)
        Label_E_pcnt.Text = Str(E_in_pcnt)
        Label_R_pcnt.Text = Str(R_in_pcnt)
        Label_P_pcnt.Text = Str(P_in_pcnt)
        Label_5_pcnt.Text = Str(I5_in_pcnt)
        Label_X_pcnt.Text = Str(X_in_pcnt)
    End Sub

    Private Sub update_outputs_monitor()
        TxBuf(0) = SeqNum
        TxBuf(1) = Asc("O")
        Send_BL_Command()
        ' The output reply has eight values in bytes 2–17: Ep, A, E, P forward, then Ep, A, E, P
        ' reverse.
        Ep_fout_prog = clamp_prog(RxBuf(2) + (256 * RxBuf(3)))
        A_fout_prog = clamp_prog(RxBuf(4) + (256 * RxBuf(5)))
        E_fout_prog = clamp_prog(RxBuf(6) + (256 * RxBuf(7)))
        P_fout_prog = clamp_prog(RxBuf(8) + (256 * RxBuf(9)))
        Ep_rout_prog = clamp_prog(RxBuf(10) + (256 * RxBuf(11)))
        A_rout_prog = clamp_prog(RxBuf(12) + (256 * RxBuf(13)))
        E_rout_prog = clamp_prog(RxBuf(14) + (256 * RxBuf(15)))
        P_rout_prog = clamp_prog(RxBuf(16) + (256 * RxBuf(17)))

        Label_Epfo_pw.Text = Str(Ep_fout_prog)
        Label_Afo_pw.Text = Str(A_fout_prog)
        Label_Efo_pw.Text = Str(E_fout_prog)
        Label_Pfo_pw.Text = Str(P_fout_prog)
        Label_Epro_pw.Text = Str(Ep_rout_prog)
        Label_Aro_pw.Text = Str(A_rout_prog)
        Label_Ero_pw.Text = Str(E_rout_prog)
        Label_Pro_pw.Text = Str(P_rout_prog)

        Ep_fout_pcnt = (Ep_fout_prog / 10) - 100
        A_fout_pcnt = (A_fout_prog / 10) - 100
        E_fout_pcnt = (E_fout_prog / 10) - 100
        P_fout_pcnt = (P_fout_prog / 10) - 100
        Ep_rout_pcnt = (Ep_rout_prog / 10) - 100
        A_rout_pcnt = (A_rout_prog / 10) - 100
        E_rout_pcnt = (E_rout_prog / 10) - 100
        P_rout_pcnt = (P_rout_prog / 10) - 100

        Label_Epfo_pcnt.Text = Str(Ep_fout_pcnt)
        Label_Afo_pcnt.Text = Str(A_fout_pcnt)
        Label_Efo_pcnt.Text = Str(E_fout_pcnt)
        Label_Pfo_pcnt.Text = Str(P_fout_pcnt)
        Label_Epro_pcnt.Text = Str(Ep_rout_pcnt)
        Label_Aro_pcnt.Text = Str(A_rout_pcnt)
        Label_Ero_pcnt.Text = Str(E_rout_pcnt)
        Label_Pro_pcnt.Text = Str(P_rout_pcnt)
    End Sub

    Private Sub display_inputs_percent()
    End Sub
    Private Sub display_inputs_pw()
    End Sub
    Private Sub display_inputs_progress()
        ' The values are always in 900–2100, so each bar's Minimum and Maximum must span that
        ' range, or assigning Value throws.
        ProgressBar_A.Value = A_in_prog
        ProgressBar_E.Value = E_in_prog
        ProgressBar_R.Value = R_in_prog
        ProgressBar_P.Value = P_in_prog
        ProgressBar_5.Value = I5_in_prog
        ProgressBar_X.Value = X_in_prog
    End Sub
    Private Sub display_outputs_progress()
        ProgressBar_Epfo.Value = Ep_fout_prog
        ProgressBar_Afo.Value = A_fout_prog
        ProgressBar_Efo.Value = E_fout_prog
        ProgressBar_Pfo.Value = P_fout_prog
        ProgressBar_Epro.Value = Ep_rout_prog
        ProgressBar_Aro.Value = A_rout_prog
        ProgressBar_Ero.Value = E_rout_prog
        ProgressBar_Pro.Value = P_rout_prog
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Flip the toggle before polling, so the other set is polled on the next tick.
        If (alternate_monitor = 0) Then
            alternate_monitor = 1
            update_inputs_monitor()
            display_inputs_progress()
        Else
            alternate_monitor = 0
            update_outputs_monitor()
            display_outputs_progress()
        End If
    End Sub

    Private Sub IO_form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Ticks every 100 ms, so inputs and outputs each refresh every 200 ms.
        Timer1.Interval = 100
        Timer1.Enabled = True
        ' Starts polling with the input set.
        alternate_monitor = 0
        Me.Show()
    End Sub

    Private Sub IO_form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Stops polling once the form is closed, so no more commands are sent through the shared
        ' buffers.
        Timer1.Enabled = False
        Timer1.Interval = 5000
    End Sub
End Class
