-- SQL Server stand-in: compatibility layer run into every PostgreSQL database it makes (idempotent).
-- T-SQL functions, operators and the catalog views that the suite's SQL uses, written in PostgreSQL.
CREATE EXTENSION IF NOT EXISTS citext;

-- tinyint columns: a domain over smallint, so result columns read from them go to the client as tinyint
DO $$ BEGIN
  IF to_regtype('public.tinyint') IS NULL THEN CREATE DOMAIN public.tinyint AS smallint; END IF;
END $$;

-- bit columns are boolean: integers go into them, and compare with them, as in T-SQL
UPDATE pg_cast SET castcontext = 'a' WHERE castsource = 'integer'::regtype AND casttarget = 'boolean'::regtype AND castcontext = 'e';
CREATE OR REPLACE FUNCTION standin_bool_eq_int(boolean, integer) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1 = ($2 <> 0)';
CREATE OR REPLACE FUNCTION standin_bool_ne_int(boolean, integer) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1 <> ($2 <> 0)';
CREATE OR REPLACE FUNCTION standin_int_eq_bool(integer, boolean) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT ($1 <> 0) = $2';
CREATE OR REPLACE FUNCTION standin_int_ne_bool(integer, boolean) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT ($1 <> 0) <> $2';
DO $$ BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_operator WHERE oprname = '=' AND oprleft = 'boolean'::regtype AND oprright = 'integer'::regtype) THEN
    CREATE OPERATOR = (LEFTARG = boolean, RIGHTARG = integer, FUNCTION = standin_bool_eq_int);
    CREATE OPERATOR <> (LEFTARG = boolean, RIGHTARG = integer, FUNCTION = standin_bool_ne_int);
    CREATE OPERATOR = (LEFTARG = integer, RIGHTARG = boolean, FUNCTION = standin_int_eq_bool);
    CREATE OPERATOR <> (LEFTARG = integer, RIGHTARG = boolean, FUNCTION = standin_int_ne_bool);
  END IF;
END $$;
-- bit beside int (CASE, COALESCE, UNION, VALUES) gives int, which comes before bit in SQL Server's type precedence:
-- boolean joins the numeric category (not as its preferred type) and goes to integer implicitly; bit = smallint
-- then needs operators of its own, as the two ways through integer tie
UPDATE pg_cast SET castcontext = 'i' WHERE castsource = 'boolean'::regtype AND casttarget = 'integer'::regtype AND castcontext <> 'i';
UPDATE pg_type SET typcategory = 'N', typispreferred = false WHERE oid = 'boolean'::regtype AND typcategory <> 'N';
CREATE OR REPLACE FUNCTION standin_bool_eq_int(boolean, smallint) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1 = ($2 <> 0)';
CREATE OR REPLACE FUNCTION standin_bool_ne_int(boolean, smallint) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1 <> ($2 <> 0)';
CREATE OR REPLACE FUNCTION standin_int_eq_bool(smallint, boolean) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT ($1 <> 0) = $2';
CREATE OR REPLACE FUNCTION standin_int_ne_bool(smallint, boolean) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT ($1 <> 0) <> $2';
DO $$ BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_operator WHERE oprname = '=' AND oprleft = 'boolean'::regtype AND oprright = 'smallint'::regtype) THEN
    CREATE OPERATOR = (LEFTARG = boolean, RIGHTARG = smallint, FUNCTION = standin_bool_eq_int);
    CREATE OPERATOR <> (LEFTARG = boolean, RIGHTARG = smallint, FUNCTION = standin_bool_ne_int);
    CREATE OPERATOR = (LEFTARG = smallint, RIGHTARG = boolean, FUNCTION = standin_int_eq_bool);
    CREATE OPERATOR <> (LEFTARG = smallint, RIGHTARG = boolean, FUNCTION = standin_int_ne_bool);
  END IF;
END $$;

-- '+' joins strings
CREATE OR REPLACE FUNCTION standin_concat(text, text) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT $1 || $2';
CREATE OR REPLACE FUNCTION standin_concat_ci(citext, citext) RETURNS citext LANGUAGE sql IMMUTABLE AS 'SELECT ($1::text || $2::text)::citext';
-- datetime +/- number of days
CREATE OR REPLACE FUNCTION standin_ts_add(timestamp, numeric) RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT $1 + $2 * interval ''1 day''';
CREATE OR REPLACE FUNCTION standin_ts_sub(timestamp, numeric) RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT $1 - $2 * interval ''1 day''';
DO $$ BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_operator WHERE oprname = '+' AND oprleft = 'text'::regtype AND oprright = 'text'::regtype) THEN
    CREATE OPERATOR + (LEFTARG = text, RIGHTARG = text, FUNCTION = standin_concat);
    CREATE OPERATOR + (LEFTARG = citext, RIGHTARG = citext, FUNCTION = standin_concat_ci);
    CREATE OPERATOR + (LEFTARG = timestamp, RIGHTARG = numeric, FUNCTION = standin_ts_add);
    CREATE OPERATOR - (LEFTARG = timestamp, RIGHTARG = numeric, FUNCTION = standin_ts_sub);
  END IF;
END $$;

-- ISNULL
CREATE OR REPLACE FUNCTION isnull(anycompatible, anycompatible) RETURNS anycompatible LANGUAGE sql IMMUTABLE AS 'SELECT COALESCE($1, $2)';
CREATE OR REPLACE FUNCTION isnull(boolean, integer) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT COALESCE($1, $2 <> 0)';
CREATE OR REPLACE FUNCTION isnull(integer, boolean) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT COALESCE($1, $2::int)';
-- (bit, bit) would otherwise tie between the two above, bit going to int implicitly
CREATE OR REPLACE FUNCTION isnull(boolean, boolean) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT COALESCE($1, $2)';
CREATE OR REPLACE FUNCTION isnull(citext, text) RETURNS citext LANGUAGE sql IMMUTABLE AS 'SELECT COALESCE($1, $2::citext)';

-- dates
-- GETDATE() is on the datetime grid (1/300 s), so the value a client reads back compares equal to the stored one
CREATE OR REPLACE FUNCTION standin_datetime_grid(t timestamp) RETURNS timestamp(3) LANGUAGE sql IMMUTABLE AS
  'SELECT (date_trunc(''second'', t) + round((extract(microseconds FROM t)::numeric % 1000000) * 0.0003) * 10 / 3 * interval ''1 millisecond'')::timestamp(3)';
CREATE OR REPLACE FUNCTION getdate() RETURNS timestamp(3) LANGUAGE sql VOLATILE AS 'SELECT standin_datetime_grid(clock_timestamp()::timestamp)';
CREATE OR REPLACE FUNCTION getutcdate() RETURNS timestamp(3) LANGUAGE sql VOLATILE AS 'SELECT (clock_timestamp() AT TIME ZONE ''UTC'')::timestamp(3)';
CREATE OR REPLACE FUNCTION standin_part(p text) RETURNS text LANGUAGE sql IMMUTABLE AS $f$
  SELECT CASE lower(p)
    WHEN 'yy' THEN 'year' WHEN 'yyyy' THEN 'year' WHEN 'year' THEN 'year'
    WHEN 'qq' THEN 'quarter' WHEN 'q' THEN 'quarter' WHEN 'quarter' THEN 'quarter'
    WHEN 'mm' THEN 'month' WHEN 'm' THEN 'month' WHEN 'month' THEN 'month'
    WHEN 'dy' THEN 'dayofyear' WHEN 'y' THEN 'dayofyear' WHEN 'dayofyear' THEN 'dayofyear'
    WHEN 'dd' THEN 'day' WHEN 'd' THEN 'day' WHEN 'day' THEN 'day'
    WHEN 'wk' THEN 'week' WHEN 'ww' THEN 'week' WHEN 'week' THEN 'week'
    WHEN 'dw' THEN 'weekday' WHEN 'w' THEN 'weekday' WHEN 'weekday' THEN 'weekday'
    WHEN 'hh' THEN 'hour' WHEN 'hour' THEN 'hour'
    WHEN 'mi' THEN 'minute' WHEN 'n' THEN 'minute' WHEN 'minute' THEN 'minute'
    WHEN 'ss' THEN 'second' WHEN 's' THEN 'second' WHEN 'second' THEN 'second'
    WHEN 'ms' THEN 'millisecond' WHEN 'millisecond' THEN 'millisecond'
    WHEN 'iso_week' THEN 'isoweek' WHEN 'isowk' THEN 'isoweek' WHEN 'isoww' THEN 'isoweek'
    ELSE lower(p) END $f$;
