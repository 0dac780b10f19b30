-- Stand-in for Microsoft SQL Server: the PostgreSQL side. Run by the stand-in at each start (idempotent), in its
-- PostgreSQL database. Each SQL Server database is a schema; schema tsql holds the stand-in's own catalog
-- (database names, identifier spelling, procedures, extended properties) and the T-SQL built-in functions.
CREATE SCHEMA IF NOT EXISTS tsql;
CREATE EXTENSION IF NOT EXISTS citext SCHEMA tsql;

CREATE TABLE IF NOT EXISTS tsql.databases (lname text PRIMARY KEY, name text NOT NULL);
ALTER TABLE tsql.databases ADD COLUMN IF NOT EXISTS id serial;
CREATE TABLE IF NOT EXISTS tsql.names (lname text PRIMARY KEY, name text NOT NULL);
CREATE TABLE IF NOT EXISTS tsql.procs (id serial, db text NOT NULL, lname text NOT NULL, name text NOT NULL,
    definition text NOT NULL, PRIMARY KEY (db, lname));
CREATE TABLE IF NOT EXISTS tsql.extprops (db text NOT NULL, tbl text NOT NULL, col text NOT NULL DEFAULT '',
    name text NOT NULL, value text, PRIMARY KEY (db, tbl, col, name));

-- T-SQL converts int to bit (boolean here) without being asked, and compares datetime with 'dd/mm/yyyy' text.
UPDATE pg_cast SET castcontext = 'i' WHERE castsource = 'int4'::regtype AND casttarget = 'bool'::regtype AND castcontext <> 'i';
DO $$ BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_cast WHERE castsource = 'text'::regtype AND casttarget = 'timestamp'::regtype) THEN
    CREATE CAST (text AS timestamp) WITH INOUT AS IMPLICIT; END IF;
  IF NOT EXISTS (SELECT 1 FROM pg_cast WHERE castsource = 'varchar'::regtype AND casttarget = 'timestamp'::regtype) THEN
    CREATE CAST (varchar AS timestamp) WITH INOUT AS IMPLICIT; END IF;
END $$;

-- a time alone ('0:00:00') in INSERT ... VALUES: 1900-01-01 at that time for datetime, the text itself for text
DO $$ BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_type t JOIN pg_namespace n ON n.oid = t.typnamespace WHERE n.nspname = 'tsql' AND t.typname = 'hora') THEN
    CREATE TYPE tsql.hora AS (t text); END IF;
END $$;
CREATE OR REPLACE FUNCTION tsql.hora_ts(tsql.hora) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $f$SELECT timestamp '1900-01-01' + ($1).t::time$f$;
CREATE OR REPLACE FUNCTION tsql.hora_text(tsql.hora) RETURNS text LANGUAGE sql IMMUTABLE AS $f$SELECT ($1).t$f$;
CREATE OR REPLACE FUNCTION tsql.hora_varchar(tsql.hora) RETURNS varchar LANGUAGE sql IMMUTABLE AS $f$SELECT ($1).t::varchar$f$;
DO $$ BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_cast WHERE castsource = 'tsql.hora'::regtype AND casttarget = 'timestamp'::regtype) THEN
    CREATE CAST (tsql.hora AS timestamp) WITH FUNCTION tsql.hora_ts(tsql.hora) AS ASSIGNMENT;
    CREATE CAST (tsql.hora AS text) WITH FUNCTION tsql.hora_text(tsql.hora) AS ASSIGNMENT;
    CREATE CAST (tsql.hora AS varchar) WITH FUNCTION tsql.hora_varchar(tsql.hora) AS ASSIGNMENT;
  END IF;
END $$;

-- '' in INSERT ... VALUES: 0 for numbers and bit, 1900-01-01 for dates, the text itself for text (and bytea, as
-- before); decimal/numeric fails as in SQL Server (8114), uuid as for any other text
DO $$ BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_type t JOIN pg_namespace n ON n.oid = t.typnamespace WHERE n.nspname = 'tsql' AND t.typname = 'blanco') THEN
    CREATE TYPE tsql.blanco AS (t text); END IF;
END $$;
DO $$ DECLARE c record; BEGIN
  FOR c IN SELECT * FROM (VALUES ('integer', '0'), ('bigint', '0'), ('smallint', '0'), ('boolean', 'false'),
      ('double precision', '0'), ('real', '0'), ('numeric', '($1).t::numeric'), ('timestamp', $v$'1900-01-01'$v$),
      ('date', $v$'1900-01-01'$v$), ('time', $v$'00:00'$v$), ('text', '($1).t'), ('varchar', '($1).t'),
      ('bpchar', '($1).t'), ('uuid', '($1).t::uuid'), ('bytea', '($1).t::bytea')) AS v(ty, expr) LOOP
    EXECUTE format('CREATE OR REPLACE FUNCTION tsql.blanco_%s(tsql.blanco) RETURNS %s LANGUAGE sql IMMUTABLE AS %L',
        replace(c.ty, ' ', '_'), c.ty, 'SELECT (' || c.expr || ')::' || c.ty);
    IF NOT EXISTS (SELECT 1 FROM pg_cast WHERE castsource = 'tsql.blanco'::regtype AND casttarget = c.ty::regtype) THEN
      EXECUTE format('CREATE CAST (tsql.blanco AS %s) WITH FUNCTION tsql.blanco_%s(tsql.blanco) AS ASSIGNMENT', c.ty, replace(c.ty, ' ', '_'));
    END IF;
  END LOOP;
