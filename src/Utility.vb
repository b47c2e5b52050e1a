''' <summary>
''' Converts between raw byte values and text: a zero-terminated byte buffer becomes a string, and
''' bytes or 16-bit values become uppercase hexadecimal digit pairs and back. The encoders split a
''' value into bytes and then nibbles and call the smaller helpers, and the decoders mirror this by
''' recombining the high part times the base with the low part.
''' </summary>
Module Utility

    Function ConvertToVBString(ByRef c_string) As Object
        Dim index As Short
        Dim result As String = ""
        index = 0
        ' Stops at the first zero byte or after 256 characters, whichever comes first, so the
        ' terminator is never part of the result.
        Do While (index < 256) AndAlso (c_string(index) <> 0)
            result = result & Chr(c_string(index))
            index = index + 1
        Loop
        Return result
    End Function


    Public Sub MemSet(ByRef Buffer() As Byte, ByRef Value As Byte, ByRef Amount As Int32)
        Dim i As Short
        ' An Amount of zero or less runs no iterations and leaves the buffer untouched.
        For i = 0 To Amount - 1
            Buffer(i) = Value
        Next i
    End Sub
    Public Function bin_to_hex2(ByRef data_in As Byte) As String
        Dim lower_char As Byte
        Dim upper_char As Byte
        lower_char = (data_in Mod 16)
        upper_char = (data_in \ 16)
        ' Digits 0 to 9 add 48 to land on '0' to '9', and values 10 to 15 add 55 to land on 'A' to
        ' 'F'; for example, 171 gives lower 11 (shown as 'B') and upper 10 (shown as 'A'), so the
        ' result is "AB".
        If lower_char > 9 Then
            lower_char = lower_char + 55
        Else
            lower_char = lower_char + 48
        End If
        If upper_char > 9 Then
            upper_char = upper_char + 55
        Else
            upper_char = upper_char + 48
        End If
        Return Chr(upper_char) & Chr(lower_char)
    End Function
    Public Function bin_to_hex4(ByRef data_in As Short) As String
        Dim temp_byte_lower As Byte
        Dim temp_byte_upper As Byte
        ' The high byte is encoded first, so 4660 becomes "12" followed by "34".
        temp_byte_lower = (data_in Mod 256)
        temp_byte_upper = (data_in \ 256)
        Return bin_to_hex2(temp_byte_upper) & bin_to_hex2(temp_byte_lower)
    End Function

    Public Function hexchar_to_bin(ByRef in_char As Byte) As Byte
        Select Case (in_char)
            ' Lowercase letters and other characters match no case, so the function returns its
            ' default of 0.
            Case Asc("0"c) To Asc("9"c)
                hexchar_to_bin = in_char - 48
            Case Asc("A"c) To Asc("F"c)
                hexchar_to_bin = in_char - 55
        End Select
    End Function
    Public Function hex2_to_bin(ByRef in_string As String) As Byte
        Dim temp_byte As Byte
        Dim temp_result As Byte
        ' Only the first and last characters are used, so "3F" gives 3 * 16 + 15 = 63.
        temp_byte = Asc(Left(in_string, 1))  'get high nibble
        temp_result = (hexchar_to_bin(temp_byte) * 16)
        temp_byte = Asc(Right(in_string, 1)) 'get low nibble
        temp_result = temp_result + hexchar_to_bin(temp_byte)
        hex2_to_bin = temp_result
    End Function
    Public Function hex4_to_bin(ByRef in_string As String) As Short
        Dim temp_result As Short
        ' The first two characters form the high byte and the last two form the low byte, so
        ' "0102" gives 1 * 256 + 2 = 258.
        temp_result = (hex2_to_bin(Left(in_string, 2)) * 256)
        temp_result = temp_result + hex2_to_bin(Right(in_string, 2))
        hex4_to_bin = temp_result
    End Function

End Module
