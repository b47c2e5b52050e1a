Module const_file
    Public Const USER_EE_ADDRESS_MAX = 4096
    ''' <summary>
    ''' Set True at the start of each load and cleared only by the error handler, so it shows
    ''' whether the last load ran without a runtime error.
    ''' </summary>
    Public const_file_loaded_flag As Boolean
    ''' <summary>
    ''' These three arrays are parallel, written at the same slot for each FUNCTION entry. Valid
    ''' slots run from 0 to const_function_count minus 1, which allows at most 201 entries with
    ''' bounds of 200.
    ''' </summary>
    Public const_function(200) As String
    Public const_function_dialog(200) As String
    Public const_function_index(200) As Short
    Public const_function_count As Short
    Public App_id As String
    Public App_id_type As Byte
    ''' <summary>
    ''' Holds the whole definition file with a CR after each line. get_line and the goto routines
    ''' scan it through s_index, a 1-based character position.
    ''' </summary>
    Public a As String
    Public const_file_application As String
    Public Const_File_Version As String
    Public selected_dialog_index As Short
    Public const_file_start As Short
    Public const_file_size As Short
    Public s_index As Short
    Public s_length As Short
    Public s_line As String
    Public pathname As String
    Public sw_pathname As String

    Sub load_const_file()
        Dim endoffile As Boolean
        Dim fileref As String
        Dim r As Short
        endoffile = False
        const_function_count = 0
        const_file_loaded_flag = True
        a = ""
        ' Any runtime error from here on jumps to file_not_found, not only a missing file. A
        ' non-numeric START or SIZE value failing CShort, or a 202nd FUNCTION entry past the array
        ' bounds, ends the load the same way.
        On Error GoTo file_not_found
        fileref = pathname & sw_pathname & App_id & ".def"
        FileOpen(2, fileref, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
        Do Until EOF(2)
            If EOF(2) Then
                Exit Do
            End If
            s_line = LineInput(2)
            ' The CR appended here is the line end that get_line searches for.
            a = a & s_line & vbCr
        Loop
        FileClose(2)
        ' Parsing starts again at the buffer's first character and goes line by line until an END
        ' line or the end of the buffer.
        s_index = 1
        Do Until endoffile = True Or s_index > Len(a)
            r = get_line()
            If Mid(s_line, 1, s_length) = "APPLICATION" Then
                r = get_line()
                const_file_application = Mid(s_line, 1, s_length)
            End If
            If Mid(s_line, 1, s_length) = "VERSION" Then
                r = get_line()
                Const_File_Version = Mid(s_line, 1, s_length)
            End If
            If Mid(s_line, 1, s_length) = "START" Then
                r = get_line()
                const_file_start = CShort(Mid(s_line, 1, s_length))
            End If
            If Mid(s_line, 1, s_length) = "SIZE" Then
                r = get_line()
                const_file_size = CShort(Mid(s_line, 1, s_length))
            End If
            If Mid(s_line, 1, s_length) = "FUNCTION" Then
                ' A FUNCTION block is three lines: the name, one line that is skipped, then the
                ' dialog. The index stored is get_line's return value, the buffer position where
                ' the dialog line begins. For example, it is 40 if that line starts at the 40th
                ' character.
                r = get_line()
                const_function(const_function_count) = Mid(s_line, 1, s_length)
                r = get_line()
                r = get_line()
                const_function_dialog(const_function_count) = Mid(s_line, 1, s_length)
                const_function_index(const_function_count) = r
                const_function_count = const_function_count + 1
            End If
            If Mid(s_line, 1, s_length) = "END" Then
                endoffile = True
            End If
        Loop
        Exit Sub
file_not_found:
        MsgBox("Error - File " & App_id & ".def not found.  All setting operations suspended.")
        const_file_loaded_flag = False
        Exit Sub
    End Sub

    ''' <summary>
    ''' Reads the line at s_index into s_line and s_length, moves s_index past its CR and returns
    ''' the line's start. Example: buffer "AB"+CR+"C"+CR with s_index 1 gives s_line "AB", s_length
    ''' 2, s_index 4, result 1. Past the buffer's end it gives an empty line.
    ''' </summary>
    Function get_line() As Short
        Dim c As Short
        Dim l As Short

        c = s_index
        l = s_index

        Do Until l > Len(a) OrElse Mid(a, l, 1) = vbCr
            l = l + 1
        Loop

        s_length = (l) - (s_index)
        s_line = Mid(a, s_index, s_length)
        s_index = l + 1

        get_line = c
    End Function

    ''' <summary>
    ''' Each goto routine reads forward line by line from the current s_index until s_line equals
    ''' its keyword. If s_line already holds the keyword, nothing is read and the position stays
    ''' put.
    ''' </summary>
    Public Sub goto_DATA_line()
        Do Until Mid(s_line, 1, s_length) = "DATA"
            get_line()
        Loop
    End Sub

    Public Sub goto_DEFAULT_line()
        Do Until Mid(s_line, 1, s_length) = "DEFAULT"
            get_line()
        Loop
    End Sub

    Public Sub goto_ADDRESS_line()
        Do Until Mid(s_line, 1, s_length) = "ADDRESS"
            get_line()
        Loop
    End Sub

    Public Sub goto_APPLICATION_line()
        Do Until Mid(s_line, 1, s_length) = "APPLICATION"
            get_line()
        Loop
    End Sub

    Public Sub goto_VERSION_line()
        Do Until Mid(s_line, 1, s_length) = "VERSION"
            get_line()
        Loop
    End Sub

    Public Sub goto_START_line()
        Do Until Mid(s_line, 1, s_length) = "START"
            get_line()
        Loop
    End Sub

    Public Sub goto_SIZE_line()
        Do Until Mid(s_line, 1, s_length) = "SIZE"
            get_line()
        Loop
    End Sub

End Module