END $$;

-- + on strings
CREATE OR REPLACE FUNCTION tsql.concat_plus(text, text) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT $1 || $2';
DO $$ BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_operator o JOIN pg_namespace n ON n.oid = o.oprnamespace
                 WHERE n.nspname = 'tsql' AND o.oprname = '+' AND o.oprleft = 'text'::regtype) THEN
    CREATE OPERATOR tsql.+ (LEFTARG = text, RIGHTARG = text, FUNCTION = tsql.concat_plus); END IF;
END $$;

-- datetime + n / datetime - n: days, as in T-SQL
CREATE OR REPLACE FUNCTION tsql.ts_plus_days(timestamp, double precision) RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT $1 + make_interval(secs => $2 * 86400)';
CREATE OR REPLACE FUNCTION tsql.ts_minus_days(timestamp, double precision) RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT $1 - make_interval(secs => $2 * 86400)';
DO $$ BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_operator o JOIN pg_namespace n ON n.oid = o.oprnamespace
                 WHERE n.nspname = 'tsql' AND o.oprname = '+' AND o.oprleft = 'timestamp'::regtype) THEN
    CREATE OPERATOR tsql.+ (LEFTARG = timestamp, RIGHTARG = double precision, FUNCTION = tsql.ts_plus_days);
    CREATE OPERATOR tsql.- (LEFTARG = timestamp, RIGHTARG = double precision, FUNCTION = tsql.ts_minus_days);
  END IF;
END $$;

-- Strings
CREATE OR REPLACE FUNCTION tsql.len(text) RETURNS int LANGUAGE sql IMMUTABLE AS $$SELECT length(rtrim($1, ' '))$$;
CREATE OR REPLACE FUNCTION tsql.datalength(text) RETURNS int LANGUAGE sql IMMUTABLE AS $$SELECT octet_length($1)$$;
CREATE OR REPLACE FUNCTION tsql.replicate(text, int) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT repeat($1, greatest($2, 0))';
CREATE OR REPLACE FUNCTION tsql.replicate(bigint, int) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT repeat($1::text, greatest($2, 0))';
CREATE OR REPLACE FUNCTION tsql.space(int) RETURNS text LANGUAGE sql IMMUTABLE AS $$SELECT repeat(' ', greatest($1, 0))$$;
CREATE OR REPLACE FUNCTION tsql.charindex(text, text, int DEFAULT 1) RETURNS int LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE WHEN $1 IS NULL OR $2 IS NULL THEN NULL
              WHEN coalesce($3, 1) <= 1 THEN strpos(lower($2), lower($1))
              WHEN strpos(lower(substr($2, $3)), lower($1)) = 0 THEN 0
              ELSE strpos(lower(substr($2, $3)), lower($1)) + $3 - 1 END$$;
