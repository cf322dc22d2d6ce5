' Stand-in for one networked tester of type DT100: builds the packets it sends. The layout is the
' field definitions in order_precedence order, packed back to back from byte 0: the BASE rows of
' db/04_rows.sql, then the DT100 rows of tester_type.sql. Numbers are little-endian, text is ASCII
' padded with zero bytes.
' Readings follow a 10-step cycle, and every group-2 request moves one step on (a group-3 request
' repeats the current step): steps 0-3 mode RUN and step CHARGE, 4-6 RUN and DISCHARGE, 7-9 STOP
' and IDLE.
Public Class tester_device

    Public Const TESTER_TYPE_CODE As String = "DT100"
    Public ReadOnly name As String
    Private ReadOnly _group_version As Integer
    Private ReadOnly _serial_number As String
    Private _step As Integer = -1

    Public Sub New(ByVal tester_name As String, ByVal group_version As Integer, ByVal port As Integer)
        name = tester_name
        _group_version = group_version
        _serial_number = "SN" & port.ToString("000000")
    End Sub

    Public Function get_packet(ByVal group_number As Integer) As Byte()
        Dim current_step As Integer
        SyncLock Me
            If group_number = 2 Then _step += 1
            current_step = Math.Max(_step, 0)
        End SyncLock
        Dim cycle_step As Integer = current_step Mod 10
        Dim cycle_phase As Integer = If(cycle_step <= 3, 2, If(cycle_step <= 6, 3, 1)) ' lookup 2 CHARGE, 3 DISCHARGE, 1 IDLE
        Dim packet As New List(Of Byte)

        ' BASE, group 0
        put_number(packet, group_number, 2)                       ' 78 group_number, UNSIGNED
        put_number(packet, _group_version, 2)                     ' 57 group_version, UNSIGNED
        Dim size_offset As Integer = packet.Count
        put_number(packet, 0, 2)                                  ' 75 received_packet_size, UNSIGNED, set below
        put_text(packet, TESTER_TYPE_CODE, 8)                     ' 58 tester_type, 8 CHAR
        put_text(packet, name, 12)                                ' 60 tester_name, 12 CHAR
        put_text(packet, If(cycle_phase = 1, "STOP", "RUN"), 4)   ' mode, 4 CHAR

        If group_number = 2 Then
            put_number(packet, 1250 + cycle_step * 10, 4)                                 ' voltage, LONG
            put_number(packet, If(cycle_phase = 2, 45, If(cycle_phase = 3, 30, 0)), 2)   ' current, SIGNED
            put_number(packet, 25 + current_step Mod 5, 2)                                ' temperature, UNSIGNED
            put_number(packet, cycle_phase, 2)                                            ' step, UNSIGNED
            put_number(packet, 3 * (current_step \ 10) + Math.Min(Math.Max(cycle_step - 3, 0), 3), 2) ' discharge_time, UNSIGNED minutes
            put_number(packet, current_step, 2)                                           ' test_time, UNSIGNED
        Else
            put_text(packet, _serial_number, 8)                                           ' serial_number, 8 CHAR
            put_number(packet, current_step \ 10 + 1, 4)                                  ' cycle_count, LONG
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
