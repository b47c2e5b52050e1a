''' <summary>
''' Calls the USB helpers directly, with no window open: a byte written through EE_Write and read
''' back through EE_Read, the unit's id, type and folder, the wrap of the sequence number, and the
''' hex conversions. Every test except the last connects the unit and opens it with SI_Open first,
''' because each of these helpers talks to the unit through hUSBDevice.
''' </summary>
Public Class USBTests

    <Fact>
    Public Sub EEPROM_round_trip_through_EE_Write_and_EE_Read()
        ConnectUnit()
        SI_Open(0, hUSBDevice)
        EE_Write(&H123, &H5A)
        ' The address goes out as high byte 1 and low byte &H23.
        Assert.Equal(&H5A, UnitByte(&H123))
        ' Byte &H23 is still erased, so the high byte of the address was not dropped.
        Assert.Equal(&HFF, UnitByte(&H23))
        Assert.Equal(&H5A, EE_Read(&H123))
    End Sub

    <Fact>
    Public Sub Get_Appid_and_Type_reads_the_unit_id_type_and_folder()
        ConnectUnit()
        SI_Open(0, hUSBDevice)
        Get_Appid_and_Type()
        Assert.Equal("AB123", App_id)
        Assert.Equal(UNIT_APP_TYPE, App_id_type)
        Assert.Equal("AB\", sw_pathname)
    End Sub

    <Fact>
    Public Sub Sequence_number_wraps_after_254()
        ConnectUnit()
        SI_Open(0, hUSBDevice)
        ' Each EE_Read advances SeqNum by one; from 254 the next value is 0, not 255.
        SeqNum = 253
        EE_Read(0)
        Assert.Equal(254, SeqNum)
        EE_Read(0)
        Assert.Equal(0, SeqNum)
    End Sub

    <Fact>
    Public Sub Hex_helpers_convert_both_ways()
        Assert.Equal("AB", bin_to_hex2(171))
        Assert.Equal("0F", bin_to_hex2(15))
        Assert.Equal("3012", bin_to_hex4(&H3012))
        Assert.Equal(10, hexchar_to_bin(Asc("A")))
        ' Only capital letters count as hex digits here; lowercase "a" gives 0.
        Assert.Equal(0, hexchar_to_bin(Asc("a")))
        Assert.Equal(63, hex2_to_bin("3F"))
        Assert.Equal(12288, hex4_to_bin("3000"))
        Assert.Equal(&H7FFF, hex4_to_bin(bin_to_hex4(&H7FFF)))
    End Sub
End Class
