-- Stand-in for a tester type's upgrade script: tester type DT100 (the tester stand-in, Tester.exe)
-- and its field definitions, which follow the BASE fields (order_precedence 1-6, 30 bytes) of every
-- packet. Runs as the program's Upgrade wizard runs a script (GO batches through the SQL Server
-- stand-in) or, without the GO lines, straight in PostgreSQL. Boolean values are written '1'/'0',
-- which both bit and boolean columns take.
-- Group 2 (operational, 44 bytes, received_packet_size 30): voltage (LONG, formula $ / 100.0),
-- current (SIGNED), temperature (UNSIGNED), step (UNSIGNED, lookup, STEP event), discharge_time
-- (UNSIGNED minutes shown as h:mm), test_time (UNSIGNED).
-- Group 3 (snapshot, 42 bytes, received_packet_size 28): serial_number (8 CHAR), cycle_count (LONG).

INSERT INTO dbo.qvsca_tester_type (tester_type_code, description, active)
VALUES ('DT100', 'DT100 battery tester', '1');
GO

INSERT INTO dbo.qvscd_tester_field
    (tester_type_code, field_name, field_description, order_precedence, data_type_count,
     show_on_graph, show_on_table, color, is_lookup, stream_data_type_code, database_data_type_code,
     event_type_code, is_constant_line, calculation_formula, line_thickness, dash_style_code,
     is_convert_minutes_to_hours_and_minutes_field, group_version, tester_field_type_code, group_number)
VALUES
    ('DT100', 'voltage', 'Voltage (V)', 10, 1, '1', '1', '-65536', '0', 'LONG', 'LONG',
     NULL, '0', '$ / 100.0', 2, 'SOLID', '0', 1, 'NORMAL', 2),
    ('DT100', 'current', 'Current (A)', 11, 1, '1', '1', '-16776961', '0', 'SIGNED', 'LONG',
     NULL, '0', NULL, 2, 'SOLID', '0', 1, 'NORMAL', 2),
    ('DT100', 'temperature', 'Temperature (C)', 12, 1, '1', '1', '-16744448', '0', 'UNSIGNED', 'LONG',
     NULL, '0', NULL, 2, 'DASH', '0', 1, 'NORMAL', 2),
    ('DT100', 'step', 'Step', 13, 1, '0', '1', '-1', '1', 'UNSIGNED', 'CHAR',
     'STEP', '0', NULL, 2, 'SOLID', '0', 1, 'NORMAL', 2),
    ('DT100', 'discharge_time', 'Discharge Time', 14, 1, '0', '1', '-1', '0', 'UNSIGNED', 'CHAR',
     NULL, '0', NULL, 2, 'SOLID', '1', 1, 'NORMAL', 2),
    ('DT100', 'test_time', 'Test Time (min)', 15, 1, '0', '1', '-1', '0', 'UNSIGNED', 'LONG',
     NULL, '0', NULL, 2, 'SOLID', '0', 1, 'NORMAL', 2),
    ('DT100', 'serial_number', 'Serial Number', 20, 8, '0', '0', '-1', '0', 'CHAR', 'CHAR',
     NULL, '0', NULL, 2, 'SOLID', '0', 1, 'NORMAL', 3),
    ('DT100', 'cycle_count', 'Cycle Count', 21, 1, '0', '0', '-1', '0', 'LONG', 'LONG',
     NULL, '0', NULL, 2, 'SOLID', '0', 1, 'NORMAL', 3);
GO

INSERT INTO dbo.qvsca_tester_field_lookup_value (tester_field_id, lookup_value, return_value)
SELECT tester_field_id, '1', 'IDLE' FROM dbo.qvscd_tester_field WHERE tester_type_code = 'DT100' AND field_name = 'step'
UNION ALL
SELECT tester_field_id, '2', 'CHARGE' FROM dbo.qvscd_tester_field WHERE tester_type_code = 'DT100' AND field_name = 'step'
UNION ALL
SELECT tester_field_id, '3', 'DISCHARGE' FROM dbo.qvscd_tester_field WHERE tester_type_code = 'DT100' AND field_name = 'step';
GO

-- A running data logger refetches the field definitions when this date changes.
UPDATE dbo.qvsca_settings SET ethernet_data_updated_date = date_trunc('second', CURRENT_TIMESTAMP);
GO
