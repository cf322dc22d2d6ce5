Public Class cls_packet_data_definitions


    Public Const CONST_group_number_1 As Integer = 1
    Public Const CONST_group_number_2 As Integer = 2
    Public Const CONST_group_number_3 As Integer = 3


    ''' <summary>
    ''' Builds a request header for one group. Only the group number varies; every other field is
    ''' zero. group_number_to_query is narrowed to a Byte, so it must be 0-255 or the conversion
    ''' overflows.
    ''' </summary>
    Public Function get_header_bytes(ByVal group_number_to_query As Integer) As Byte()

        'DABS Packet Byte Stream
        'BeginMarker – 1 byte – (02H) – Byte 1
        Dim begin_marker() As Byte = {&H2}
        'MsgId – 1 byte – (0E H) – Byte 2
        Dim msgid() As Byte = {&HE}
        'MsgTotalLen – 2 bytes – Byte 3+4
        Dim total_length_bytes() As Byte = {&H0, &H0}
        'ServerAssignedDeviceId – 2 bytes – Byte 5 + 6
        Dim device_id_bytes() As Byte = {&H0, &H0}
        'PacketNumber – 2 bytes – Byte 7 + 8
        Dim packet_number_bytes() As Byte = {&H0, &H0}
        'GroupNumber – (2 bytes) Type 2 – Byte 9 + 10
        'Since we are always reading a single group within each data request, the first byte is set to group,
        'while the second byte of GroupNumber is always set to zero.
        Dim group_number_bytes() As Byte = {group_number_to_query, &H0}
        'GroupOffset – 2 bytes – Byte 11 + 12
        Dim group_offset_bytes() As Byte = {&H0, &H0}
        'ByteCount – 2 bytes – Byte 13 + 14
        Dim byte_count_bytes() As Byte = {&H0, &H0}
        'PacketData (Variable length) – Start Byte 15
        Dim header_bytes(14) As Byte

        ' Offsets are the documented byte number minus one, e.g. Byte 9 goes to index 8.
        ' header_bytes(14) holds 15 bytes, and index 14 stays zero.
        begin_marker.CopyTo(header_bytes, 0)
        msgid.CopyTo(header_bytes, 1)
        total_length_bytes.CopyTo(header_bytes, 2)
        device_id_bytes.CopyTo(header_bytes, 4)
        packet_number_bytes.CopyTo(header_bytes, 6)
        group_number_bytes.CopyTo(header_bytes, 8)
        group_offset_bytes.CopyTo(header_bytes, 10)
        byte_count_bytes.CopyTo(header_bytes, 12)

        Return header_bytes

    End Function


End Class
