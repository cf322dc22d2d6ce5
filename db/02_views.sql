-- DorsaVel views. The adapters select the columns their DataTables hold and filter on tester_id
-- (and entry_date); the extra tester_id columns are there for that filtering.
-- A reading's text is string_value, or numeric_value written as text.

-- First and last entry date per tester (also used by qvscs_get_min_max_date_for_tester).
CREATE VIEW dbo.qvscv_tester_min_max_entry_dates AS
SELECT tester_id,
       MIN(entry_date) AS min_entry_date,
       MAX(entry_date) AS max_entry_date
FROM dbo.qvscd_data_entry
GROUP BY tester_id;

-- Chart points: numeric readings of the fields the tester's preference (or, without one, the
-- field's default) shows on the graph. Series are named by field_description.
CREATE VIEW dbo.qvscv_chart AS
SELECT d.tester_id,
       f.field_description,
       d.numeric_value,
       d.entry_date
FROM dbo.qvscd_data_entry d
     INNER JOIN dbo.qvscd_tester_field f ON f.tester_field_id = d.tester_field_id
     LEFT OUTER JOIN dbo.qvscd_tester_field_preference p
         ON p.tester_id = d.tester_id AND p.tester_field_id = d.tester_field_id
WHERE COALESCE(p.show_on_graph, f.show_on_graph, false)
  AND d.numeric_value IS NOT NULL
ORDER BY d.entry_date, f.order_precedence;

-- Table (pivot) cells: every reading of the fields shown on the table.
CREATE VIEW dbo.qvscv_pivot_table AS
SELECT d.tester_id,
       f.field_name,
       COALESCE(d.string_value, CAST(d.numeric_value AS varchar)) AS field_value,
       d.entry_date,
       f.order_precedence,
       COALESCE(p.show_on_table, f.show_on_table, false) AS show_on_table
FROM dbo.qvscd_data_entry d
     INNER JOIN dbo.qvscd_tester_field f ON f.tester_field_id = d.tester_field_id
     LEFT OUTER JOIN dbo.qvscd_tester_field_preference p
         ON p.tester_id = d.tester_id AND p.tester_field_id = d.tester_field_id
WHERE COALESCE(p.show_on_table, f.show_on_table, false)
ORDER BY d.entry_date, f.order_precedence;

-- Events: readings flagged is_event (the value changed on a field with an event type), with the
-- event type's description (the event filter works on it) and the total/step/test times read in
-- the same poll.
CREATE VIEW dbo.qvscv_event AS
SELECT d.tester_id,
       f.field_description,
       et.description,
       COALESCE(d.string_value, CAST(d.numeric_value AS varchar)) AS value,
       d.entry_date,
       times.total_time,
       times.step_time,
       times.test_time
FROM dbo.qvscd_data_entry d
     INNER JOIN dbo.qvscd_tester_field f ON f.tester_field_id = d.tester_field_id
     INNER JOIN dbo.qvscpr_event_type et ON et.event_type_code = f.event_type_code
     CROSS JOIN LATERAL (SELECT MAX(t.numeric_value) FILTER (WHERE tf.field_name = 'total_time') AS total_time,
                                MAX(t.numeric_value) FILTER (WHERE tf.field_name = 'step_time') AS step_time,
                                MAX(t.numeric_value) FILTER (WHERE tf.field_name = 'test_time') AS test_time
                         FROM dbo.qvscd_data_entry t
                              INNER JOIN dbo.qvscd_tester_field tf ON tf.tester_field_id = t.tester_field_id
                         WHERE t.tester_id = d.tester_id AND t.entry_date = d.entry_date) times
WHERE d.is_event
ORDER BY d.entry_date, f.order_precedence;

-- Alarms drawn as vertical lines on the chart: events of fields whose event type is ALARM that
-- raise an alarm (a value other than 0 or empty). Ordered by entry_date, as cls_graph.create_alarms
-- merges neighbouring rows.
CREATE VIEW dbo.qvscv_base_alarms_by_tester AS
SELECT d.data_entry_id,
       d.tester_id,
       d.entry_date,
       COALESCE(d.string_value, CAST(d.numeric_value AS varchar)) AS field_value,
       d.numeric_value
FROM dbo.qvscd_data_entry d
     INNER JOIN dbo.qvscd_tester_field f ON f.tester_field_id = d.tester_field_id
WHERE d.is_event
  AND f.event_type_code = 'ALARM'
  AND COALESCE(d.string_value, CAST(d.numeric_value AS varchar)) NOT IN ('', '0')
ORDER BY d.entry_date, d.data_entry_id;

-- The tester information grid of the main form.
CREATE VIEW dbo.qvscv_tester_information AS
SELECT t.tester_id,
       t.tester_name,
       tt.description AS tester_type,
       t.active AS communication_to_tester_established,
       i.description AS interval,
       t.is_connection_ok
FROM dbo.qvscd_tester t
     LEFT OUTER JOIN dbo.qvsca_tester_type tt ON tt.tester_type_code = t.tester_type_code
     LEFT OUTER JOIN dbo.qvsca_interval i ON i.interval_code = t.interval_code;

-- The tester's latest snapshot: every reading of the last group 3 (snapshot) poll, including the
-- group 0 fields read in that same poll.
CREATE VIEW dbo.qvscv_snapshot AS
SELECT d.tester_id,
       f.field_description,
       COALESCE(d.string_value, CAST(d.numeric_value AS varchar)) AS the_value,
       f.order_precedence
FROM dbo.qvscd_data_entry d
     INNER JOIN dbo.qvscd_tester_field f ON f.tester_field_id = d.tester_field_id
WHERE f.group_number IN (0, 3)
  AND d.entry_date = (SELECT MAX(s.entry_date)
                      FROM dbo.qvscd_data_entry s
                           INNER JOIN dbo.qvscd_tester_field sf ON sf.tester_field_id = s.tester_field_id
                      WHERE s.tester_id = d.tester_id AND sf.group_number = 3)
ORDER BY f.order_precedence;
