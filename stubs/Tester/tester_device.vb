' Stand-in for one networked tester of type DT100: builds the packets it sends. The layout is the
' field definitions, in order_precedence order, packed back to back from byte 0 (the BASE rows of
' db/04_rows.sql, then the DT100 rows of tester_type.sql); numbers are little-endian, text is ASCII
' padded with zero bytes.
' Readings follow a 10-step cycle; every group-2 request moves one step on (a group-3 request
' repeats the current step): steps 0-6 mode RUN (state CHARGING at 0-3, DISCHARGING at 4-6),
' steps 7-9 mode STOP (state IDLE).
Public Class tester_device

    Public Const TESTER_TYPE_CODE As String = "DT100"
    Public ReadOnly name As String
    Private ReadOnly _group_version As Integer
    Private _step As Integer = -1

    Public Sub New(ByVal tester_name As String, ByVal group_version As Integer)
        name = tester_name
        _group_version = group_version
    End Sub

    Public Function get_packet(ByVal group_number As Integer) As Byte()
        Dim current_step As Integer
        SyncLock Me
            If group_number = 2 Then _step += 1
            current_step = Math.Max(_step, 0)
        End SyncLock
        Dim cycle_step As Integer = current_step Mod 10
        Dim running As Boolean = cycle_step <= 6
        Dim packet As New List(Of Byte)

        ' BASE, group 0
        put_number(packet, group_number, 2)             ' 78 group_number, UNSIGNED
        put_number(packet, _group_version, 2)           ' 57 group_version, UNSIGNED
        Dim size_offset As Integer = packet.Count
        put_number(packet, 0, 2)                        ' 75 received_packet_size, UNSIGNED, set below
        put_text(packet, TESTER_TYPE_CODE, 8)           ' 58 tester_type, CHAR x8
        put_text(packet, name, 12)                      ' 60 tester_name, CHAR x12
        put_text(packet, If(running, "RUN", "STOP"), 4) ' mode, CHAR x4

        If group_number = 2 Then
            ' DT100, group 2
            put_number(packet, 1200 + cycle_step * 15, 4)                          ' voltage, LONG, $ / 100.0 gives volts
            put_number(packet, If(running, 40 + cycle_step * 3, 0), 2)            ' current, SIGNED
            put_number(packet, 25 + current_step Mod 5, 2)                         ' temperature, UNSIGNED
            put_number(packet, If(Not running, 1, If(cycle_step <= 3, 2, 3)), 2)   ' state, UNSIGNED, lookup
            put_number(packet, 90 + current_step, 2)                               ' run_time, UNSIGNED, minutes
        Else
            ' DT100, group 3
            put_text(packet, "SN" & name, 8)                                       ' serial_number, CHAR x8
            put_number(packet, 1000 + current_step, 4)                             ' cycle_count, LONG
        End If

        ' Field 75 is what the program reads past its 14 bytes: the packet's length less 14.
        Dim size As Integer = packet.Count - 14
        packet(size_offset) = CByte(size And &HFF)
        packet(size_offset + 1) = CByte(size >> 8)
        Return packet.ToArray()
    End Function

    Private Sub put_number(ByVal packet As List(Of Byte), ByVal value As Long, ByVal number_of_bytes As Integer)
        For i As Integer = 0 To number_of_bytes - 1
            packet.Add(CByte((value >> (8 * i)) And &HFF))
        Next
    End Sub

    Private Sub put_text(ByVal packet As List(Of Byte), ByVal text As String, ByVal number_of_bytes As Integer)
        For i As Integer = 0 To number_of_bytes - 1
            packet.Add(If(i < text.Length, CByte(AscW(text(i)) And &H7F), CByte(0)))
        Next
    End Sub

End Class
