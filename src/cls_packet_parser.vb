''' <summary>
''' Turns a slice of a device packet into a qvscd_data_entry row, using the data type tables, the
''' lookup values and the conversion stored procedures.
''' </summary>
Public Class cls_packet_parser

    Private _dset_vsc As dset_vsc
    Private stored_procedures As dset_vscTableAdapters.StoredProcedureTableAdapter

    Public Sub New(ByVal dset_vsc As dset_vsc)
        _dset_vsc = dset_vsc
        stored_procedures = New dset_vscTableAdapters.StoredProcedureTableAdapter
    End Sub

    ''' <summary>
    ''' Returns Nothing when the field has no stream data type. The returned row is created but not
    ''' added to the table; the caller has to add it.
    ''' </summary>
    Public Function parse_byte_stream(ByVal byte_stream() As Byte, ByVal tester_id As Integer, ByVal drow_tester_field As dset_vsc.qvscd_tester_fieldRow, ByVal start_position As Integer, _
                     ByVal number_of_bytes_to_read As Integer, ByVal date_time As Date) As DataRow
        '1.  If the database data type is a char and the stream data type is a long – pad the entry with 0’s to fill the entire long
        '2.  If the database data type is a char and the stream data type is a char then build the string  

        '1.  Look up the value in the lookup table, if the tester field is a lookup field
        '2.  If no match is found and the stream data type is NOT char then use zero as the value
        '3.  If no match is is found and the stream data type is char then use the incoming string as the value
        '4.  Convert the value if there is a calculation - the calculation formula can reference this tester field for the conversion
        '5.  If there is value produced, create an Event (I.E. converted value != previous converted value)

        Dim drow_entry As dset_vsc.qvscd_data_entryRow = Nothing
        Dim drow_database_data_type As dset_vsc.qvsca_data_typeRow = Nothing
        ' BitConverter.ToString writes each byte as two hex digits plus a dash, e.g. {&H2, &HE}
        ' gives "02-0E". That makes three characters per byte.
        Dim full_byte_string As String = BitConverter.ToString(byte_stream, 0)
        Dim human_readable_string As String = ""
        Dim drow_stream_data_type As dset_vsc.qvsca_data_typeRow = Nothing

        If Not IsDBNull(drow_tester_field("stream_data_type_code")) Then

            drow_database_data_type = get_database_data_type_row(drow_tester_field)
            drow_stream_data_type = get_stream_data_type_row(drow_tester_field)
            'Parses the human readable string based on the number of bytes, and the stream data type code.
            human_readable_string = ""
            ' start_position is a 1-based character position in that dashed string, not a byte
            ' index: byte n (counting from 0) starts at character 3n+1.
            human_readable_string = get_human_readable_string(number_of_bytes_to_read, full_byte_string, start_position, drow_tester_field, human_readable_string)
            'Get a new data entry row
            drow_entry = _dset_vsc.qvscd_data_entry.Newqvscd_data_entryRow
            'Fill data entry row with default values
            drow_entry("tester_field_id") = drow_tester_field("tester_field_id")
            drow_entry("tester_id") = tester_id
            drow_entry("entry_date") = date_time

            If drow_stream_data_type("is_numeric") Then
                ' The little-endian hex digits become a decimal string, e.g. "0102" gives "258".
                Dim stream_long As Long = convert_hex_string_to_long(human_readable_string)
                ' SIGNED readings are sign-extended from the width of the hex digits read.
                Dim stream_bits As Integer = human_readable_string.Length * 4
                If CStr(drow_tester_field("stream_data_type_code")) = "SIGNED" AndAlso stream_bits < 64 AndAlso stream_long >= (1L << (stream_bits - 1)) Then
                    stream_long -= (1L << stream_bits)
                End If
                human_readable_string = stream_long.ToString
            End If


            If drow_tester_field("is_lookup") Then

                If drow_database_data_type("is_numeric") Then
                    drow_entry("numeric_value") = CDbl(lookup_value(drow_tester_field, drow_database_data_type, human_readable_string))
                    ' A formula's procedure takes an Integer, so with a formula the value is
                    ' rounded to a whole number and must fit in Int32.
                    drow_entry("numeric_value") = convert_value_from_calculation_formula(drow_tester_field, drow_entry("numeric_value"))
                    record_event(tester_id, drow_tester_field, drow_entry("numeric_value"), drow_entry)
                Else
                    drow_entry("string_value") = lookup_value(drow_tester_field, drow_database_data_type, human_readable_string)
                    record_event(tester_id, drow_tester_field, drow_entry("string_value"), drow_entry)
                End If

            ElseIf drow_database_data_type("is_numeric") Then

                ' For a CHAR stream stored in a numeric column, the text must parse as a number or
                ' CDbl throws.
                drow_entry("numeric_value") = CDbl(human_readable_string)
                drow_entry("numeric_value") = convert_value_from_calculation_formula(drow_tester_field, drow_entry("numeric_value"))
                record_event(tester_id, drow_tester_field, drow_entry("numeric_value"), drow_entry)

            Else

                'Record hours and minutes values for discharge time
                If drow_tester_field("is_convert_minutes_to_hours_and_minutes_field") And IsNumeric(human_readable_string) Then
                    human_readable_string = convert_value_from_calculation_formula(drow_tester_field, human_readable_string)
                    ' Formula output in minutes is shown as hours and minutes, e.g. 135 gives
                    ' "2:15".
                    human_readable_string = convert_value_to_hours_and_minutes(human_readable_string)
                End If

                drow_entry("string_value") = human_readable_string
                record_event(tester_id, drow_tester_field, drow_entry("string_value"), drow_entry)

            End If

        End If

        Return drow_entry

    End Function

    ''' <summary>
    ''' Reads number_of_bytes_to_read bytes stepping 3 characters at a time. CHAR keeps printable
    ''' ASCII from 32 to 126. LONG, SIGNED and UNSIGNED prepend each byte, so bytes 01 02 give
    ''' "0201" (little-endian). Any other code returns the input unchanged.
    ''' </summary>
    Private Function get_human_readable_string(ByVal number_of_bytes_to_read As Integer, ByVal hexidecimal_string As String, ByVal start_position As Integer, ByVal drow As dset_vsc.qvscd_tester_fieldRow, ByVal human_readable_string As String) As String
        Dim human_long As Long = 0
        Dim current_byte As String = ""

        For count As Integer = 0 To (number_of_bytes_to_read * 3) - 1 Step 3

            current_byte = Mid(hexidecimal_string, start_position + count, 2)
            human_long = Long.Parse(current_byte, Globalization.NumberStyles.HexNumber)

            Select Case drow("stream_data_type_code")
                Case "CHAR"

                    'The following condition filters out the *(double asterisk), which is not a printable character(Chr(42)), 
                    'but represents no value when parsing MPC-x values, for example - MPC-F0*F look in excel - MPC_formulas.xlsx
                    If human_long >= 32 And human_long <= 126 Then
                        human_readable_string &= Chr(CInt(human_long.ToString))
                    Else
                        ' A single non-printable byte is returned as its decimal value, e.g. 00
                        ' gives "0". In multi-byte strings such bytes are dropped.
                        If number_of_bytes_to_read = 1 Then
                            human_readable_string = human_long
                        End If
                    End If


                Case "LONG", "SIGNED", "UNSIGNED"
                    human_readable_string = current_byte & human_readable_string

            End Select
        Next

        Return human_readable_string

    End Function

    ''' <summary>
    ''' Result is returned as a string, e.g. 4 bytes with a count of 3 gives "12". Returns "-1"
    ''' unless exactly one data type row matches.
    ''' </summary>
    Public Function get_number_of_bytes_to_read(ByVal stream_data_type_code As String, ByVal data_type_count As Integer) As String
        'Multiple the number of this data type (ex: LONG) by the number of times it should repeat
        'Most of the times only one value, so the count should be no more than 1
        'In the case of a CHAR whose count is greater than 1, it indicates that we are dealing with a string of words, not a single value

        'Given the drow_tester_field.stream_data_type_code and data_type_count.
        'Return the number_of_bytes_to_read based on stream_data_type_code and data_type_count.
        Dim number_of_bytes_to_read As Integer = -1
        Dim drow_stream_data_type() As DataRow = _dset_vsc.qvsca_data_type.Select("data_type_code='" & stream_data_type_code & "'")

        If drow_stream_data_type.Length = 1 Then
            number_of_bytes_to_read = drow_stream_data_type(0).Item("number_of_bytes") * data_type_count
        End If

        Return CStr(number_of_bytes_to_read)

    End Function

    Private Function convert_hex_string_to_long(ByVal hex_string As String) As Long

        Dim long_value As Long = CLng("&H" & hex_string)

        Return long_value

    End Function

    ''' <summary>
    ''' Uses the first matching lookup row. With no match, numeric database types get "0" and others
    ''' keep the raw string. Quotes are doubled so the value can sit inside the Select filter.
    ''' </summary>
    Private Function lookup_value(ByVal drow_tester_field As dset_vsc.qvscd_tester_fieldRow, ByVal drow_database_data_type As dset_vsc.qvsca_data_typeRow, ByVal human_readable_string As String) As String
        'Given the tester_field_id and the stream value, return the string_return_value or numeric_return_value.

        'Return the string_return_value or numeric_return_value

        'select return_value
        'from qvsca_tester_field_lookup_value
        'where tester_field_id = drow_tester_field.tester_field_id
        'and lookup_value = human_readable_string

        'if zero columns are found then return 0 if database datatype is numeric, otherwise return human_readable_string
        'if 1 row was selected then return return_value

        Dim return_value As String = human_readable_string
        Dim drow_value() As DataRow = _dset_vsc.qvsca_tester_field_lookup_value.Select("tester_field_id=" & drow_tester_field.Item("tester_field_id") & " AND lookup_value='" & human_readable_string.Replace("'", "''") & "'")

        If drow_value.Length > 0 Then
            return_value = drow_value(0).Item("return_value")
        ElseIf drow_database_data_type("is_numeric") Then
            return_value = "0"
        End If

        Return return_value

    End Function

    Public Function get_database_data_type_row(ByVal drow_tester_field As dset_vsc.qvscd_tester_fieldRow) As dset_vsc.qvsca_data_typeRow

        Dim drow_data_type() As DataRow = _dset_vsc.qvsca_data_type.Select("data_type_code='" & drow_tester_field("database_data_type_code") & "'")

        If drow_data_type.Length > 0 Then
            Return drow_data_type(0)
        Else
            Return Nothing
        End If

    End Function

    Public Function get_stream_data_type_row(ByVal drow_tester_field As dset_vsc.qvscd_tester_fieldRow) As dset_vsc.qvsca_data_typeRow

        Dim drow_data_type() As DataRow = _dset_vsc.qvsca_data_type.Select("data_type_code='" & drow_tester_field("stream_data_type_code") & "'")

        If drow_data_type.Length > 0 Then
            Return drow_data_type(0)
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Sets is_event only for fields with an event_type_code. The procedure's output lands in
    ''' record_as_an_event and means "matches the previous value", so an event is flagged when it
    ''' comes back False.
    ''' </summary>
    Private Sub record_event(ByVal tester_id As Integer, ByVal drow_tester_field As dset_vsc.qvscd_tester_fieldRow, ByVal new_value As String, ByVal drow_entry As dset_vsc.qvscd_data_entryRow)

        If Not IsDBNull(drow_tester_field("event_type_code")) Then

            Dim record_as_an_event As Boolean = True

            stored_procedures.qvscs_does_new_value_match_previous_value(tester_id, drow_tester_field("tester_field_id"), new_value, record_as_an_event)

            If Not record_as_an_event Then
                drow_entry("is_event") = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' With no calculation_formula, the value is returned unchanged as a Double.
    ''' </summary>
    Public Function convert_value_from_calculation_formula(ByVal drow_tester_field As dset_vsc.qvscd_tester_fieldRow, ByVal value_to_convert As Double) As Double
        'This method will convert the value_to_convert based on the tester_field.calculation_formula if the 
        'tester_field.calculation_formula is NOT NULL. Before converting, the "$" in the calculation formula must be replaced with tester_data_entry.numeric_value,
        'stored procedure qvscs_convert_data_entry_value performs the conversion.

        Dim numeric_value As Double = value_to_convert

        If Not IsDBNull(drow_tester_field("calculation_formula")) Then
            stored_procedures.qvscs_convert_data_entry_value(value_to_convert, drow_tester_field("tester_field_id"), numeric_value)
        End If

        Return numeric_value

    End Function

    ''' <summary>
    ''' Minutes are padded to two digits, e.g. 5 gives "0:05".
    ''' </summary>
    Public Function convert_value_to_hours_and_minutes(ByVal number_of_minutes As Integer) As String

        Dim retval As String = ""
        Dim hours = number_of_minutes \ 60
        Dim minutes = number_of_minutes Mod 60

        retval = hours & ":"

        If minutes.ToString.Length = 1 Then
            retval &= "0"
        End If

        retval &= minutes

        Return retval

    End Function

End Class
