Option Strict Off
Option Explicit On
Friend Class MDIFormMain

    ''' <summary>
    ''' The unit must be found and opened before Get_Appid_and_Type can ask it for its id, and that
    ''' id names the definition file, so the order of these steps matters.
    ''' </summary>
    Private Sub MDIFormMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim NumDevices As Int32

        ' Without a unit nothing can be read or set, so the application ends as Send_BL_Command
        ' does on a USB error.
        SI_GetNumDevices(NumDevices)
        If NumDevices = 0 Then
            MsgBox("No USB device found.  Application is exiting. Connect hardware and try again.")
            End
        End If
        ' Device 0 is the first unit found; hUSBDevice is the handle that every later USB call
        ' uses, until FormClosed closes it.
        If SI_Open(0, hUSBDevice) <> F32x_SUCCESS Then
            MsgBox("Error opening USB.  Application is exiting. Reset hardware and try again.")
            End
        End If

        Get_Appid_and_Type()
        ' The definition file is looked for at pathname & sw_pathname & App_id & ".def".
        pathname = My.Application.Info.DirectoryPath & "\"
        load_const_file()
        ' The settings menu works only when the definition file loaded; otherwise const_dialog
        ' would have no functions to list.
        mnuModifySettings.Enabled = const_file_loaded_flag
    End Sub

    Private Sub MDIFormMain_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        SI_Close(hUSBDevice)
    End Sub

    Private Sub mnuModifySettings_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuModifySettings.Click
        const_dialog.ShowDialog()
    End Sub

    Private Sub mnuRTMonitor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuRTMonitor.Click
        ' Opened as a child window of the main form, without blocking it; the start-up test finds
        ' it among MdiChildren.
        IO_form.MdiParent = Me
        IO_form.Show()
    End Sub

    Private Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub
End Class
