-- DorsaVel reference rows: the codes the program names, the single settings row, the BASE field
-- definitions (tester_field_ids 57, 58, 60, 75 and 78 are hard-coded in
-- cls_ethernet_communications.vb) and the diagnostics export tables.

-- Byte sizes of the stream types; LONG, SIGNED and UNSIGNED are decoded little-endian.
INSERT INTO dbo.qvsca_data_type (data_type_code, description, number_of_bytes, is_numeric) VALUES
    ('CHAR', 'Character (1 byte)', 1, false),
    ('LONG', 'Long integer (4 bytes)', 4, true),
    ('SIGNED', 'Signed integer (2 bytes)', 2, true),
    ('UNSIGNED', 'Unsigned integer (2 bytes)', 2, true);

-- value is in minutes: an interval is due when the minute counter is a multiple of it.
INSERT INTO dbo.qvsca_interval (interval_code, description, value) VALUES
    ('1MINUTE', 'Every minute', 1),
    ('5MINUTE', 'Every 5 minutes', 5),
    ('15MINUTE', 'Every 15 minutes', 15),
    ('30MINUTE', 'Every 30 minutes', 30),
    ('1HOUR', 'Every hour', 60);

INSERT INTO dbo.qvsca_status (status_code, description, active) VALUES
    ('DATALOG', 'Data logging', true);

INSERT INTO dbo.qvsca_tester_type (tester_type_code, description, active) VALUES
    ('BASE', 'Fields common to all testers', true);

-- dash_value is cast to DevExpress.XtraCharts.DashStyle (Empty 0, Solid 1, Dash 2, Dot 3,
-- DashDot 4, DashDotDot 5).
INSERT INTO dbo.qvscpr_dash_style (dash_style_code, description, dash_value) VALUES
    ('SOLID', 'Solid', 1),
    ('DASH', 'Dash', 2),
    ('DOT', 'Dot', 3),
    ('DASHDOT', 'Dash dot', 4),
    ('DASHDOTDOT', 'Dash dot dot', 5);

-- Off the ZALTADOR domain the preference screen shows NORMAL fields only; INACTIVE ones are kept
-- for the domain's users.
INSERT INTO dbo.qvscpr_tester_field_type (tester_field_type_code, description, active) VALUES
    ('NORMAL', 'Normal', true),
    ('INACTIVE', 'Inactive', true);

-- ALARM events are also drawn on the chart (qvscv_base_alarms_by_tester).
INSERT INTO dbo.qvscpr_event_type (event_type_code, description, active) VALUES
    ('MODE', 'Mode change', true),
    ('ALARM', 'Alarm', true),
    ('STEP', 'Step change', true);

INSERT INTO dbo.qvsca_settings
    (settings_id, ethernet_data_updated_date, last_reminded_about_update_date,
     how_often_to_remind_about_update_in_days, number_of_data_entry_rows_to_import_per_pass)
VALUES (1, CAST(CURRENT_DATE AS timestamp), CAST(CURRENT_DATE AS timestamp), 7, 1000);

-- The BASE fields open every packet of both streams (group 0), in this order, 30 bytes in all
-- (the identity read takes 51): group_number, group_version and received_packet_size as 2-byte
-- UNSIGNED, then the tester type (8 CHAR), the tester name (12 CHAR) and the mode (4 CHAR, e.g.
-- RUN or STOP; a change is a MODE event).
INSERT INTO dbo.qvscd_tester_field
    (tester_field_id, tester_type_code, field_name, field_description, order_precedence, data_type_count,
     show_on_graph, show_on_table, color, is_lookup, stream_data_type_code, database_data_type_code,
     event_type_code, is_constant_line, calculation_formula, line_thickness, dash_style_code,
     is_convert_minutes_to_hours_and_minutes_field, group_version, tester_field_type_code, group_number)
VALUES
    (78, 'BASE', 'group_number', 'Group Number', 1, 1, false, false, '-1', false, 'UNSIGNED', 'LONG',
     NULL, false, NULL, 2, 'SOLID', false, 0, 'NORMAL', 0),
    (57, 'BASE', 'group_version', 'Group Version', 2, 1, false, false, '-1', false, 'UNSIGNED', 'LONG',
     NULL, false, NULL, 2, 'SOLID', false, 0, 'NORMAL', 0),
    (75, 'BASE', 'received_packet_size', 'Received Packet Size', 3, 1, false, false, '-1', false, 'UNSIGNED', 'LONG',
     NULL, false, NULL, 2, 'SOLID', false, 0, 'NORMAL', 0),
    (58, 'BASE', 'tester_type', 'Tester Type', 4, 8, false, false, '-1', false, 'CHAR', 'CHAR',
     NULL, false, NULL, 2, 'SOLID', false, 0, 'NORMAL', 0),
    (60, 'BASE', 'tester_name', 'Tester Name', 5, 12, false, false, '-1', false, 'CHAR', 'CHAR',
     NULL, false, NULL, 2, 'SOLID', false, 0, 'NORMAL', 0),
    (61, 'BASE', 'mode', 'Mode', 6, 4, false, true, '-1', false, 'CHAR', 'CHAR',
     'MODE', false, NULL, 2, 'SOLID', false, 0, 'NORMAL', 0);

-- Exported tables, file "<sort_order>. <table_name>.txt" (one digit), imported into <table_name>_dat.
-- A table without a tester_id or entry_date parameter is exported whole; group_number adds the
-- tester's snapshot readings whatever their date.
-- The tables get diagnostics_table_id 1, 2 and 3.
INSERT INTO dbo.qvscr_diagnostics_table (table_name, sort_order) VALUES
    ('qvscd_tester', 1),
    ('qvscd_tester_field_preference', 2),
    ('qvscd_data_entry', 3);

INSERT INTO dbo.qvscr_diagnostics_table_where_parameter (diagnostics_table_id, field_name, sort_order) VALUES
    (1, 'tester_id', 1),
    (2, 'tester_id', 1),
    (3, 'tester_id', 1),
    (3, 'entry_date', 2),
    (3, 'group_number', 3);

-- The field definitions' ids were given: their identity continues after them.
SELECT setval(pg_get_serial_sequence('dbo.qvscd_tester_field', 'tester_field_id'),
              (SELECT MAX(tester_field_id) FROM dbo.qvscd_tester_field));
