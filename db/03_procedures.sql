-- DorsaVel stored procedures, as PostgreSQL functions. Parameter names are the adapters' SqlParameter
-- names without '@'; output parameters are INOUT. Functions without outputs return void.

-- A preference row for every (tester, field of the tester's type) pair that has none, with the
-- field's defaults. The preference screen loads a tester's fields by joining on its type, so the
-- preference rows follow that same join.
CREATE FUNCTION dbo.qvscs_insert_tester_default_preferences() RETURNS void
    LANGUAGE sql AS
$$
    INSERT INTO dbo.qvscd_tester_field_preference
        (tester_id, tester_field_id, color, line_thickness, dash_style_code, show_on_graph, show_on_table)
    SELECT t.tester_id, f.tester_field_id, f.color, f.line_thickness, f.dash_style_code, f.show_on_graph, f.show_on_table
    FROM dbo.qvscd_tester t
         INNER JOIN dbo.qvscd_tester_field f ON f.tester_type_code = t.tester_type_code
    WHERE NOT EXISTS (SELECT 1
                      FROM dbo.qvscd_tester_field_preference p
                      WHERE p.tester_id = t.tester_id AND p.tester_field_id = f.tester_field_id);
$$;

-- The change signal the data logger watches.
CREATE FUNCTION dbo.qvscs_update_ethernet_data_updated_date(new_date timestamp) RETURNS void
    LANGUAGE sql AS
$$
    UPDATE dbo.qvsca_settings SET ethernet_data_updated_date = new_date;
$$;

-- The tester's first and last entry dates. The callers copy them into non-nullable dates, so a
-- tester without readings gets the current time (to the second) for both.
CREATE FUNCTION dbo.qvscs_get_min_max_date_for_tester(tester_id integer, INOUT min_date timestamp, INOUT max_date timestamp)
    LANGUAGE plpgsql AS
$$
BEGIN
    SELECT v.min_entry_date, v.max_entry_date INTO min_date, max_date
    FROM dbo.qvscv_tester_min_max_entry_dates v
    WHERE v.tester_id = qvscs_get_min_max_date_for_tester.tester_id;
    min_date := COALESCE(min_date, date_trunc('second', localtimestamp));
    max_date := COALESCE(max_date, date_trunc('second', localtimestamp));
END
$$;

-- Removes what is marked for deletion. A tester deleted on the configure screen
-- (max_deletion_date 2999-01-01) goes with all its rows; an archived tester loses its readings up
-- to max_deletion_date (the archive exported them) and is unmarked.
CREATE FUNCTION dbo.qvscs_delete_tester_data() RETURNS void
    LANGUAGE plpgsql AS
$$
BEGIN
    DELETE FROM dbo.qvscd_data_entry d
    USING dbo.qvscd_tester t
    WHERE t.tester_id = d.tester_id
      AND t.is_deleted
      AND (t.max_deletion_date = TIMESTAMP '2999-01-01' OR d.entry_date <= t.max_deletion_date);

    DELETE FROM dbo.qvscd_tester_field_preference p
    USING dbo.qvscd_tester t
    WHERE t.tester_id = p.tester_id AND t.is_deleted AND t.max_deletion_date = TIMESTAMP '2999-01-01';

    DELETE FROM dbo.qvscd_tester t
    WHERE t.is_deleted AND t.max_deletion_date = TIMESTAMP '2999-01-01';

    UPDATE dbo.qvscd_tester t
    SET is_deleted = false, max_deletion_date = NULL
    WHERE t.is_deleted AND t.max_deletion_date IS NOT NULL;
END
$$;

-- The tester's earlier snapshot, i.e. its readings of group 3 (snapshot only) fields.
CREATE FUNCTION dbo.qvscs_delete_previous_snapshot(tester_id integer) RETURNS void
    LANGUAGE sql AS
$$
    DELETE FROM dbo.qvscd_data_entry d
    USING dbo.qvscd_tester_field f
    WHERE f.tester_field_id = d.tester_field_id
      AND f.group_number = 3
      AND d.tester_id = qvscs_delete_previous_snapshot.tester_id;
$$;

-- After an upgrade script, drops preference rows whose field is no longer of the tester's type
-- and adds the missing ones.
CREATE FUNCTION dbo.qvscs_update_tester_field_preferences() RETURNS void
    LANGUAGE plpgsql AS
$$
BEGIN
    DELETE FROM dbo.qvscd_tester_field_preference p
    WHERE NOT EXISTS (SELECT 1
                      FROM dbo.qvscd_tester t
                           INNER JOIN dbo.qvscd_tester_field f ON f.tester_type_code = t.tester_type_code
                      WHERE t.tester_id = p.tester_id AND f.tester_field_id = p.tester_field_id);
    PERFORM dbo.qvscs_insert_tester_default_preferences();
END
$$;

-- Stores what the identity read found. The tester is out of date when its stream version is
-- above every version this database defines for BASE and the tester's type; the logger then stops
-- re-reading it and the main form reminds the user.
CREATE FUNCTION dbo.qvscs_update_tester_group_version_and_receieved_packet_sizes(
    tester_id integer,
    tester_type_code varchar,
    group_version_from_stream integer,
    received_packet_size_from_stream integer,
    snapshot_received_packet_size_from_stream integer) RETURNS void
    LANGUAGE sql AS
$$
    UPDATE dbo.qvscd_tester t
    SET tester_type_code = qvscs_update_tester_group_version_and_receieved_packet_sizes.tester_type_code,
        group_version = group_version_from_stream,
        received_packet_size = received_packet_size_from_stream,
        snapshot_received_packet_size = snapshot_received_packet_size_from_stream,
        group_version_out_of_date =
            COALESCE(group_version_from_stream > (SELECT COALESCE(MAX(f.group_version), 0)
                                                  FROM dbo.qvscd_tester_field f
                                                  WHERE f.tester_type_code IN ('BASE', qvscs_update_tester_group_version_and_receieved_packet_sizes.tester_type_code)),
                     false)
    WHERE t.tester_id = qvscs_update_tester_group_version_and_receieved_packet_sizes.tester_id;
$$;

-- Marks the tester's readings up to max_deletion_date for removal (after a successful archive).
CREATE FUNCTION dbo.qvscs_update_tester_delete_fields(tester_id integer, max_deletion_date timestamp) RETURNS void
    LANGUAGE sql AS
$$
    UPDATE dbo.qvscd_tester t
    SET is_deleted = true,
        max_deletion_date = qvscs_update_tester_delete_fields.max_deletion_date
    WHERE t.tester_id = qvscs_update_tester_delete_fields.tester_id;
$$;

-- Records whether the last poll reached the tester.
CREATE FUNCTION dbo.qvscs_update_tester_is_connection_ok(tester_id integer, is_connection_ok boolean) RETURNS void
    LANGUAGE sql AS
$$
    UPDATE dbo.qvscd_tester t
    SET is_connection_ok = qvscs_update_tester_is_connection_ok.is_connection_ok
    WHERE t.tester_id = qvscs_update_tester_is_connection_ok.tester_id;
$$;

-- The tester's last stored mode, '' when there is none (the caller calls .Equals on it).
CREATE FUNCTION dbo.qvscs_get_last_mode_entry(tester_id integer, INOUT last_mode varchar)
    LANGUAGE plpgsql AS
$$
BEGIN
    SELECT d.string_value INTO last_mode
    FROM dbo.qvscd_data_entry d
         INNER JOIN dbo.qvscd_tester_field f ON f.tester_field_id = d.tester_field_id
    WHERE f.field_name = 'mode' AND d.tester_id = qvscs_get_last_mode_entry.tester_id
    ORDER BY d.entry_date DESC, d.data_entry_id DESC
    LIMIT 1;
    last_mode := COALESCE(last_mode, '');
END
$$;

-- True when new_value equals the latest stored value of that tester and field (as text, or as
-- a number for numeric readings); false otherwise, also when there is no earlier value.
CREATE FUNCTION dbo.qvscs_does_new_value_match_previous_value(tester_id integer, tester_field_id integer, new_value varchar, INOUT is_match boolean)
    LANGUAGE plpgsql AS
$$
DECLARE
    previous dbo.qvscd_data_entry%ROWTYPE;
BEGIN
    SELECT d.* INTO previous
    FROM dbo.qvscd_data_entry d
    WHERE d.tester_id = qvscs_does_new_value_match_previous_value.tester_id
      AND d.tester_field_id = qvscs_does_new_value_match_previous_value.tester_field_id
    ORDER BY d.entry_date DESC, d.data_entry_id DESC
    LIMIT 1;

    IF previous.string_value IS NOT NULL THEN
        is_match := previous.string_value = new_value;
    ELSIF previous.numeric_value IS NOT NULL AND new_value ~ '^\s*[-+]?(\d+\.?\d*|\.\d+)([eE][-+]?\d+)?\s*$' THEN
        is_match := previous.numeric_value = CAST(new_value AS double precision);
    ELSE
        is_match := false;
    END IF;
    is_match := COALESCE(is_match, false);
END
$$;

-- The field's calculation_formula evaluated with every '$' replaced by the value.
CREATE FUNCTION dbo.qvscs_convert_data_entry_value(value_to_convert integer, tester_field_id integer, INOUT numeric_value double precision)
    LANGUAGE plpgsql AS
$$
DECLARE
    formula varchar;
BEGIN
    SELECT f.calculation_formula INTO formula
    FROM dbo.qvscd_tester_field f
    WHERE f.tester_field_id = qvscs_convert_data_entry_value.tester_field_id;

    IF formula IS NULL THEN
        numeric_value := value_to_convert;
    ELSE
        EXECUTE 'SELECT CAST((' || replace(formula, '$', '(' || value_to_convert || '::double precision)') || ') AS double precision)'
            INTO numeric_value;
    END IF;
END
$$;

-- Runs after the three *_dat tables are loaded, before the readings are transferred: the
-- imported testers replace the rows of the same tester_id (identity kept), their preferences are
-- replaced, and their existing readings within the imported date range are removed so a repeated
-- import does not double them.
CREATE FUNCTION dbo.qvscs_data_import_cleanup() RETURNS void
    LANGUAGE plpgsql AS
$$
BEGIN
    INSERT INTO dbo.qvscd_tester
        (tester_id, tester_name, tester_type_code, mac_address, ip_address, port, active, status_code,
         interval_code, group_number, received_packet_size, group_version, is_deleted,
         snapshot_received_packet_size, group_version_out_of_date, is_connection_ok, max_deletion_date)
    SELECT tester_id, tester_name, tester_type_code, mac_address, ip_address, port, active, status_code,
           interval_code, group_number, received_packet_size, group_version, is_deleted,
           snapshot_received_packet_size, group_version_out_of_date, is_connection_ok, max_deletion_date
    FROM dbo.qvscd_tester_dat
    ON CONFLICT (tester_id) DO UPDATE
    SET tester_name = EXCLUDED.tester_name,
        tester_type_code = EXCLUDED.tester_type_code,
        mac_address = EXCLUDED.mac_address,
        ip_address = EXCLUDED.ip_address,
        port = EXCLUDED.port,
        active = EXCLUDED.active,
        status_code = EXCLUDED.status_code,
        interval_code = EXCLUDED.interval_code,
        group_number = EXCLUDED.group_number,
        received_packet_size = EXCLUDED.received_packet_size,
        group_version = EXCLUDED.group_version,
        is_deleted = EXCLUDED.is_deleted,
        snapshot_received_packet_size = EXCLUDED.snapshot_received_packet_size,
        group_version_out_of_date = EXCLUDED.group_version_out_of_date,
        is_connection_ok = EXCLUDED.is_connection_ok,
        max_deletion_date = EXCLUDED.max_deletion_date;
    PERFORM setval(pg_get_serial_sequence('dbo.qvscd_tester', 'tester_id'),
                   (SELECT COALESCE(MAX(tester_id), 0) + 1 FROM dbo.qvscd_tester), false);

    DELETE FROM dbo.qvscd_tester_field_preference p
    WHERE p.tester_id IN (SELECT tester_id FROM dbo.qvscd_tester_dat);
    INSERT INTO dbo.qvscd_tester_field_preference
        (tester_id, tester_field_id, color, line_thickness, dash_style_code, show_on_graph, show_on_table)
    SELECT pd.tester_id, pd.tester_field_id, pd.color, pd.line_thickness, pd.dash_style_code, pd.show_on_graph, pd.show_on_table
    FROM dbo.qvscd_tester_field_preference_dat pd
    WHERE pd.tester_id IN (SELECT tester_id FROM dbo.qvscd_tester)
      AND pd.tester_field_id IN (SELECT tester_field_id FROM dbo.qvscd_tester_field);

    DELETE FROM dbo.qvscd_data_entry d
    USING (SELECT tester_id, MIN(entry_date) AS min_entry_date, MAX(entry_date) AS max_entry_date
           FROM dbo.qvscd_data_entry_dat
           GROUP BY tester_id) r
    WHERE d.tester_id = r.tester_id
      AND d.entry_date BETWEEN r.min_entry_date AND r.max_entry_date;
END
$$;

-- One pass of the transfer: the imported readings with data_entry_id from minimum_id up to
-- (not including) minimum_id + number_of_rows. The readings get new ids; rows of unknown testers or
-- fields are left out.
CREATE FUNCTION dbo.qvscs_data_import_data_entry_transfer(minimum_id integer, number_of_rows integer) RETURNS void
    LANGUAGE sql AS
$$
    INSERT INTO dbo.qvscd_data_entry (tester_field_id, tester_id, numeric_value, string_value, entry_date, is_event)
    SELECT d.tester_field_id, d.tester_id, d.numeric_value, d.string_value, d.entry_date, d.is_event
    FROM dbo.qvscd_data_entry_dat d
    WHERE d.data_entry_id >= minimum_id
      AND d.data_entry_id < minimum_id + number_of_rows
      AND d.tester_id IN (SELECT tester_id FROM dbo.qvscd_tester)
      AND d.tester_field_id IN (SELECT tester_field_id FROM dbo.qvscd_tester_field)
    ORDER BY d.data_entry_id;
$$;

-- Empties the staging tables (runs on every exit of the import).
CREATE FUNCTION dbo.qvscs_data_import_cleanup_delete_dat_tables() RETURNS void
    LANGUAGE sql AS
$$
    DELETE FROM dbo.qvscd_tester_dat;
    DELETE FROM dbo.qvscd_tester_field_preference_dat;
    DELETE FROM dbo.qvscd_data_entry_dat;
$$;
