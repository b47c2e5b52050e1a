Imports System.Reflection
Imports System.Runtime.ExceptionServices

''' <summary>
''' Test helpers: the stand-in unit (stubs/SiUSBXp.c) set up through its environment settings,
''' the program started as it starts itself, and the modal forms of a job answered.
''' </summary>
Friend Module ProgramUnderTest
    Friend Const UNIT_APP_TYPE As Byte = 7
    Friend EepromFile As String
    Friend PulseFile As String

    ''' <summary>
    ''' Connects a unit with application id AB123 whose EEPROM holds the given bytes and is erased
    ''' elsewhere.
    ''' </summary>
    Friend Sub ConnectUnit(ParamArray cells As (Address As Integer, Value As Byte)())
        Dim image(USER_EE_ADDRESS_MAX - 1) As Byte
        For i = 0 To image.Length - 1
            image(i) = &HFF
        Next
        For Each cell In cells
            image(cell.Address) = cell.Value
        Next
        EepromFile = Path.GetTempFileName()
        File.WriteAllBytes(EepromFile, image)
        PulseFile = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("SIUSBXP_APP_ID", "AB123")
        Environment.SetEnvironmentVariable("SIUSBXP_APP_TYPE", CStr(UNIT_APP_TYPE))
        Environment.SetEnvironmentVariable("SIUSBXP_EEPROM", EepromFile)
        Environment.SetEnvironmentVariable("SIUSBXP_PULSES", PulseFile)
    End Sub

    Friend Function UnitByte(address As Integer) As Byte
        Return File.ReadAllBytes(EepromFile)(address)
    End Function

    ''' <summary>Connects the unit and shows the main window, whose Load opens it.</summary>
    Friend Function StartProgram(ParamArray cells As (Address As Integer, Value As Byte)()) As MDIFormMain
        ConnectUnit(cells)
        Dim main As New MDIFormMain()
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' Runs job. Each message box that it shows is answered and its text returned; each other
    ''' modal form that it opens is handed to onDialog, then closed.
    ''' </summary>
    Friend Function WhileModal(job As Action, Optional onDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim messages As New List(Of String)
        Dim handled As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                Dim open = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso Not handled.Contains(f)).ToList()
                Dim box = open.FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                Dim dialog = If(box, open.LastOrDefault())
                If dialog Is Nothing Then Return
                handled.Add(dialog)
                ' Stopped meanwhile, so that a job of onDialog answers its own message boxes.
                timer.Stop()
                If box IsNot Nothing Then
                    messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                ElseIf onDialog IsNot Nothing Then
                    Try
                        onDialog(dialog)
                    Catch ex As Exception
                        failure = ex
                    End Try
                End If
                dialog.Close()
                timer.Start()
            End Sub
        timer.Start()
        Try
            job()
        Finally
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
        Return messages
    End Function

    ''' <summary>Opens the dialog of setting number index as const_dialog opens it.</summary>
    Friend Function OpenSetting(index As Integer, onDialog As Action(Of Form)) As List(Of String)
        Dim settings As New const_dialog()
        settings.Show()
        Try
            Return WhileModal(Sub() settings.List1.SelectedIndex = index, onDialog)
        Finally
            settings.Close()
        End Try
    End Function

    ''' <summary>Moves a scroll bar as a user's drag that ends at value does.</summary>
    Friend Sub Drag(bar As ScrollBar, value As Integer)
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bar, {New ScrollEventArgs(ScrollEventType.EndScroll, value)})
    End Sub

    ''' <summary>Clicks a control as a user does.</summary>
    Friend Sub Click(target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub
End Module