CREATE OR REPLACE FUNCTION tsql.substring(text, int, int) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE WHEN $3 < 0 THEN NULL WHEN $2 < 1 THEN substr($1, 1, greatest($3 + $2 - 1, 0)) ELSE substr($1, $2, $3) END$$;
CREATE OR REPLACE FUNCTION tsql.left(text, int) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT left($1, greatest($2, 0))';
CREATE OR REPLACE FUNCTION tsql.left(bigint, int) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT left($1::text, greatest($2, 0))';
CREATE OR REPLACE FUNCTION tsql.right(text, int) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT right($1, greatest($2, 0))';
CREATE OR REPLACE FUNCTION tsql.right(bigint, int) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT right($1::text, greatest($2, 0))';
CREATE OR REPLACE FUNCTION tsql.stuff(text, int, int, text) RETURNS text LANGUAGE sql IMMUTABLE AS
  'SELECT overlay($1 placing coalesce($4, '''') from $2 for $3)';
CREATE OR REPLACE FUNCTION tsql.str(double precision, int DEFAULT 10, int DEFAULT 0) RETURNS text LANGUAGE sql IMMUTABLE AS
  $$SELECT lpad(round($1::numeric, $3)::text, $2)$$;
CREATE OR REPLACE FUNCTION tsql.isnumeric(text) RETURNS int LANGUAGE sql IMMUTABLE AS
  $$SELECT CASE WHEN $1 ~ '^\s*[-+]?([0-9]+\.?[0-9]*|\.[0-9]+)([eE][-+]?[0-9]+)?\s*$' THEN 1 ELSE 0 END$$;
CREATE OR REPLACE FUNCTION tsql.isdate(text) RETURNS int LANGUAGE plpgsql IMMUTABLE AS $$
BEGIN PERFORM $1::timestamp; RETURN 1; EXCEPTION WHEN others THEN RETURN 0; END $$;

-- ISNULL(a, b) has the type of a: b is converted to it (ISNULL(bitcol, intexpr) is a bit)
CREATE OR REPLACE FUNCTION tsql.cast_like(v text, model anyelement) RETURNS anyelement LANGUAGE plpgsql IMMUTABLE AS $$
DECLARE r ALIAS FOR $0;
BEGIN
  r := v; RETURN r;
EXCEPTION WHEN others THEN
  -- '' is 0 for numbers and bit, 1900-01-01 for dates
  IF trim(v) = '' THEN
    BEGIN r := 0; RETURN r; EXCEPTION WHEN others THEN r := '1900-01-01'; RETURN r; END;
  END IF;
  RAISE;
END $$;

-- col = 'text' compares as SQL Server's case-insensitive collation does (other types compare as they are)
CREATE OR REPLACE FUNCTION tsql.ci_eq(text, text) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT lower($1) = lower($2)';
DROP FUNCTION IF EXISTS tsql.ci_eq(anyelement, anyelement);
CREATE OR REPLACE FUNCTION tsql.ci_eq(anycompatible, anycompatible) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1 = $2';

-- Numbers
CREATE OR REPLACE FUNCTION tsql.toint(numeric) RETURNS int LANGUAGE sql IMMUTABLE AS 'SELECT trunc($1)::int';
CREATE OR REPLACE FUNCTION tsql.toint(double precision) RETURNS int LANGUAGE sql IMMUTABLE AS 'SELECT trunc($1)::int';
CREATE OR REPLACE FUNCTION tsql.toint(bigint) RETURNS int LANGUAGE sql IMMUTABLE AS 'SELECT $1::int';
CREATE OR REPLACE FUNCTION tsql.toint(int) RETURNS int LANGUAGE sql IMMUTABLE AS 'SELECT $1';
CREATE OR REPLACE FUNCTION tsql.toint(boolean) RETURNS int LANGUAGE sql IMMUTABLE AS 'SELECT $1::int';
CREATE OR REPLACE FUNCTION tsql.toint(text) RETURNS int LANGUAGE sql IMMUTABLE AS 'SELECT trim($1)::int';
CREATE OR REPLACE FUNCTION tsql.round(numeric, int, int DEFAULT 0) RETURNS numeric LANGUAGE sql IMMUTABLE AS
  'SELECT CASE WHEN coalesce($3, 0) = 0 THEN round($1, $2) ELSE trunc($1, $2) END';
CREATE OR REPLACE FUNCTION tsql.round(double precision, int, int DEFAULT 0) RETURNS double precision LANGUAGE sql IMMUTABLE AS
  'SELECT (CASE WHEN coalesce($3, 0) = 0 THEN round($1::numeric, $2) ELSE trunc($1::numeric, $2) END)::double precision';
CREATE OR REPLACE FUNCTION tsql.round(int, int, int DEFAULT 0) RETURNS int LANGUAGE sql IMMUTABLE AS
  'SELECT (CASE WHEN coalesce($3, 0) = 0 THEN round($1::numeric, $2) ELSE trunc($1::numeric, $2) END)::int';

-- Dates
CREATE OR REPLACE FUNCTION tsql.getdate() RETURNS timestamp(3) LANGUAGE sql VOLATILE AS 'SELECT clock_timestamp()::timestamp(3)';
CREATE OR REPLACE FUNCTION tsql.getutcdate() RETURNS timestamp(3) LANGUAGE sql VOLATILE AS
  $$SELECT (clock_timestamp() AT TIME ZONE 'UTC')::timestamp(3)$$;
CREATE OR REPLACE FUNCTION tsql.datepart_name(text) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE lower($1) WHEN 'yy' THEN 'year' WHEN 'yyyy' THEN 'year' WHEN 'year' THEN 'year'
    WHEN 'qq' THEN 'quarter' WHEN 'q' THEN 'quarter' WHEN 'quarter' THEN 'quarter'
    WHEN 'mm' THEN 'month' WHEN 'm' THEN 'month' WHEN 'month' THEN 'month'
    WHEN 'dy' THEN 'dayofyear' WHEN 'y' THEN 'dayofyear' WHEN 'dayofyear' THEN 'dayofyear'
    WHEN 'dd' THEN 'day' WHEN 'd' THEN 'day' WHEN 'day' THEN 'day'
    WHEN 'wk' THEN 'week' WHEN 'ww' THEN 'week' WHEN 'week' THEN 'week'
    WHEN 'dw' THEN 'weekday' WHEN 'weekday' THEN 'weekday'
    WHEN 'hh' THEN 'hour' WHEN 'hour' THEN 'hour' WHEN 'mi' THEN 'minute' WHEN 'n' THEN 'minute' WHEN 'minute' THEN 'minute'
    WHEN 'ss' THEN 'second' WHEN 's' THEN 'second' WHEN 'second' THEN 'second'
    WHEN 'ms' THEN 'millisecond' WHEN 'millisecond' THEN 'millisecond' ELSE lower($1) END$$;
CREATE OR REPLACE FUNCTION tsql.dateadd(text, double precision, timestamp) RETURNS timestamp(3) LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE tsql.datepart_name($1)
    WHEN 'year' THEN $3 + make_interval(years => trunc($2)::int)
    WHEN 'quarter' THEN $3 + make_interval(months => 3 * trunc($2)::int)
    WHEN 'month' THEN $3 + make_interval(months => trunc($2)::int)
    WHEN 'week' THEN $3 + make_interval(days => 7 * trunc($2)::int)
    WHEN 'hour' THEN $3 + make_interval(hours => trunc($2)::int)
    WHEN 'minute' THEN $3 + make_interval(mins => trunc($2)::int)
    WHEN 'second' THEN $3 + make_interval(secs => trunc($2))
    WHEN 'millisecond' THEN $3 + make_interval(secs => trunc($2) / 1000.0)
    ELSE $3 + make_interval(days => trunc($2)::int) END$$;
CREATE OR REPLACE FUNCTION tsql.datediff(text, timestamp, timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE tsql.datepart_name($1)
    WHEN 'year' THEN extract(year FROM $3)::int - extract(year FROM $2)::int
    WHEN 'quarter' THEN (extract(year FROM $3)::int * 4 + extract(quarter FROM $3)::int) - (extract(year FROM $2)::int * 4 + extract(quarter FROM $2)::int)
    WHEN 'month' THEN (extract(year FROM $3)::int * 12 + extract(month FROM $3)::int) - (extract(year FROM $2)::int * 12 + extract(month FROM $2)::int)
    WHEN 'week' THEN ((date_trunc('day', $3)::date - extract(dow FROM $3)::int) - (date_trunc('day', $2)::date - extract(dow FROM $2)::int)) / 7
    WHEN 'hour' THEN floor(extract(epoch FROM date_trunc('hour', $3)) / 3600)::int - floor(extract(epoch FROM date_trunc('hour', $2)) / 3600)::int
    WHEN 'minute' THEN floor(extract(epoch FROM date_trunc('minute', $3)) / 60)::int - floor(extract(epoch FROM date_trunc('minute', $2)) / 60)::int
    WHEN 'second' THEN floor(extract(epoch FROM date_trunc('second', $3)))::int - floor(extract(epoch FROM date_trunc('second', $2)))::int
    WHEN 'millisecond' THEN (extract(epoch FROM $3 - $2) * 1000)::int
    ELSE $3::date - $2::date END$$;
CREATE OR REPLACE FUNCTION tsql.datepart(text, timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE tsql.datepart_name($1)
    WHEN 'weekday' THEN extract(dow FROM $2)::int + 1
    WHEN 'dayofyear' THEN extract(doy FROM $2)::int
    WHEN 'week' THEN ((extract(doy FROM $2)::int + extract(dow FROM date_trunc('year', $2))::int - 1) / 7) + 1
    WHEN 'millisecond' THEN (extract(milliseconds FROM $2)::int % 1000)
    ELSE date_part(tsql.datepart_name($1), $2)::int END$$;
CREATE OR REPLACE FUNCTION tsql.datename(text, timestamp) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE tsql.datepart_name($1) WHEN 'month' THEN trim(to_char($2, 'Month')) WHEN 'weekday' THEN trim(to_char($2, 'Day'))
    ELSE tsql.datepart($1, $2)::text END$$;
CREATE OR REPLACE FUNCTION tsql.year(timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS 'SELECT extract(year FROM $1)::int';
CREATE OR REPLACE FUNCTION tsql.month(timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS 'SELECT extract(month FROM $1)::int';
CREATE OR REPLACE FUNCTION tsql.day(timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS 'SELECT extract(day FROM $1)::int';

-- CONVERT(varchar, x, style) and CONVERT(datetime, text, style)
CREATE OR REPLACE FUNCTION tsql.datefmt(int) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE $1 WHEN 1 THEN 'MM/DD/YY' WHEN 101 THEN 'MM/DD/YYYY' WHEN 2 THEN 'YY.MM.DD' WHEN 102 THEN 'YYYY.MM.DD'
    WHEN 3 THEN 'DD/MM/YY' WHEN 103 THEN 'DD/MM/YYYY' WHEN 4 THEN 'DD.MM.YY' WHEN 104 THEN 'DD.MM.YYYY'
    WHEN 5 THEN 'DD-MM-YY' WHEN 105 THEN 'DD-MM-YYYY' WHEN 10 THEN 'MM-DD-YY' WHEN 110 THEN 'MM-DD-YYYY'
    WHEN 11 THEN 'YY/MM/DD' WHEN 111 THEN 'YYYY/MM/DD' WHEN 12 THEN 'YYMMDD' WHEN 112 THEN 'YYYYMMDD'
    WHEN 8 THEN 'HH24:MI:SS' WHEN 108 THEN 'HH24:MI:SS' WHEN 14 THEN 'HH24:MI:SS:MS' WHEN 114 THEN 'HH24:MI:SS:MS'
    WHEN 20 THEN 'YYYY-MM-DD HH24:MI:SS' WHEN 120 THEN 'YYYY-MM-DD HH24:MI:SS'
    WHEN 21 THEN 'YYYY-MM-DD HH24:MI:SS.MS' WHEN 121 THEN 'YYYY-MM-DD HH24:MI:SS.MS' WHEN 23 THEN 'YYYY-MM-DD'
    WHEN 126 THEN 'YYYY-MM-DD"T"HH24:MI:SS.MS' WHEN 6 THEN 'DD Mon YY' WHEN 106 THEN 'DD Mon YYYY'
    WHEN 7 THEN 'Mon DD, YY' WHEN 107 THEN 'Mon DD, YYYY'
    ELSE 'Mon DD YYYY HH12:MIAM' END$$;
CREATE OR REPLACE FUNCTION tsql.conv_str(timestamp, int) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT to_char($1, tsql.datefmt($2))';
CREATE OR REPLACE FUNCTION tsql.conv_str(date, int) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT to_char($1, tsql.datefmt($2))';
CREATE OR REPLACE FUNCTION tsql.conv_str(text, int) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT $1';
CREATE OR REPLACE FUNCTION tsql.conv_str(numeric, int) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT $1::text';
CREATE OR REPLACE FUNCTION tsql.conv_str(double precision, int) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT $1::text';
CREATE OR REPLACE FUNCTION tsql.conv_str(bigint, int) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT $1::text';
CREATE OR REPLACE FUNCTION tsql.conv_str(boolean, int) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT $1::int::text';
CREATE OR REPLACE FUNCTION tsql.conv_dt(timestamp, int) RETURNS timestamp(3) LANGUAGE sql IMMUTABLE AS 'SELECT $1';
CREATE OR REPLACE FUNCTION tsql.conv_dt(text, int) RETURNS timestamp(3) LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE WHEN $1 IS NULL THEN NULL
    WHEN $2 IN (1, 101, 10, 110) THEN to_timestamp(trim($1), 'MM/DD/YYYY HH24:MI:SS')::timestamp
    WHEN $2 IN (3, 103, 4, 104, 5, 105) THEN to_timestamp(trim($1), 'DD/MM/YYYY HH24:MI:SS')::timestamp
    WHEN $2 IN (12, 112) THEN to_timestamp(trim($1), 'YYYYMMDD')::timestamp
    WHEN $2 IN (20, 120, 21, 121, 23, 126, 11, 111, 2, 102) THEN to_timestamp(trim($1), 'YYYY-MM-DD HH24:MI:SS.MS')::timestamp
    ELSE trim($1)::timestamp END$$;

-- Identity and misc
CREATE OR REPLACE FUNCTION tsql.lastval() RETURNS numeric LANGUAGE plpgsql VOLATILE AS $$
BEGIN RETURN lastval(); EXCEPTION WHEN others THEN RETURN NULL; END $$;
CREATE OR REPLACE FUNCTION tsql.db_name() RETURNS text LANGUAGE sql STABLE AS
  'SELECT coalesce((SELECT name FROM tsql.databases WHERE lname = current_schema()), current_schema())';

CREATE OR REPLACE FUNCTION tsql.db_id(text DEFAULT NULL) RETURNS int LANGUAGE sql STABLE AS
  $$SELECT id FROM tsql.databases WHERE lname = lower(coalesce(replace(replace($1, '[', ''), ']', ''), current_schema()))$$;

-- OBJECT_ID('[db].[dbo].[name]') / OBJECT_ID('tempdb..#t'), OBJECTPROPERTY(id, 'IsUserTable')
CREATE OR REPLACE FUNCTION tsql.object_id(text, text DEFAULT NULL) RETURNS int LANGUAGE plpgsql STABLE AS $$
DECLARE parts text[]; v_obj text; v_db text; r int;
BEGIN
  IF $1 IS NULL THEN RETURN NULL; END IF;
  parts := string_to_array(lower(replace(replace(replace(trim($1), '[', ''), ']', ''), '"', '')), '.');
  v_obj := parts[array_length(parts, 1)];
  v_db := CASE WHEN array_length(parts, 1) >= 3 THEN parts[1] ELSE current_schema() END;
  IF left(v_obj, 1) = '#' OR v_db = 'tempdb' THEN
    SELECT c.oid::int INTO r FROM pg_class c WHERE c.relname = v_obj AND c.relnamespace = pg_my_temp_schema() LIMIT 1;
    RETURN r;
  END IF;
  SELECT c.oid::int INTO r FROM pg_class c JOIN pg_namespace n ON n.oid = c.relnamespace
   WHERE n.nspname = v_db AND c.relname = v_obj AND c.relkind IN ('r', 'v', 'p') LIMIT 1;
  IF r IS NULL THEN SELECT 1000000000 + p.id INTO r FROM tsql.procs p WHERE p.db = v_db AND p.lname = v_obj; END IF;
  RETURN r;
END $$;
CREATE OR REPLACE FUNCTION tsql.objectproperty(int, text) RETURNS int LANGUAGE sql STABLE AS $$
  SELECT CASE lower($2)
    WHEN 'isusertable' THEN (SELECT count(*)::int FROM pg_class WHERE oid = $1::oid AND relkind IN ('r', 'p'))
    WHEN 'istable' THEN (SELECT count(*)::int FROM pg_class WHERE oid = $1::oid AND relkind IN ('r', 'p'))
    WHEN 'isview' THEN (SELECT count(*)::int FROM pg_class WHERE oid = $1::oid AND relkind = 'v')
    WHEN 'isprocedure' THEN (SELECT count(*)::int FROM tsql.procs WHERE 1000000000 + id = $1)
    ELSE NULL END$$;
CREATE OR REPLACE FUNCTION tsql.object_name(int) RETURNS text LANGUAGE sql STABLE AS $$
  SELECT coalesce((SELECT coalesce(n.name, c.relname) FROM pg_class c LEFT JOIN tsql.names n ON n.lname = c.relname WHERE c.oid = $1::oid),
                  (SELECT name FROM tsql.procs WHERE 1000000000 + id = $1))$$;

-- After a load: identity columns continue after the highest id the scripts inserted.
CREATE OR REPLACE FUNCTION tsql.resync_identities(s text) RETURNS void LANGUAGE plpgsql AS $f$
DECLARE r record;
BEGIN
  FOR r IN SELECT c.relname, a.attname FROM pg_attribute a JOIN pg_class c ON c.oid = a.attrelid
             JOIN pg_namespace n ON n.oid = c.relnamespace WHERE n.nspname = s AND a.attidentity <> '' LOOP
    EXECUTE format('SELECT setval(pg_get_serial_sequence(%L, %L), greatest(coalesce((SELECT max(%I) FROM %I.%I), 0), 1), (SELECT count(*) > 0 FROM %I.%I))',
                   quote_ident(s) || '.' || quote_ident(r.relname), r.attname, r.attname, s, r.relname, s, r.relname);
  END LOOP;
END $f$;

-- SQL Server type codes of a column (syscolumns.xtype / xusertype)
CREATE OR REPLACE FUNCTION tsql.typecode(oid, int) RETURNS smallint LANGUAGE sql IMMUTABLE AS $$
  SELECT (CASE $1 WHEN 'int4'::regtype THEN 56 WHEN 'int2'::regtype THEN 52 WHEN 'int8'::regtype THEN 127
    WHEN 'bool'::regtype THEN 104 WHEN 'float8'::regtype THEN 62 WHEN 'float4'::regtype THEN 59
    WHEN 'timestamp'::regtype THEN CASE WHEN $2 = 0 THEN 58 ELSE 61 END WHEN 'date'::regtype THEN 40
    WHEN 'numeric'::regtype THEN 106 WHEN 'varchar'::regtype THEN 231 WHEN 'bpchar'::regtype THEN 239
    WHEN 'text'::regtype THEN 99 WHEN 'bytea'::regtype THEN 34 WHEN 'uuid'::regtype THEN 36 ELSE 231 END)::smallint$$;
CREATE OR REPLACE FUNCTION tsql.typelength(oid, int) RETURNS smallint LANGUAGE sql IMMUTABLE AS $$
  SELECT (CASE $1 WHEN 'int4'::regtype THEN 4 WHEN 'int2'::regtype THEN 2 WHEN 'int8'::regtype THEN 8
    WHEN 'bool'::regtype THEN 1 WHEN 'float8'::regtype THEN 8 WHEN 'float4'::regtype THEN 4
    WHEN 'timestamp'::regtype THEN CASE WHEN $2 = 0 THEN 4 ELSE 8 END WHEN 'date'::regtype THEN 3
    WHEN 'numeric'::regtype THEN 17 WHEN 'varchar'::regtype THEN CASE WHEN $2 > 4 THEN ($2 - 4) * 2 ELSE -1 END
    WHEN 'bpchar'::regtype THEN CASE WHEN $2 > 4 THEN ($2 - 4) * 2 ELSE 2 END WHEN 'uuid'::regtype THEN 16
    ELSE 16 END)::smallint$$;
CREATE OR REPLACE FUNCTION tsql.typeprec(oid, int) RETURNS smallint LANGUAGE sql IMMUTABLE AS $$
  SELECT (CASE $1 WHEN 'int4'::regtype THEN 10 WHEN 'int2'::regtype THEN 5 WHEN 'int8'::regtype THEN 19
    WHEN 'bool'::regtype THEN 1 WHEN 'float8'::regtype THEN 53 WHEN 'float4'::regtype THEN 24
    WHEN 'timestamp'::regtype THEN CASE WHEN $2 = 0 THEN 16 ELSE 23 END WHEN 'date'::regtype THEN 10
    WHEN 'numeric'::regtype THEN CASE WHEN $2 > 4 THEN (($2 - 4) >> 16) ELSE 18 END
    WHEN 'varchar'::regtype THEN CASE WHEN $2 > 4 THEN $2 - 4 ELSE -1 END
    WHEN 'bpchar'::regtype THEN CASE WHEN $2 > 4 THEN $2 - 4 ELSE 1 END ELSE 0 END)::smallint$$;

-- The catalog views of one database (schema s): sysobjects, syscolumns, systypes, syscomments, sysproperties,
-- and the table function fn_listextendedproperty.
CREATE OR REPLACE FUNCTION tsql.make_catalog(s text) RETURNS void LANGUAGE plpgsql AS $f$
BEGIN
  EXECUTE format('CREATE SCHEMA IF NOT EXISTS %I', s);
  EXECUTE format($v$CREATE OR REPLACE VIEW %1$I.sysobjects AS
    SELECT coalesce(nm.name, c.relname)::tsql.citext AS name, c.oid::int AS id,
           (CASE WHEN (c.relname LIKE 'sys%%' OR c.relname LIKE 'information_schema_%%') AND c.relkind = 'v' THEN 'S' WHEN c.relkind = 'v' THEN 'V' ELSE 'U' END)::tsql.citext AS xtype,
           1::smallint AS uid, 0::int AS parent_obj,
           (CASE WHEN (c.relname LIKE 'sys%%' OR c.relname LIKE 'information_schema_%%') AND c.relkind = 'v' THEN 'S' WHEN c.relkind = 'v' THEN 'V' ELSE 'U' END)::tsql.citext AS type,
           0::int AS info, localtimestamp(3) AS crdate, 0::int AS category
      FROM pg_class c JOIN pg_namespace ns ON ns.oid = c.relnamespace LEFT JOIN tsql.names nm ON nm.lname = c.relname
     WHERE ns.nspname = %2$L AND c.relkind IN ('r', 'v', 'p')
    UNION ALL
    SELECT p.name::tsql.citext, 1000000000 + p.id, 'P'::tsql.citext, 1::smallint, 0, 'P'::tsql.citext, 0, localtimestamp(3), 0
      FROM tsql.procs p WHERE p.db = %2$L$v$, s, s);
  EXECUTE format($v$CREATE OR REPLACE VIEW %1$I.syscolumns AS
    SELECT c.oid::int AS id, coalesce(nm.name, a.attname)::tsql.citext AS name,
           (row_number() OVER (PARTITION BY c.oid ORDER BY a.attnum))::smallint AS colid,
           (row_number() OVER (PARTITION BY c.oid ORDER BY a.attnum))::smallint AS colorder,
           tsql.typecode(a.atttypid, a.atttypmod)::smallint AS xtype, tsql.typecode(a.atttypid, a.atttypmod)::smallint AS xusertype,
           tsql.typelength(a.atttypid, a.atttypmod) AS length, tsql.typeprec(a.atttypid, a.atttypmod) AS prec,
           (CASE WHEN a.atttypid = 'numeric'::regtype AND a.atttypmod > 4 THEN (a.atttypmod - 4) & 65535 ELSE 0 END)::int AS scale,
           (NOT a.attnotnull)::int AS isnullable, 0::smallint AS usertype, 0::smallint AS type
      FROM pg_attribute a JOIN pg_class c ON c.oid = a.attrelid JOIN pg_namespace ns ON ns.oid = c.relnamespace
      LEFT JOIN tsql.names nm ON nm.lname = a.attname
     WHERE ns.nspname = %2$L AND c.relkind IN ('r', 'v', 'p') AND a.attnum > 0 AND NOT a.attisdropped$v$, s, s);
  EXECUTE format($v$CREATE OR REPLACE VIEW %1$I.systypes AS
    SELECT name::tsql.citext AS name, xtype::smallint AS xtype, xtype::smallint AS xusertype, length::smallint AS length,
           prec::smallint AS prec
      FROM (VALUES ('int', 56, 4, 10), ('smallint', 52, 2, 5), ('bigint', 127, 8, 19), ('tinyint', 48, 1, 3),
                   ('bit', 104, 1, 1), ('float', 62, 8, 53), ('real', 59, 4, 24), ('datetime', 61, 8, 23),
                   ('smalldatetime', 58, 4, 16), ('date', 40, 3, 10), ('decimal', 106, 17, 38), ('numeric', 108, 17, 38),
                   ('money', 60, 8, 19), ('nvarchar', 231, 8000, 4000), ('varchar', 167, 8000, 8000),
                   ('nchar', 239, 8000, 4000), ('char', 175, 8000, 8000), ('ntext', 99, 16, 0), ('text', 35, 16, 0),
                   ('image', 34, 16, 0), ('varbinary', 165, 8000, 8000), ('uniqueidentifier', 36, 16, 0)) t(name, xtype, length, prec)$v$, s);
  EXECUTE format($v$CREATE OR REPLACE VIEW %1$I.syscomments AS
    SELECT 1000000000 + p.id AS id, 1::smallint AS colid, p.definition::text AS text FROM tsql.procs p WHERE p.db = %2$L$v$, s, s);
  EXECUTE format($v$CREATE OR REPLACE VIEW %1$I.sysproperties AS
    SELECT c.oid::int AS id, coalesce(sc.colid, 0)::smallint AS smallid,
           (CASE WHEN e.col = '' THEN 3 ELSE 4 END)::smallint AS type, e.name::tsql.citext AS name, e.value::text AS value
      FROM tsql.extprops e JOIN pg_namespace ns ON ns.nspname = e.db JOIN pg_class c ON c.relnamespace = ns.oid AND c.relname = e.tbl
      LEFT JOIN %1$I.syscolumns sc ON sc.id = c.oid::int AND lower(sc.name::text) = e.col
     WHERE e.db = %2$L$v$, s, s);
  -- sys.objects, sys.tables, sys.columns, sys.procedures, sys.databases, INFORMATION_SCHEMA.TABLES/COLUMNS
  EXECUTE format($v$CREATE OR REPLACE VIEW %1$I.sys_objects AS
    SELECT o.name, o.id AS object_id, 1 AS schema_id, 0 AS parent_object_id, o.xtype AS type,
           (CASE o.xtype::text WHEN 'U' THEN 'USER_TABLE' WHEN 'V' THEN 'VIEW' WHEN 'P' THEN 'SQL_STORED_PROCEDURE' ELSE 'SYSTEM_TABLE' END)::tsql.citext AS type_desc,
           o.crdate AS create_date, o.crdate AS modify_date
      FROM %1$I.sysobjects o$v$, s);
  EXECUTE format($v$CREATE OR REPLACE VIEW %1$I.sys_tables AS SELECT * FROM %1$I.sys_objects WHERE type = 'U'$v$, s);
  EXECUTE format($v$CREATE OR REPLACE VIEW %1$I.sys_views AS SELECT * FROM %1$I.sys_objects WHERE type = 'V'$v$, s);
  EXECUTE format($v$CREATE OR REPLACE VIEW %1$I.sys_procedures AS SELECT * FROM %1$I.sys_objects WHERE type = 'P'$v$, s);
  EXECUTE format($v$CREATE OR REPLACE VIEW %1$I.sys_columns AS
    SELECT c.id AS object_id, c.name, c.colid::int AS column_id, c.xtype::int AS system_type_id, c.length::int AS max_length,
           c.prec::int AS precision, c.scale AS scale, (c.isnullable = 1) AS is_nullable
      FROM %1$I.syscolumns c$v$, s);
  EXECUTE format($v$CREATE OR REPLACE VIEW %1$I.sys_databases AS
    SELECT name::tsql.citext AS name, id AS database_id FROM tsql.databases$v$, s);
  EXECUTE format($v$CREATE OR REPLACE VIEW %1$I.information_schema_tables AS
    SELECT tsql.db_name()::tsql.citext AS table_catalog, 'dbo'::tsql.citext AS table_schema, o.name AS table_name,
           (CASE o.xtype::text WHEN 'V' THEN 'VIEW' ELSE 'BASE TABLE' END)::tsql.citext AS table_type
      FROM %1$I.sysobjects o WHERE o.xtype IN ('U', 'V')$v$, s);
  EXECUTE format($v$CREATE OR REPLACE VIEW %1$I.information_schema_columns AS
    SELECT tsql.db_name()::tsql.citext AS table_catalog, 'dbo'::tsql.citext AS table_schema, o.name AS table_name,
           c.name AS column_name, c.colid::int AS ordinal_position,
           (SELECT t.name FROM %1$I.systypes t WHERE t.xtype = c.xtype LIMIT 1) AS data_type,
           (CASE WHEN c.isnullable = 1 THEN 'YES' ELSE 'NO' END)::tsql.citext AS is_nullable,
           (CASE WHEN c.xtype IN (231, 239, 167, 175) THEN c.prec::int END) AS character_maximum_length
      FROM %1$I.syscolumns c JOIN %1$I.sysobjects o ON o.id = c.id WHERE o.xtype IN ('U', 'V')$v$, s);
  EXECUTE format($v$CREATE OR REPLACE FUNCTION %1$I.fn_listextendedproperty(pname text, l0type text, l0name text,
      l1type text, l1name text, l2type text, l2name text)
    RETURNS TABLE (objtype tsql.citext, objname tsql.citext, name tsql.citext, value text) LANGUAGE sql STABLE AS $b$
    SELECT (CASE WHEN e.col = '' THEN 'TABLE' ELSE 'COLUMN' END)::tsql.citext,
           coalesce(nm.name, CASE WHEN e.col = '' THEN e.tbl ELSE e.col END)::tsql.citext, e.name::tsql.citext, e.value
      FROM tsql.extprops e LEFT JOIN tsql.names nm ON nm.lname = CASE WHEN e.col = '' THEN e.tbl ELSE e.col END
     WHERE e.db = %2$L AND (pname IS NULL OR lower(e.name) = lower(pname))
       AND (l1name IS NULL OR e.tbl = lower(l1name))
       AND (CASE WHEN l2type IS NULL THEN e.col = '' ELSE e.col <> '' AND (l2name IS NULL OR e.col = lower(l2name)) END)
     ORDER BY 1, 2$b$$v$, s, s);
END $f$;

-- Catalog views of the databases that are already there, made again with the current definitions.
DO $$ DECLARE d record; BEGIN
  FOR d IN SELECT lname FROM tsql.databases LOOP PERFORM tsql.make_catalog(d.lname); END LOOP;
END $$;