CREATE OR REPLACE FUNCTION dateadd(p text, n numeric, d timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $f$
  SELECT CASE standin_part(p)
    WHEN 'year' THEN d + make_interval(years => trunc(n)::int)
    WHEN 'quarter' THEN d + make_interval(months => 3 * trunc(n)::int)
    WHEN 'month' THEN d + make_interval(months => trunc(n)::int)
    WHEN 'week' THEN d + make_interval(days => 7 * trunc(n)::int)
    WHEN 'hour' THEN d + trunc(n) * interval '1 hour'
    WHEN 'minute' THEN d + trunc(n) * interval '1 minute'
    WHEN 'second' THEN d + trunc(n) * interval '1 second'
    WHEN 'millisecond' THEN d + trunc(n) * interval '1 millisecond'
    ELSE d + make_interval(days => trunc(n)::int) END $f$;
CREATE OR REPLACE FUNCTION datediff(p text, a timestamp, b timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS $f$
  SELECT CASE standin_part(p)
    WHEN 'year' THEN (extract(year FROM b) - extract(year FROM a))::int
    WHEN 'quarter' THEN ((extract(year FROM b) * 4 + extract(quarter FROM b)) - (extract(year FROM a) * 4 + extract(quarter FROM a)))::int
    WHEN 'month' THEN ((extract(year FROM b) * 12 + extract(month FROM b)) - (extract(year FROM a) * 12 + extract(month FROM a)))::int
    WHEN 'week' THEN ((b::date - extract(dow FROM b)::int) - (a::date - extract(dow FROM a)::int)) / 7
    WHEN 'hour' THEN (extract(epoch FROM date_trunc('hour', b) - date_trunc('hour', a)) / 3600)::int
    WHEN 'minute' THEN (extract(epoch FROM date_trunc('minute', b) - date_trunc('minute', a)) / 60)::int
    WHEN 'second' THEN extract(epoch FROM date_trunc('second', b) - date_trunc('second', a))::int
    WHEN 'millisecond' THEN (extract(epoch FROM b - a) * 1000)::int
    ELSE (b::date - a::date) END $f$;
CREATE OR REPLACE FUNCTION datepart(p text, d timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS $f$
  SELECT CASE standin_part(p)
    WHEN 'weekday' THEN extract(dow FROM d)::int + 1
    WHEN 'dayofyear' THEN extract(doy FROM d)::int
    WHEN 'week' THEN ((extract(doy FROM d)::int + extract(dow FROM date_trunc('year', d))::int - 1) / 7 + 1)
    WHEN 'isoweek' THEN extract(week FROM d)::int
    WHEN 'millisecond' THEN (extract(milliseconds FROM d)::int % 1000)
    WHEN 'second' THEN floor(extract(second FROM d))::int
    ELSE date_part(standin_part(p), d)::int END $f$;
CREATE OR REPLACE FUNCTION datename(p text, d timestamp) RETURNS text LANGUAGE sql IMMUTABLE AS $f$
  SELECT CASE standin_part(p)
    WHEN 'month' THEN trim(to_char(d, 'Month'))
    WHEN 'weekday' THEN trim(to_char(d, 'Day'))
    ELSE datepart(p, d)::text END $f$;
CREATE OR REPLACE FUNCTION year(d timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT extract(year FROM d)::int';
CREATE OR REPLACE FUNCTION month(d timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT extract(month FROM d)::int';
CREATE OR REPLACE FUNCTION day(d timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT extract(day FROM d)::int';
CREATE OR REPLACE FUNCTION eomonth(d timestamp) RETURNS date LANGUAGE sql IMMUTABLE AS 'SELECT (date_trunc(''month'', d) + interval ''1 month - 1 day'')::date';
CREATE OR REPLACE FUNCTION eomonth(d timestamp, n integer) RETURNS date LANGUAGE sql IMMUTABLE AS 'SELECT (date_trunc(''month'', d) + make_interval(months => n + 1) - interval ''1 day'')::date';
CREATE OR REPLACE FUNCTION datefromparts(y integer, m integer, d integer) RETURNS date LANGUAGE sql IMMUTABLE AS 'SELECT make_date(y, m, d)';
CREATE OR REPLACE FUNCTION isdate(text) RETURNS integer LANGUAGE plpgsql IMMUTABLE AS $f$ BEGIN PERFORM $1::timestamp; RETURN 1; EXCEPTION WHEN others THEN RETURN 0; END $f$;

-- CONVERT(varchar, value, style) and CONVERT(datetime, text, style)
CREATE OR REPLACE FUNCTION tsql_convert_text(v timestamp, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS $f$
  SELECT CASE style
    WHEN 1 THEN to_char(v, 'MM/DD/YY') WHEN 101 THEN to_char(v, 'MM/DD/YYYY')
    WHEN 2 THEN to_char(v, 'YY.MM.DD') WHEN 102 THEN to_char(v, 'YYYY.MM.DD')
    WHEN 3 THEN to_char(v, 'DD/MM/YY') WHEN 103 THEN to_char(v, 'DD/MM/YYYY')
    WHEN 4 THEN to_char(v, 'DD.MM.YY') WHEN 104 THEN to_char(v, 'DD.MM.YYYY')
    WHEN 5 THEN to_char(v, 'DD-MM-YY') WHEN 105 THEN to_char(v, 'DD-MM-YYYY')
    WHEN 6 THEN to_char(v, 'DD Mon YY') WHEN 106 THEN to_char(v, 'DD Mon YYYY')
    WHEN 7 THEN to_char(v, 'Mon DD, YY') WHEN 107 THEN to_char(v, 'Mon DD, YYYY')
    WHEN 8 THEN to_char(v, 'HH24:MI:SS') WHEN 108 THEN to_char(v, 'HH24:MI:SS') WHEN 24 THEN to_char(v, 'HH24:MI:SS')
    WHEN 10 THEN to_char(v, 'MM-DD-YY') WHEN 110 THEN to_char(v, 'MM-DD-YYYY')
    WHEN 11 THEN to_char(v, 'YY/MM/DD') WHEN 111 THEN to_char(v, 'YYYY/MM/DD')
    WHEN 12 THEN to_char(v, 'YYMMDD') WHEN 112 THEN to_char(v, 'YYYYMMDD')
    WHEN 14 THEN to_char(v, 'HH24:MI:SS:MS') WHEN 114 THEN to_char(v, 'HH24:MI:SS:MS')
    WHEN 20 THEN to_char(v, 'YYYY-MM-DD HH24:MI:SS') WHEN 120 THEN to_char(v, 'YYYY-MM-DD HH24:MI:SS')
    WHEN 21 THEN to_char(v, 'YYYY-MM-DD HH24:MI:SS.MS') WHEN 121 THEN to_char(v, 'YYYY-MM-DD HH24:MI:SS.MS') WHEN 25 THEN to_char(v, 'YYYY-MM-DD HH24:MI:SS.MS')
    WHEN 23 THEN to_char(v, 'YYYY-MM-DD')
    WHEN 126 THEN to_char(v, 'YYYY-MM-DD"T"HH24:MI:SS.MS') WHEN 127 THEN to_char(v, 'YYYY-MM-DD"T"HH24:MI:SS.MS')
    ELSE to_char(v, 'Mon FMDD YYYY FMHH12:MIAM') END $f$;
CREATE OR REPLACE FUNCTION tsql_convert_text(v date, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT CASE WHEN style IN (0, 100) THEN to_char(v, ''YYYY-MM-DD'') ELSE tsql_convert_text(v::timestamp, style) END';
CREATE OR REPLACE FUNCTION tsql_convert_text(v time, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT CASE WHEN style IN (0, 100) THEN v::text ELSE tsql_convert_text(''1900-01-01''::date + v, style) END';
CREATE OR REPLACE FUNCTION tsql_convert_text(v boolean, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT CASE WHEN v THEN ''1'' ELSE ''0'' END';
CREATE OR REPLACE FUNCTION tsql_convert_text(v text, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT v';
CREATE OR REPLACE FUNCTION tsql_convert_text(v numeric, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT v::text';
CREATE OR REPLACE FUNCTION tsql_convert_text(v double precision, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT v::text';
CREATE OR REPLACE FUNCTION tsql_convert_text(v uuid, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT upper(v::text)';
CREATE OR REPLACE FUNCTION tsql_convert_text(v bytea, style integer) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT CASE WHEN style = 1 THEN ''0x'' || upper(encode(v, ''hex'')) WHEN style = 2 THEN upper(encode(v, ''hex'')) ELSE convert_from(v, ''UTF8'') END';
CREATE OR REPLACE FUNCTION tsql_convert_date(v timestamp, style integer) RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT v';
CREATE OR REPLACE FUNCTION tsql_convert_date(v text, style integer) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $f$
  SELECT CASE
    WHEN style IN (3, 103, 4, 104, 5, 105) THEN to_timestamp(regexp_replace(trim(v), '[./-]', '/', 'g'), CASE WHEN style < 100 THEN 'DD/MM/YY HH24:MI:SS' ELSE 'DD/MM/YYYY HH24:MI:SS' END)::timestamp
    WHEN style IN (1, 101, 10, 110) THEN to_timestamp(regexp_replace(trim(v), '[./-]', '/', 'g'), CASE WHEN style < 100 THEN 'MM/DD/YY HH24:MI:SS' ELSE 'MM/DD/YYYY HH24:MI:SS' END)::timestamp
    WHEN style IN (12, 112) THEN to_timestamp(trim(v), CASE WHEN style = 12 THEN 'YYMMDD' ELSE 'YYYYMMDD' END)::timestamp
    ELSE trim(v)::timestamp END $f$;

-- strings
CREATE OR REPLACE FUNCTION len(text) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT length(rtrim($1))';
CREATE OR REPLACE FUNCTION len(numeric) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT length($1::text)';
CREATE OR REPLACE FUNCTION datalength(text) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT octet_length(convert_to($1, ''UTF8'')) * 0 + length($1) * 2';
CREATE OR REPLACE FUNCTION datalength(bytea) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT length($1)';
CREATE OR REPLACE FUNCTION datalength(numeric) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT 9';
CREATE OR REPLACE FUNCTION charindex(needle text, hay text) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT strpos(lower(hay), lower(needle))';
CREATE OR REPLACE FUNCTION charindex(needle text, hay text, start integer) RETURNS integer LANGUAGE sql IMMUTABLE AS
  'SELECT CASE WHEN strpos(lower(substr(hay, greatest(start, 1))), lower(needle)) = 0 THEN 0 ELSE strpos(lower(substr(hay, greatest(start, 1))), lower(needle)) + greatest(start, 1) - 1 END';
CREATE OR REPLACE FUNCTION patindex(pattern text, hay text) RETURNS integer LANGUAGE sql IMMUTABLE AS $f$
  SELECT COALESCE((SELECT i FROM generate_series(1, length(hay)) i WHERE substr(hay, i) ILIKE trim(leading '%' FROM pattern) ORDER BY i LIMIT 1), 0) $f$;
CREATE OR REPLACE FUNCTION space(integer) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT repeat('' '', $1)';
CREATE OR REPLACE FUNCTION replicate(text, integer) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT repeat($1, $2)';
CREATE OR REPLACE FUNCTION stuff(text, integer, integer, text) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT overlay($1 placing COALESCE($4, '''') from $2 for $3)';
CREATE OR REPLACE FUNCTION quotename(text) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT ''['' || replace($1, '']'', '']]'') || '']''';
CREATE OR REPLACE FUNCTION quotename(text, text) RETURNS text LANGUAGE sql IMMUTABLE AS
  'SELECT CASE WHEN $2 = '''''''' THEN '''''''' || replace($1, '''''''', '''''''''''') || '''''''' WHEN $2 = ''"'' THEN ''"'' || replace($1, ''"'', ''""'') || ''"'' ELSE quotename($1) END';
CREATE OR REPLACE FUNCTION str(double precision) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT lpad(round($1)::text, 10)';
CREATE OR REPLACE FUNCTION str(double precision, integer) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT lpad(round($1)::text, $2)';
CREATE OR REPLACE FUNCTION str(double precision, integer, integer) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT lpad(round($1::numeric, $3)::text, $2)';
CREATE OR REPLACE FUNCTION isnumeric(text) RETURNS integer LANGUAGE sql IMMUTABLE AS $f$ SELECT CASE WHEN $1 ~ '^\s*[-+]?(\d+\.?\d*|\.\d+)([eE][-+]?\d+)?\s*$' THEN 1 ELSE 0 END $f$;
CREATE OR REPLACE FUNCTION isnumeric(numeric) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT 1';
CREATE OR REPLACE FUNCTION parsename(text, integer) RETURNS text LANGUAGE sql IMMUTABLE AS
  'SELECT NULLIF((string_to_array($1, ''.''))[array_length(string_to_array($1, ''.''), 1) - $2 + 1], '''')';
CREATE OR REPLACE FUNCTION unicode(text) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT ascii($1)';

-- numbers
CREATE OR REPLACE FUNCTION round(double precision, integer) RETURNS double precision LANGUAGE sql IMMUTABLE AS 'SELECT round($1::numeric, $2)::double precision';
CREATE OR REPLACE FUNCTION round(numeric, integer, integer) RETURNS numeric LANGUAGE sql IMMUTABLE AS 'SELECT CASE WHEN $3 <> 0 THEN trunc($1, $2) ELSE round($1, $2) END';
CREATE OR REPLACE FUNCTION square(double precision) RETURNS double precision LANGUAGE sql IMMUTABLE AS 'SELECT $1 * $1';
CREATE OR REPLACE FUNCTION atn2(double precision, double precision) RETURNS double precision LANGUAGE sql IMMUTABLE AS 'SELECT atan2($1, $2)';
CREATE OR REPLACE FUNCTION rand() RETURNS double precision LANGUAGE sql VOLATILE AS 'SELECT random()';

-- session and server
CREATE OR REPLACE FUNCTION suser_sname() RETURNS text LANGUAGE sql STABLE AS 'SELECT ''sa''::text';
CREATE OR REPLACE FUNCTION host_name() RETURNS text LANGUAGE sql STABLE AS 'SELECT ''STANDIN''::text';
CREATE OR REPLACE FUNCTION app_name() RETURNS text LANGUAGE sql STABLE AS $f$ SELECT COALESCE(NULLIF(current_setting('standin.app', true), ''), 'standin') $f$;
CREATE OR REPLACE FUNCTION serverproperty(p text) RETURNS text LANGUAGE sql STABLE AS $f$
  SELECT CASE lower(p)
    WHEN 'productversion' THEN '15.0.2000.5' WHEN 'productmajorversion' THEN '15' WHEN 'productminorversion' THEN '0'
    WHEN 'productlevel' THEN 'RTM' WHEN 'edition' THEN 'Developer Edition (64-bit)' WHEN 'engineedition' THEN '3'
    WHEN 'machinename' THEN 'STANDIN' WHEN 'servername' THEN 'STANDIN' WHEN 'instancename' THEN NULL
    WHEN 'collation' THEN 'SQL_Latin1_General_CP1_CI_AS' WHEN 'isfulltextinstalled' THEN '0' WHEN 'isintegratedsecurityonly' THEN '0'
    WHEN 'issingleuser' THEN '0' WHEN 'isclustered' THEN '0' WHEN 'ishadrenabled' THEN '0'
    ELSE NULL END $f$;
CREATE OR REPLACE FUNCTION db_id() RETURNS integer LANGUAGE sql STABLE AS 'SELECT oid::int FROM pg_database WHERE datname = current_database()';
CREATE OR REPLACE FUNCTION db_id(n text) RETURNS integer LANGUAGE sql STABLE AS 'SELECT oid::int FROM pg_database WHERE datname = lower(n) AND NOT datistemplate AND datname <> ''postgres''';
CREATE OR REPLACE FUNCTION db_name() RETURNS text LANGUAGE sql STABLE AS
  'SELECT COALESCE(NULLIF(shobj_description(oid, ''pg_database''), ''''), datname::text) FROM pg_database WHERE datname = current_database()';
CREATE OR REPLACE FUNCTION db_name(i integer) RETURNS text LANGUAGE sql STABLE AS
  'SELECT COALESCE(NULLIF(shobj_description(oid, ''pg_database''), ''''), datname::text) FROM pg_database WHERE oid = i';

-- T-SQL modules (procedures, functions, triggers, views, table types) and named defaults
CREATE SEQUENCE IF NOT EXISTS standin_object_id START WITH 1000000000;
CREATE TABLE IF NOT EXISTS standin_modules (
  name citext PRIMARY KEY, type text NOT NULL, parent citext, events text, definition text NOT NULL,
  enabled boolean NOT NULL DEFAULT true, object_id integer NOT NULL DEFAULT nextval('standin_object_id'),
  created timestamp NOT NULL DEFAULT now(), modified timestamp NOT NULL DEFAULT now());
CREATE TABLE IF NOT EXISTS standin_defaults (name citext PRIMARY KEY, tbl citext NOT NULL, col citext NOT NULL,
  object_id integer NOT NULL DEFAULT nextval('standin_object_id'));

-- copies the rows of a statement into the stand-in's inserted / deleted tables (AFTER triggers run in the stand-in)
CREATE OR REPLACE FUNCTION standin_capture() RETURNS trigger LANGUAGE plpgsql AS $f$
DECLARE n text := current_setting('standin.ins', true); o text := current_setting('standin.del', true); tb text := current_setting('standin.tbl', true);
BEGIN
  IF n IS NULL OR n = '' OR tb IS DISTINCT FROM TG_TABLE_NAME::text THEN RETURN NULL; END IF;
  PERFORM set_config('standin.tbl', '', false);
  IF TG_OP IN ('INSERT', 'UPDATE') THEN EXECUTE format('INSERT INTO pg_temp.%I SELECT * FROM standin_new', n); END IF;
  IF TG_OP IN ('DELETE', 'UPDATE') THEN EXECUTE format('INSERT INTO pg_temp.%I SELECT * FROM standin_old', o); END IF;
  RETURN NULL;
END $f$;

-- OBJECT_ID and friends
CREATE OR REPLACE FUNCTION standin_objname(n text) RETURNS text LANGUAGE sql IMMUTABLE AS $f$
  SELECT lower(replace(replace(replace((string_to_array(regexp_replace(n, '^tempdb\.[^.]*\.', '', 'i'), '.'))[array_length(string_to_array(regexp_replace(n, '^tempdb\.[^.]*\.', '', 'i'), '.'), 1)], '[', ''), ']', ''), '"', '')) $f$;
CREATE OR REPLACE FUNCTION object_id(n text, t text DEFAULT NULL) RETURNS integer LANGUAGE sql STABLE AS $f$
  SELECT COALESCE(
    (SELECT c.oid::int FROM pg_class c WHERE c.relname = standin_objname(n)
       AND (c.relnamespace = 'public'::regnamespace OR c.relnamespace = pg_my_temp_schema())
       AND ((t IS NULL AND c.relkind IN ('r', 'v', 'p')) OR (upper(t) = 'U' AND c.relkind IN ('r', 'p')) OR (upper(t) = 'V' AND c.relkind = 'v'))
       AND (standin_objname(n) LIKE '#%' OR c.relnamespace = 'public'::regnamespace) LIMIT 1),
    (SELECT m.object_id FROM standin_modules m WHERE lower(m.name) = standin_objname(n) AND m.type <> 'V' AND m.type NOT IN ('TT', 'T')
       AND (t IS NULL OR upper(t) = m.type OR (upper(t) IN ('FN', 'IF', 'TF') AND m.type IN ('FN', 'IF', 'TF')))),
    (SELECT k.oid::int FROM pg_constraint k JOIN pg_class c ON c.oid = k.conrelid AND c.relnamespace = 'public'::regnamespace
       WHERE k.conname = standin_objname(n) AND (t IS NULL OR upper(t) = CASE k.contype WHEN 'p' THEN 'PK' WHEN 'f' THEN 'F' WHEN 'c' THEN 'C' WHEN 'u' THEN 'UQ' END) LIMIT 1),
    (SELECT d.object_id FROM standin_defaults d WHERE lower(d.name) = standin_objname(n) AND (t IS NULL OR upper(t) = 'D'))) $f$;
CREATE OR REPLACE FUNCTION col_length(t text, c text) RETURNS integer LANGUAGE sql STABLE AS $f$
  SELECT CASE WHEN a.atttypid IN ('citext'::regtype, 'text'::regtype, 'bytea'::regtype) THEN -1
              WHEN a.atttypid = 'character varying'::regtype THEN (a.atttypmod - 4) * 2
              WHEN a.atttypid = 'numeric'::regtype THEN 9 WHEN a.atttypid = 'boolean'::regtype THEN 1
              WHEN a.atttypid = 'timestamp'::regtype THEN 8 ELSE a.attlen END
  FROM pg_attribute a WHERE a.attrelid = object_id(t) AND a.attname = lower(c) AND NOT a.attisdropped AND a.attnum > 0 $f$;
CREATE OR REPLACE FUNCTION object_name(i integer) RETURNS text LANGUAGE sql STABLE AS $f$
  SELECT COALESCE((SELECT relname::text FROM pg_class WHERE oid = i), (SELECT name::text FROM standin_modules WHERE object_id = i),
                  (SELECT conname::text FROM pg_constraint WHERE oid = i), (SELECT name::text FROM standin_defaults WHERE object_id = i)) $f$;
CREATE OR REPLACE FUNCTION object_name(i integer, d integer) RETURNS text LANGUAGE sql STABLE AS 'SELECT object_name(i)';
CREATE OR REPLACE FUNCTION schema_id() RETURNS integer LANGUAGE sql STABLE AS 'SELECT 1';
CREATE OR REPLACE FUNCTION schema_id(text) RETURNS integer LANGUAGE sql STABLE AS 'SELECT CASE lower($1) WHEN ''dbo'' THEN 1 WHEN ''sys'' THEN 4 END';
CREATE OR REPLACE FUNCTION schema_name() RETURNS text LANGUAGE sql STABLE AS 'SELECT ''dbo''::text';
CREATE OR REPLACE FUNCTION schema_name(integer) RETURNS text LANGUAGE sql STABLE AS 'SELECT CASE $1 WHEN 1 THEN ''dbo'' WHEN 4 THEN ''sys'' END';
CREATE OR REPLACE FUNCTION objectproperty(i integer, p text) RETURNS integer LANGUAGE sql STABLE AS $f$
  SELECT CASE lower(p)
    WHEN 'isusertable' THEN (SELECT CASE WHEN relkind IN ('r', 'p') THEN 1 ELSE 0 END FROM pg_class WHERE oid = i)
    WHEN 'isview' THEN (SELECT CASE WHEN relkind = 'v' THEN 1 ELSE 0 END FROM pg_class WHERE oid = i)
    WHEN 'istable' THEN (SELECT CASE WHEN relkind IN ('r', 'p') THEN 1 ELSE 0 END FROM pg_class WHERE oid = i)
    WHEN 'isprocedure' THEN (SELECT CASE WHEN type = 'P' THEN 1 ELSE 0 END FROM standin_modules WHERE object_id = i)
    WHEN 'istrigger' THEN (SELECT CASE WHEN type = 'TR' THEN 1 ELSE 0 END FROM standin_modules WHERE object_id = i)
    WHEN 'isscalarfunction' THEN (SELECT CASE WHEN type = 'FN' THEN 1 ELSE 0 END FROM standin_modules WHERE object_id = i)
    WHEN 'execistriggerdisabled' THEN (SELECT CASE WHEN enabled THEN 0 ELSE 1 END FROM standin_modules WHERE object_id = i AND type = 'TR')
    WHEN 'ismsshipped' THEN 0
    WHEN 'tablehasidentity' THEN (SELECT CASE WHEN EXISTS (SELECT 1 FROM pg_attribute WHERE attrelid = i AND attidentity <> '') THEN 1 ELSE 0 END)
    ELSE NULL END $f$;
CREATE OR REPLACE FUNCTION columnproperty(i integer, c text, p text) RETURNS integer LANGUAGE sql STABLE AS $f$
  SELECT CASE lower(p)
    WHEN 'isidentity' THEN (SELECT CASE WHEN attidentity <> '' THEN 1 ELSE 0 END FROM pg_attribute WHERE attrelid = i AND attname = lower(c) AND NOT attisdropped)
    WHEN 'allowsnull' THEN (SELECT CASE WHEN attnotnull THEN 0 ELSE 1 END FROM pg_attribute WHERE attrelid = i AND attname = lower(c) AND NOT attisdropped)
    WHEN 'iscomputed' THEN (SELECT CASE WHEN attgenerated <> '' THEN 1 ELSE 0 END FROM pg_attribute WHERE attrelid = i AND attname = lower(c) AND NOT attisdropped)
    WHEN 'precision' THEN (SELECT CASE WHEN atttypid = 'numeric'::regtype THEN ((atttypmod - 4) >> 16) ELSE NULL END FROM pg_attribute WHERE attrelid = i AND attname = lower(c))
    WHEN 'scale' THEN (SELECT CASE WHEN atttypid = 'numeric'::regtype THEN ((atttypmod - 4) & 65535) ELSE NULL END FROM pg_attribute WHERE attrelid = i AND attname = lower(c))
    ELSE NULL END $f$;
CREATE OR REPLACE FUNCTION type_id(text) RETURNS integer LANGUAGE sql STABLE AS
  'SELECT COALESCE((SELECT object_id FROM standin_modules WHERE lower(name) = standin_objname($1) AND type IN (''TT'', ''T'')), (SELECT oid::int FROM pg_type WHERE typname = standin_objname($1) LIMIT 1))';
CREATE OR REPLACE FUNCTION ident_current(text) RETURNS numeric LANGUAGE sql VOLATILE AS $f$
  SELECT (SELECT last_value FROM pg_sequences WHERE schemaname || '.' || sequencename = pg_get_serial_sequence(quote_ident(standin_objname($1)),
     (SELECT attname FROM pg_attribute WHERE attrelid = object_id($1) AND attidentity <> '' LIMIT 1)))::numeric $f$;

-- the sys catalog and INFORMATION_SCHEMA as SQL Server shows them (names compare without case)
DROP SCHEMA IF EXISTS sys CASCADE;
DROP SCHEMA IF EXISTS standin_is CASCADE;
CREATE SCHEMA sys;
CREATE SCHEMA standin_is;
CREATE OR REPLACE FUNCTION sys.standin_type_id(t oid) RETURNS integer LANGUAGE sql IMMUTABLE AS $f$
  SELECT CASE t WHEN 'integer'::regtype THEN 56 WHEN 'bigint'::regtype THEN 127 WHEN 'smallint'::regtype THEN 52 WHEN 'public.tinyint'::regtype THEN 48 WHEN 'boolean'::regtype THEN 104
    WHEN 'numeric'::regtype THEN 106 WHEN 'double precision'::regtype THEN 62 WHEN 'real'::regtype THEN 59 WHEN 'timestamp'::regtype THEN 61
    WHEN 'timestamptz'::regtype THEN 43 WHEN 'date'::regtype THEN 40 WHEN 'time'::regtype THEN 41 WHEN 'uuid'::regtype THEN 36 WHEN 'bytea'::regtype THEN 165
    ELSE 231 END $f$;
CREATE OR REPLACE FUNCTION sys.standin_max_length(t oid, m integer, l smallint) RETURNS smallint LANGUAGE sql IMMUTABLE AS $f$
  SELECT (CASE WHEN t = 'character varying'::regtype AND m > 4 THEN (m - 4) * 2 WHEN t IN ('citext'::regtype, 'text'::regtype, 'bytea'::regtype, 'character varying'::regtype) THEN -1
    WHEN t = 'numeric'::regtype THEN 9 WHEN t IN ('boolean'::regtype, 'public.tinyint'::regtype) THEN 1 WHEN t = 'timestamp'::regtype THEN 8 WHEN t = 'date'::regtype THEN 3 WHEN t = 'time'::regtype THEN 5
    ELSE l END)::smallint $f$;
CREATE OR REPLACE VIEW sys.schemas AS SELECT 'dbo'::citext AS name, 1 AS schema_id, 1 AS principal_id UNION ALL SELECT 'sys'::citext, 4, 4;
CREATE OR REPLACE VIEW sys.tables AS
  SELECT c.relname::citext AS name, c.oid::int AS object_id, 1 AS schema_id, 0 AS principal_id, 0 AS parent_object_id, 'U'::citext AS type,
         'USER_TABLE'::citext AS type_desc, now()::timestamp AS create_date, now()::timestamp AS modify_date, false AS is_ms_shipped, 0 AS max_column_id_used,
         false AS is_memory_optimized, 0 AS temporal_type
  FROM pg_class c WHERE c.relnamespace = 'public'::regnamespace AND c.relkind IN ('r', 'p') AND c.relname NOT LIKE 'standin\_%';
CREATE OR REPLACE VIEW sys.views AS
  SELECT c.relname::citext AS name, c.oid::int AS object_id, 1 AS schema_id, 'V'::citext AS type, 'VIEW'::citext AS type_desc, now()::timestamp AS create_date, now()::timestamp AS modify_date
  FROM pg_class c WHERE c.relnamespace = 'public'::regnamespace AND c.relkind = 'v';
CREATE OR REPLACE VIEW sys.objects AS
  SELECT name, object_id, NULL::int AS principal_id, schema_id, parent_object_id, type, type_desc, create_date, modify_date, false AS is_ms_shipped, false AS is_published, false AS is_schema_published FROM sys.tables
  UNION ALL SELECT name, object_id, NULL, schema_id, 0, type, type_desc, create_date, modify_date, false, false, false FROM sys.views
  UNION ALL SELECT m.name, m.object_id, NULL, 1, COALESCE(object_id(m.parent), 0), m.type::citext,
         (CASE m.type WHEN 'P' THEN 'SQL_STORED_PROCEDURE' WHEN 'TR' THEN 'SQL_TRIGGER' WHEN 'FN' THEN 'SQL_SCALAR_FUNCTION' WHEN 'IF' THEN 'SQL_INLINE_TABLE_VALUED_FUNCTION' ELSE 'SQL_TABLE_VALUED_FUNCTION' END)::citext,
         m.created, m.modified, false, false, false FROM standin_modules m WHERE m.type IN ('P', 'TR', 'FN', 'IF', 'TF')
  UNION ALL SELECT k.conname::citext, k.oid::int, NULL, 1, k.conrelid::int,
         (CASE k.contype WHEN 'p' THEN 'PK' WHEN 'f' THEN 'F' WHEN 'c' THEN 'C' ELSE 'UQ' END)::citext,
         (CASE k.contype WHEN 'p' THEN 'PRIMARY_KEY_CONSTRAINT' WHEN 'f' THEN 'FOREIGN_KEY_CONSTRAINT' WHEN 'c' THEN 'CHECK_CONSTRAINT' ELSE 'UNIQUE_CONSTRAINT' END)::citext,
         now()::timestamp, now()::timestamp, false, false, false
    FROM pg_constraint k JOIN pg_class c ON c.oid = k.conrelid AND c.relnamespace = 'public'::regnamespace WHERE k.contype IN ('p', 'f', 'c', 'u')
  UNION ALL SELECT d.name, d.object_id, NULL, 1, object_id(d.tbl), 'D'::citext, 'DEFAULT_CONSTRAINT'::citext, now()::timestamp, now()::timestamp, false, false, false FROM standin_defaults d;
CREATE OR REPLACE VIEW sys.all_objects AS SELECT * FROM sys.objects;
CREATE OR REPLACE VIEW sys.procedures AS SELECT name, object_id, principal_id, schema_id, parent_object_id, type, type_desc, create_date, modify_date, is_ms_shipped FROM sys.objects WHERE type = 'P';
CREATE OR REPLACE VIEW sys.triggers AS
  SELECT m.name, m.object_id, 1 AS parent_class, 'OBJECT_OR_COLUMN'::citext AS parent_class_desc, COALESCE(object_id(m.parent), 0) AS parent_id, 'TR'::citext AS type,
         'SQL_TRIGGER'::citext AS type_desc, m.created AS create_date, m.modified AS modify_date, false AS is_ms_shipped, NOT m.enabled AS is_disabled, false AS is_not_for_replication, false AS is_instead_of_trigger
  FROM standin_modules m WHERE m.type = 'TR';
CREATE OR REPLACE VIEW sys.sql_modules AS SELECT m.object_id, m.definition::citext AS definition, true AS uses_ansi_nulls, true AS uses_quoted_identifier FROM standin_modules m;
CREATE OR REPLACE VIEW sys.columns AS
  SELECT a.attrelid::int AS object_id, a.attname::citext AS name, a.attnum::int AS column_id, sys.standin_type_id(a.atttypid) AS system_type_id,
         sys.standin_type_id(a.atttypid) AS user_type_id, sys.standin_max_length(a.atttypid, a.atttypmod, a.attlen) AS max_length,
         (CASE WHEN a.atttypid = 'numeric'::regtype AND a.atttypmod > 4 THEN ((a.atttypmod - 4) >> 16) WHEN a.atttypid = 'integer'::regtype THEN 10 WHEN a.atttypid = 'bigint'::regtype THEN 19 ELSE 0 END)::smallint AS precision,
         (CASE WHEN a.atttypid = 'numeric'::regtype AND a.atttypmod > 4 THEN ((a.atttypmod - 4) & 65535) ELSE 0 END)::smallint AS scale,
         NOT a.attnotnull AS is_nullable, a.attidentity <> '' AS is_identity, a.attgenerated <> '' AS is_computed, false AS is_rowguidcol, false AS is_sparse,
         COALESCE((SELECT d.object_id FROM standin_defaults d WHERE lower(d.tbl) = c.relname AND lower(d.col) = a.attname), 0) AS default_object_id,
         'SQL_Latin1_General_CP1_CI_AS'::citext AS collation_name
  FROM pg_attribute a JOIN pg_class c ON c.oid = a.attrelid
  WHERE a.attnum > 0 AND NOT a.attisdropped AND c.relkind IN ('r', 'v', 'p') AND (c.relnamespace = 'public'::regnamespace OR c.relnamespace = pg_my_temp_schema());
CREATE OR REPLACE VIEW sys.all_columns AS SELECT * FROM sys.columns;
CREATE OR REPLACE VIEW sys.identity_columns AS SELECT *, 1::numeric AS seed_value, 1::numeric AS increment_value FROM sys.columns WHERE is_identity;
CREATE OR REPLACE VIEW sys.computed_columns AS SELECT *, NULL::citext AS definition, true AS is_persisted FROM sys.columns WHERE is_computed;
CREATE OR REPLACE VIEW sys.types AS
  SELECT x.name::citext AS name, x.id AS system_type_id, x.id AS user_type_id, 4 AS schema_id, 1 AS principal_id, x.len::smallint AS max_length,
         0::smallint AS precision, 0::smallint AS scale, NULL::citext AS collation_name, true AS is_nullable, false AS is_user_defined, false AS is_assembly_type, 0 AS default_object_id, 0 AS rule_object_id, false AS is_table_type
  FROM (VALUES ('int', 56, 4), ('bigint', 127, 8), ('smallint', 52, 2), ('tinyint', 48, 1), ('bit', 104, 1), ('decimal', 106, 17), ('numeric', 108, 17),
               ('money', 60, 8), ('float', 62, 8), ('real', 59, 4), ('datetime', 61, 8), ('datetime2', 42, 8), ('date', 40, 3), ('time', 41, 5), ('datetimeoffset', 43, 10),
               ('nvarchar', 231, 8000), ('varchar', 167, 8000), ('nchar', 239, 8000), ('char', 175, 8000), ('ntext', 99, 16), ('text', 35, 16),
               ('uniqueidentifier', 36, 16), ('varbinary', 165, 8000), ('image', 34, 16)) AS x(name, id, len)
  UNION ALL SELECT m.name, 243, m.object_id, 1, 1, -1, 0, 0, NULL, false, true, false, 0, 0, true FROM standin_modules m WHERE m.type = 'TT';
CREATE OR REPLACE VIEW sys.table_types AS SELECT name, system_type_id, user_type_id, schema_id, is_user_defined, is_table_type, user_type_id AS type_table_object_id FROM sys.types WHERE is_table_type;
CREATE OR REPLACE VIEW sys.indexes AS
  SELECT i.indrelid::int AS object_id, c.relname::citext AS name, (CASE WHEN i.indisprimary THEN 1 ELSE i.indexrelid::int END) AS index_id,
         (CASE WHEN i.indisprimary THEN 1 ELSE 2 END)::smallint AS type, (CASE WHEN i.indisprimary THEN 'CLUSTERED' ELSE 'NONCLUSTERED' END)::citext AS type_desc,
         i.indisunique AS is_unique, i.indisprimary AS is_primary_key, EXISTS (SELECT 1 FROM pg_constraint k WHERE k.conindid = i.indexrelid AND k.contype = 'u') AS is_unique_constraint,
         false AS is_disabled, false AS is_hypothetical, i.indpred IS NOT NULL AS has_filter, pg_get_expr(i.indpred, i.indrelid)::citext AS filter_definition, 1 AS data_space_id, false AS ignore_dup_key
  FROM pg_index i JOIN pg_class c ON c.oid = i.indexrelid JOIN pg_class t ON t.oid = i.indrelid
  WHERE (t.relnamespace = 'public'::regnamespace OR t.relnamespace = pg_my_temp_schema()) AND t.relname NOT LIKE 'standin\_%';
CREATE OR REPLACE VIEW sys.index_columns AS
  SELECT i.indrelid::int AS object_id, (CASE WHEN i.indisprimary THEN 1 ELSE i.indexrelid::int END) AS index_id, k.n::int AS index_column_id, i.indkey[k.n - 1]::int AS column_id,
         (CASE WHEN k.n <= i.indnkeyatts THEN k.n ELSE 0 END)::smallint AS key_ordinal, false AS is_descending_key, k.n > i.indnkeyatts AS is_included_column, 0::smallint AS partition_ordinal
  FROM pg_index i JOIN pg_class t ON t.oid = i.indrelid CROSS JOIN LATERAL generate_series(1, i.indnatts) AS k(n)
  WHERE t.relnamespace = 'public'::regnamespace;
CREATE OR REPLACE VIEW sys.default_constraints AS
  SELECT d.name, d.object_id, NULL::int AS principal_id, 1 AS schema_id, object_id(d.tbl) AS parent_object_id, 'D'::citext AS type, 'DEFAULT_CONSTRAINT'::citext AS type_desc,
         (SELECT a.attnum::int FROM pg_attribute a WHERE a.attrelid = object_id(d.tbl) AND a.attname = lower(d.col)) AS parent_column_id,
         ('(' || COALESCE((SELECT pg_get_expr(ad.adbin, ad.adrelid) FROM pg_attrdef ad JOIN pg_attribute a ON a.attrelid = ad.adrelid AND a.attnum = ad.adnum
                           WHERE ad.adrelid = object_id(d.tbl) AND a.attname = lower(d.col)), '') || ')')::citext AS definition,
         false AS is_system_named, false AS is_ms_shipped
  FROM standin_defaults d WHERE object_id(d.tbl) IS NOT NULL;
CREATE OR REPLACE VIEW sys.check_constraints AS
  SELECT k.conname::citext AS name, k.oid::int AS object_id, 1 AS schema_id, k.conrelid::int AS parent_object_id, 'C'::citext AS type, 'CHECK_CONSTRAINT'::citext AS type_desc,
         0 AS parent_column_id, pg_get_constraintdef(k.oid)::citext AS definition, NOT k.convalidated AS is_not_trusted, false AS is_disabled, false AS is_system_named
  FROM pg_constraint k JOIN pg_class c ON c.oid = k.conrelid AND c.relnamespace = 'public'::regnamespace WHERE k.contype = 'c';
CREATE OR REPLACE VIEW sys.key_constraints AS
  SELECT k.conname::citext AS name, k.oid::int AS object_id, 1 AS schema_id, k.conrelid::int AS parent_object_id, (CASE k.contype WHEN 'p' THEN 'PK' ELSE 'UQ' END)::citext AS type,
         (CASE k.contype WHEN 'p' THEN 'PRIMARY_KEY_CONSTRAINT' ELSE 'UNIQUE_CONSTRAINT' END)::citext AS type_desc, (CASE WHEN k.contype = 'p' THEN 1 ELSE k.conindid::int END) AS unique_index_id
  FROM pg_constraint k JOIN pg_class c ON c.oid = k.conrelid AND c.relnamespace = 'public'::regnamespace WHERE k.contype IN ('p', 'u');
CREATE OR REPLACE VIEW sys.foreign_keys AS
  SELECT k.conname::citext AS name, k.oid::int AS object_id, 1 AS schema_id, k.conrelid::int AS parent_object_id, k.confrelid::int AS referenced_object_id, 'F'::citext AS type,
         'FOREIGN_KEY_CONSTRAINT'::citext AS type_desc, false AS is_disabled, NOT k.convalidated AS is_not_trusted, 0 AS delete_referential_action, 0 AS update_referential_action
  FROM pg_constraint k JOIN pg_class c ON c.oid = k.conrelid AND c.relnamespace = 'public'::regnamespace WHERE k.contype = 'f';
CREATE OR REPLACE VIEW sys.foreign_key_columns AS
  SELECT k.oid::int AS constraint_object_id, n.i::int AS constraint_column_id, k.conrelid::int AS parent_object_id, k.conkey[n.i]::int AS parent_column_id,
         k.confrelid::int AS referenced_object_id, k.confkey[n.i]::int AS referenced_column_id
  FROM pg_constraint k CROSS JOIN LATERAL generate_series(1, array_length(k.conkey, 1)) AS n(i) WHERE k.contype = 'f';
CREATE OR REPLACE VIEW sys.databases AS
  SELECT COALESCE(NULLIF(shobj_description(d.oid, 'pg_database'), ''), d.datname::text)::citext AS name, d.oid::int AS database_id, 120::smallint AS compatibility_level,
         'ONLINE'::citext AS state_desc, 0::smallint AS state, 'SQL_Latin1_General_CP1_CI_AS'::citext AS collation_name, 'FULL'::citext AS recovery_model_desc,
         'MULTI_USER'::citext AS user_access_desc, false AS is_read_only, now()::timestamp AS create_date
  FROM pg_database d WHERE NOT d.datistemplate AND d.datname <> 'postgres';
CREATE OR REPLACE VIEW sys.master_files AS
  SELECT d.database_id, 1 AS file_id, d.name AS name, ('/var/opt/mssql/data/' || d.name || '.mdf')::citext AS physical_name, 0::smallint AS type, 'ROWS'::citext AS type_desc,
         (pg_database_size(d.database_id::oid) / 8192)::int AS size, 'ONLINE'::citext AS state_desc
  FROM sys.databases d
  UNION ALL SELECT d.database_id, 2, (d.name || '_log')::citext, ('/var/opt/mssql/data/' || d.name || '_log.ldf')::citext, 1::smallint, 'LOG'::citext, 128, 'ONLINE'::citext FROM sys.databases d;
CREATE OR REPLACE VIEW sys.sysprocesses AS
  SELECT a.pid AS spid, COALESCE((SELECT oid::int FROM pg_database WHERE datname = a.datname), 0) AS dbid, a.application_name::citext AS program_name,
         'sa'::citext AS loginame, a.state::citext AS status, a.client_addr::text::citext AS hostname
  FROM pg_stat_activity a WHERE a.datname IS NOT NULL;
CREATE OR REPLACE VIEW sys.dm_exec_sessions AS
  SELECT a.pid AS session_id, COALESCE((SELECT oid::int FROM pg_database WHERE datname = a.datname), 0) AS database_id, a.application_name::citext AS program_name,
         'sa'::citext AS login_name, true AS is_user_process, a.state::citext AS status
  FROM pg_stat_activity a WHERE a.datname IS NOT NULL;
CREATE OR REPLACE VIEW sys.parameters AS SELECT 0 AS object_id, NULL::citext AS name, 0 AS parameter_id WHERE false;
CREATE OR REPLACE VIEW sys.extended_properties AS SELECT 0 AS major_id, 0 AS minor_id, NULL::citext AS name, NULL::text AS value WHERE false;

CREATE OR REPLACE VIEW standin_is.tables AS
  SELECT current_database()::citext AS table_catalog, 'dbo'::citext AS table_schema, c.relname::citext AS table_name,
         (CASE WHEN c.relkind = 'v' THEN 'VIEW' ELSE 'BASE TABLE' END)::citext AS table_type
  FROM pg_class c WHERE c.relnamespace = 'public'::regnamespace AND c.relkind IN ('r', 'v', 'p') AND c.relname NOT LIKE 'standin\_%';
CREATE OR REPLACE VIEW standin_is.views AS SELECT table_catalog, table_schema, table_name, NULL::citext AS view_definition FROM standin_is.tables WHERE table_type = 'VIEW';
CREATE OR REPLACE VIEW standin_is.columns AS
  SELECT current_database()::citext AS table_catalog, 'dbo'::citext AS table_schema, c.relname::citext AS table_name, a.attname::citext AS column_name,
         a.attnum::int AS ordinal_position, pg_get_expr(ad.adbin, ad.adrelid)::citext AS column_default,
         (CASE WHEN a.attnotnull THEN 'NO' ELSE 'YES' END)::citext AS is_nullable,
         (SELECT t.name FROM sys.types t WHERE t.system_type_id = sys.standin_type_id(a.atttypid) LIMIT 1) AS data_type,
         (CASE WHEN sys.standin_type_id(a.atttypid) IN (231, 165) THEN (CASE WHEN sys.standin_max_length(a.atttypid, a.atttypmod, a.attlen) < 0 THEN -1 ELSE sys.standin_max_length(a.atttypid, a.atttypmod, a.attlen) / 2 END) END)::int AS character_maximum_length,
         (CASE WHEN a.atttypid = 'numeric'::regtype AND a.atttypmod > 4 THEN ((a.atttypmod - 4) >> 16) WHEN a.atttypid = 'integer'::regtype THEN 10 END)::smallint AS numeric_precision,
         (CASE WHEN a.atttypid = 'numeric'::regtype AND a.atttypmod > 4 THEN ((a.atttypmod - 4) & 65535) WHEN a.atttypid = 'integer'::regtype THEN 0 END)::int AS numeric_scale,
         NULL::citext AS collation_name
  FROM pg_attribute a JOIN pg_class c ON c.oid = a.attrelid LEFT JOIN pg_attrdef ad ON ad.adrelid = a.attrelid AND ad.adnum = a.attnum
  WHERE a.attnum > 0 AND NOT a.attisdropped AND c.relkind IN ('r', 'v', 'p') AND c.relnamespace = 'public'::regnamespace AND c.relname NOT LIKE 'standin\_%';
CREATE OR REPLACE VIEW standin_is.routines AS
  SELECT current_database()::citext AS specific_catalog, 'dbo'::citext AS specific_schema, m.name AS specific_name, current_database()::citext AS routine_catalog,
         'dbo'::citext AS routine_schema, m.name AS routine_name, (CASE WHEN m.type = 'P' THEN 'PROCEDURE' ELSE 'FUNCTION' END)::citext AS routine_type, m.definition::citext AS routine_definition
  FROM standin_modules m WHERE m.type IN ('P', 'FN', 'IF', 'TF');
CREATE OR REPLACE VIEW standin_is.table_constraints AS
  SELECT current_database()::citext AS constraint_catalog, 'dbo'::citext AS constraint_schema, k.conname::citext AS constraint_name, current_database()::citext AS table_catalog,
         'dbo'::citext AS table_schema, c.relname::citext AS table_name,
         (CASE k.contype WHEN 'p' THEN 'PRIMARY KEY' WHEN 'f' THEN 'FOREIGN KEY' WHEN 'c' THEN 'CHECK' ELSE 'UNIQUE' END)::citext AS constraint_type
  FROM pg_constraint k JOIN pg_class c ON c.oid = k.conrelid AND c.relnamespace = 'public'::regnamespace WHERE k.contype IN ('p', 'f', 'c', 'u');
CREATE OR REPLACE VIEW standin_is.key_column_usage AS
  SELECT current_database()::citext AS constraint_catalog, 'dbo'::citext AS constraint_schema, k.conname::citext AS constraint_name, current_database()::citext AS table_catalog,
         'dbo'::citext AS table_schema, c.relname::citext AS table_name, a.attname::citext AS column_name, n.i::int AS ordinal_position
  FROM pg_constraint k JOIN pg_class c ON c.oid = k.conrelid AND c.relnamespace = 'public'::regnamespace
  CROSS JOIN LATERAL generate_series(1, array_length(k.conkey, 1)) AS n(i) JOIN pg_attribute a ON a.attrelid = k.conrelid AND a.attnum = k.conkey[n.i]
  WHERE k.contype IN ('p', 'f', 'u');
-- CHAR(n) / NCHAR(n); PostgreSQL text holds no NUL, so CHAR(0) is the empty string
CREATE OR REPLACE FUNCTION standin_chr(integer) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT CASE WHEN $1 = 0 THEN '''' ELSE chr($1) END';
-- the integer 0 stands for 1900-01-01 in date arithmetic (DATEADD(day, DATEDIFF(day, 0, @d), 0))
DROP FUNCTION IF EXISTS datediff(text, integer, timestamp);
DROP FUNCTION IF EXISTS datediff(text, timestamp, integer);
DROP FUNCTION IF EXISTS dateadd(text, numeric, integer);
CREATE OR REPLACE FUNCTION standin_day(n numeric) RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT ''1900-01-01''::timestamp + n * interval ''1 day''';
-- rowversion: 8 bytes from one counter per database, renewed on every update of the row
CREATE SEQUENCE IF NOT EXISTS standin_rowversion_seq;
CREATE OR REPLACE FUNCTION standin_rowversion() RETURNS bytea LANGUAGE sql VOLATILE AS 'SELECT int8send(nextval(''standin_rowversion_seq''))';
CREATE OR REPLACE FUNCTION standin_rowversion_trigger() RETURNS trigger LANGUAGE plpgsql AS $f$
BEGIN
  NEW := jsonb_populate_record(NEW, jsonb_build_object(TG_ARGV[0], standin_rowversion()));
  RETURN NEW;
END $f$;
-- ISNULL(number, '') takes '' as 0, as T-SQL converts it
CREATE OR REPLACE FUNCTION isnull(integer, text) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT COALESCE($1, CASE WHEN trim($2) = '''' THEN 0 ELSE $2::integer END)';
CREATE OR REPLACE FUNCTION isnull(numeric, text) RETURNS numeric LANGUAGE sql IMMUTABLE AS 'SELECT COALESCE($1, CASE WHEN trim($2) = '''' THEN 0 ELSE $2::numeric END)';
