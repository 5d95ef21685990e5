-- SQL Server stand-in: helper functions and operators that give PostgreSQL the T-SQL behaviour
-- the program relies on. Applied by the stand-in at start (idempotent).

-- ---------------------------------------------------------------- current date and time
CREATE OR REPLACE FUNCTION getdate() RETURNS timestamp(3) LANGUAGE sql STABLE AS
$$ SELECT statement_timestamp()::timestamp(3) $$;
CREATE OR REPLACE FUNCTION sysdatetime() RETURNS timestamp LANGUAGE sql STABLE AS
$$ SELECT statement_timestamp()::timestamp $$;
CREATE OR REPLACE FUNCTION getutcdate() RETURNS timestamp(3) LANGUAGE sql STABLE AS
$$ SELECT (statement_timestamp() AT TIME ZONE 'UTC')::timestamp(3) $$;

-- ---------------------------------------------------------------- collations named in COLLATE
-- *_CI_AI: case and accents ignored; *_CI_AS: case ignored (ICU, nondeterministic).
CREATE COLLATION IF NOT EXISTS tds_ci_ai (provider = icu, locale = 'und-u-ks-level1', deterministic = false);
CREATE COLLATION IF NOT EXISTS tds_ci_as (provider = icu, locale = 'und-u-ks-level2', deterministic = false);

-- ---------------------------------------------------------------- strings
CREATE OR REPLACE FUNCTION tds_len(text) RETURNS integer LANGUAGE sql IMMUTABLE AS $$ SELECT length(rtrim($1, ' ')) $$;
CREATE OR REPLACE FUNCTION tds_len(numeric) RETURNS integer LANGUAGE sql IMMUTABLE AS $$ SELECT length($1::text) $$;
CREATE OR REPLACE FUNCTION tds_len(bigint) RETURNS integer LANGUAGE sql IMMUTABLE AS $$ SELECT length($1::text) $$;
CREATE OR REPLACE FUNCTION tds_len(integer) RETURNS integer LANGUAGE sql IMMUTABLE AS $$ SELECT length($1::text) $$;
CREATE OR REPLACE FUNCTION tds_len(double precision) RETURNS integer LANGUAGE sql IMMUTABLE AS $$ SELECT length($1::text) $$;
CREATE OR REPLACE FUNCTION tds_len(bytea) RETURNS integer LANGUAGE sql IMMUTABLE AS $$ SELECT length($1) $$;
CREATE OR REPLACE FUNCTION tds_datalength(text) RETURNS integer LANGUAGE sql IMMUTABLE AS $$ SELECT octet_length($1) $$;
CREATE OR REPLACE FUNCTION tds_datalength(bytea) RETURNS integer LANGUAGE sql IMMUTABLE AS $$ SELECT length($1) $$;
CREATE OR REPLACE FUNCTION tds_datalength(bigint) RETURNS integer LANGUAGE sql IMMUTABLE AS $$ SELECT 8 $$;
CREATE OR REPLACE FUNCTION tds_datalength(integer) RETURNS integer LANGUAGE sql IMMUTABLE AS $$ SELECT 4 $$;
CREATE OR REPLACE FUNCTION tds_charindex(buscado text, texto text) RETURNS integer LANGUAGE sql IMMUTABLE AS
$$ SELECT coalesce(strpos(lower(texto) COLLATE "default", lower(buscado) COLLATE "default"), 0) $$;
CREATE OR REPLACE FUNCTION tds_charindex(buscado text, texto text, inicio integer) RETURNS integer LANGUAGE sql IMMUTABLE AS
$$ SELECT CASE WHEN strpos(lower(substr(texto, greatest(inicio, 1))) COLLATE "default", lower(buscado) COLLATE "default") = 0 THEN 0
               ELSE strpos(lower(substr(texto, greatest(inicio, 1))) COLLATE "default", lower(buscado) COLLATE "default") + greatest(inicio, 1) - 1 END $$;
CREATE OR REPLACE FUNCTION tds_isnumeric(text) RETURNS integer LANGUAGE sql IMMUTABLE AS
$$ SELECT CASE WHEN $1 COLLATE "default" ~ '^\s*[-+]?(\d+\.?\d*|\.\d+)([eE][-+]?\d+)?\s*$' THEN 1 ELSE 0 END $$;

-- text + text joins strings (NULL when either side is NULL, as with CONCAT_NULL_YIELDS_NULL)
CREATE OR REPLACE FUNCTION tds_concatena(text, text) RETURNS text LANGUAGE sql IMMUTABLE STRICT AS
$$ SELECT $1 || $2 $$;
DO $$ BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_operator WHERE oprname = '+' AND oprleft = 'text'::regtype AND oprright = 'text'::regtype) THEN
    CREATE OPERATOR + (LEFTARG = text, RIGHTARG = text, FUNCTION = tds_concatena);
  END IF;
END $$;

-- ---------------------------------------------------------------- text compared with numbers
-- SQL Server converts the text side to a number ('' reads as 0); bit columns kept as boolean
-- compare with 0/1.
CREATE OR REPLACE FUNCTION tds_numero(text) RETURNS numeric LANGUAGE sql IMMUTABLE STRICT AS
$$ SELECT CASE WHEN btrim($1) = '' THEN 0 ELSE btrim($1)::numeric END $$;
DO $$
DECLARE
  o record;
  nombre text;
BEGIN
  FOR o IN SELECT * FROM (VALUES
      ('=', 'eq'), ('<>', 'ne'), ('<', 'lt'), ('<=', 'le'), ('>', 'gt'), ('>=', 'ge')) AS op(op, sufijo),
    (VALUES ('text', 'integer', 'tds_numero($1)', '$2'), ('integer', 'text', '$1', 'tds_numero($2)'),
            ('text', 'bigint', 'tds_numero($1)', '$2'), ('bigint', 'text', '$1', 'tds_numero($2)'),
            ('text', 'numeric', 'tds_numero($1)', '$2'), ('numeric', 'text', '$1', 'tds_numero($2)'),
            ('boolean', 'integer', '$1::integer', '$2'), ('integer', 'boolean', '$1', '$2::integer')) AS t(izq, der, expizq, expder)
  LOOP
    IF o.izq IN ('boolean', 'integer') AND (o.izq = 'boolean' OR o.der = 'boolean') AND o.op NOT IN ('=', '<>') THEN
      CONTINUE;
    END IF;
    nombre := format('tds_%s_%s_%s', o.sufijo, o.izq, o.der);
    EXECUTE format('CREATE OR REPLACE FUNCTION %I(%s, %s) RETURNS boolean LANGUAGE sql IMMUTABLE STRICT AS %L',
                   nombre, o.izq, o.der, format('SELECT %s %s %s', o.expizq, o.op, o.expder));
    IF NOT EXISTS (SELECT 1 FROM pg_operator
                   WHERE oprname = o.op AND oprleft = o.izq::regtype AND oprright = o.der::regtype) THEN
      EXECUTE format('CREATE OPERATOR %s (LEFTARG = %s, RIGHTARG = %s, FUNCTION = %I)', o.op, o.izq, o.der, nombre);
    END IF;
  END LOOP;
END $$;

-- LIKE on a number or a date compares its text, as SQL Server converts it to varchar
DO $$
DECLARE
  t text;
  sufijo text;
BEGIN
  FOREACH t IN ARRAY ARRAY['integer', 'bigint', 'smallint', 'numeric', 'double precision', 'date', 'timestamp'] LOOP
    sufijo := replace(t, ' ', '_');
    EXECUTE format('CREATE OR REPLACE FUNCTION %I(%s, text) RETURNS boolean LANGUAGE sql STABLE STRICT AS %L',
                   'tds_ilike_' || sufijo, t, 'SELECT $1::text ILIKE $2 COLLATE "default"');
    EXECUTE format('CREATE OR REPLACE FUNCTION %I(%s, text) RETURNS boolean LANGUAGE sql STABLE STRICT AS %L',
                   'tds_not_ilike_' || sufijo, t, 'SELECT $1::text NOT ILIKE $2 COLLATE "default"');
    IF NOT EXISTS (SELECT 1 FROM pg_operator WHERE oprname = '~~*' AND oprleft = t::regtype AND oprright = 'text'::regtype) THEN
      EXECUTE format('CREATE OPERATOR ~~* (LEFTARG = %s, RIGHTARG = text, FUNCTION = %I)', t, 'tds_ilike_' || sufijo);
    END IF;
    IF NOT EXISTS (SELECT 1 FROM pg_operator WHERE oprname = '!~~*' AND oprleft = t::regtype AND oprright = 'text'::regtype) THEN
      EXECUTE format('CREATE OPERATOR !~~* (LEFTARG = %s, RIGHTARG = text, FUNCTION = %I)', t, 'tds_not_ilike_' || sufijo);
    END IF;
  END LOOP;
END $$;

-- ---------------------------------------------------------------- dates: parsing as SQL Server does
-- Text to datetime: time alone is taken on 1900-01-01, '' is 1900-01-01, the rest by DateStyle.
CREATE OR REPLACE FUNCTION tds_datetime(text) RETURNS timestamp LANGUAGE sql STABLE STRICT AS $$
  SELECT CASE
    WHEN btrim($1) = '' THEN timestamp '1900-01-01'
    WHEN btrim($1) COLLATE "default" ~ '^\d{1,2}:\d{2}(:\d{2}(\.\d+)?)?\s*([AaPp][Mm])?$' THEN timestamp '1900-01-01' + btrim($1)::time
    ELSE btrim($1)::timestamp END $$;
CREATE OR REPLACE FUNCTION tds_datetime(timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT $1 $$;
CREATE OR REPLACE FUNCTION tds_datetime(timestamptz) RETURNS timestamp LANGUAGE sql STABLE STRICT AS $$ SELECT $1::timestamp $$;
CREATE OR REPLACE FUNCTION tds_datetime(date) RETURNS timestamp LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT $1::timestamp $$;
CREATE OR REPLACE FUNCTION tds_datetime(time) RETURNS timestamp LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT timestamp '1900-01-01' + $1 $$;
CREATE OR REPLACE FUNCTION tds_datetime(interval) RETURNS timestamp LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT timestamp '1900-01-01' + $1 $$;
CREATE OR REPLACE FUNCTION tds_datetime(numeric) RETURNS timestamp LANGUAGE sql IMMUTABLE STRICT AS
$$ SELECT timestamp '1900-01-01' + $1 * interval '1 day' $$;
-- Text to datetime with a CONVERT style.
CREATE OR REPLACE FUNCTION tds_datetime(text, integer) RETURNS timestamp LANGUAGE sql STABLE STRICT AS $$
  SELECT CASE
    WHEN $2 IN (1, 101)  THEN to_timestamp(btrim($1), CASE WHEN $2 = 1 THEN 'MM/DD/YY' ELSE 'MM/DD/YYYY' END)::timestamp
    WHEN $2 IN (3, 103)  THEN to_timestamp(btrim($1), CASE WHEN $2 = 3 THEN 'DD/MM/YY' ELSE 'DD/MM/YYYY HH24:MI:SS' END)::timestamp
    WHEN $2 IN (4, 104)  THEN to_timestamp(btrim($1), 'DD.MM.YYYY')::timestamp
    WHEN $2 IN (5, 105)  THEN to_timestamp(btrim($1), 'DD-MM-YYYY')::timestamp
    WHEN $2 IN (10, 110) THEN to_timestamp(btrim($1), 'MM-DD-YYYY')::timestamp
    WHEN $2 IN (11, 111) THEN to_timestamp(btrim($1), 'YYYY/MM/DD')::timestamp
    WHEN $2 IN (12, 112) THEN to_timestamp(btrim($1), CASE WHEN $2 = 12 THEN 'YYMMDD' ELSE 'YYYYMMDD' END)::timestamp
    ELSE tds_datetime($1) END $$;
CREATE OR REPLACE FUNCTION tds_datetime(timestamp, integer) RETURNS timestamp LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT $1 $$;
CREATE OR REPLACE FUNCTION tds_datetime(date, integer) RETURNS timestamp LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT $1::timestamp $$;
CREATE OR REPLACE FUNCTION tds_datetime(time, integer) RETURNS timestamp LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT timestamp '1900-01-01' + $1 $$;

-- ---------------------------------------------------------------- dates: CONVERT(varchar, x, style)
CREATE OR REPLACE FUNCTION tds_str(timestamp, integer) RETURNS text LANGUAGE sql STABLE STRICT AS $$
  SELECT CASE $2
    WHEN 1   THEN to_char($1, 'MM/DD/YY')
    WHEN 101 THEN to_char($1, 'MM/DD/YYYY')
    WHEN 2   THEN to_char($1, 'YY.MM.DD')
    WHEN 102 THEN to_char($1, 'YYYY.MM.DD')
    WHEN 3   THEN to_char($1, 'DD/MM/YY')
    WHEN 103 THEN to_char($1, 'DD/MM/YYYY')
    WHEN 4   THEN to_char($1, 'DD.MM.YY')
    WHEN 104 THEN to_char($1, 'DD.MM.YYYY')
    WHEN 5   THEN to_char($1, 'DD-MM-YY')
    WHEN 105 THEN to_char($1, 'DD-MM-YYYY')
    WHEN 6   THEN to_char($1, 'DD Mon YY')
    WHEN 106 THEN to_char($1, 'DD Mon YYYY')
    WHEN 7   THEN to_char($1, 'Mon DD, YY')
    WHEN 107 THEN to_char($1, 'Mon DD, YYYY')
    WHEN 8   THEN to_char($1, 'HH24:MI:SS')
    WHEN 108 THEN to_char($1, 'HH24:MI:SS')
    WHEN 24  THEN to_char($1, 'HH24:MI:SS')
    WHEN 10  THEN to_char($1, 'MM-DD-YY')
    WHEN 110 THEN to_char($1, 'MM-DD-YYYY')
    WHEN 11  THEN to_char($1, 'YY/MM/DD')
    WHEN 111 THEN to_char($1, 'YYYY/MM/DD')
    WHEN 12  THEN to_char($1, 'YYMMDD')
    WHEN 112 THEN to_char($1, 'YYYYMMDD')
    WHEN 14  THEN to_char($1, 'HH24:MI:SS:MS')
    WHEN 114 THEN to_char($1, 'HH24:MI:SS:MS')
    WHEN 20  THEN to_char($1, 'YYYY-MM-DD HH24:MI:SS')
    WHEN 120 THEN to_char($1, 'YYYY-MM-DD HH24:MI:SS')
    WHEN 21  THEN to_char($1, 'YYYY-MM-DD HH24:MI:SS.MS')
    WHEN 25  THEN to_char($1, 'YYYY-MM-DD HH24:MI:SS.MS')
    WHEN 121 THEN to_char($1, 'YYYY-MM-DD HH24:MI:SS.MS')
    WHEN 23  THEN to_char($1, 'YYYY-MM-DD')
    WHEN 126 THEN to_char($1, 'YYYY-MM-DD"T"HH24:MI:SS') || CASE WHEN extract(microseconds FROM $1)::bigint % 1000000 = 0 THEN '' ELSE to_char($1, '.MS') END
    WHEN 127 THEN to_char($1, 'YYYY-MM-DD"T"HH24:MI:SS') || CASE WHEN extract(microseconds FROM $1)::bigint % 1000000 = 0 THEN '' ELSE to_char($1, '.MS') END
    WHEN 13  THEN to_char($1, 'DD Mon YYYY HH24:MI:SS:MS')
    WHEN 113 THEN to_char($1, 'DD Mon YYYY HH24:MI:SS:MS')
    WHEN 9   THEN to_char($1, 'Mon FMDD YYYY HH12:MI:SS:MSAM')
    WHEN 109 THEN to_char($1, 'Mon FMDD YYYY HH12:MI:SS:MSAM')
    ELSE to_char($1, 'Mon ') || lpad(extract(day FROM $1)::text, 2) || to_char($1, ' YYYY ')
         || lpad(to_char($1, 'FMHH12'), 2) || to_char($1, ':MIAM') END $$;
CREATE OR REPLACE FUNCTION tds_str(timestamptz, integer) RETURNS text LANGUAGE sql STABLE STRICT AS
$$ SELECT tds_str($1::timestamp, $2) $$;
CREATE OR REPLACE FUNCTION tds_str(date, integer) RETURNS text LANGUAGE sql STABLE STRICT AS
$$ SELECT CASE WHEN $2 = 0 THEN to_char($1, 'YYYY-MM-DD') ELSE tds_str($1::timestamp, $2) END $$;
CREATE OR REPLACE FUNCTION tds_str(time, integer) RETURNS text LANGUAGE sql STABLE STRICT AS
$$ SELECT CASE WHEN $2 = 0 THEN to_char(timestamp '1900-01-01' + $1, 'HH24:MI:SS') || '.' || lpad((extract(microseconds FROM $1)::bigint % 1000000 * 10)::text, 7, '0')
               ELSE tds_str(timestamp '1900-01-01' + $1, $2) END $$;
CREATE OR REPLACE FUNCTION tds_str(interval, integer) RETURNS text LANGUAGE sql STABLE STRICT AS
$$ SELECT tds_str($1::time, $2) $$;
CREATE OR REPLACE FUNCTION tds_str(text, integer) RETURNS text LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT $1 $$;
CREATE OR REPLACE FUNCTION tds_str(integer, integer) RETURNS text LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT $1::text $$;
CREATE OR REPLACE FUNCTION tds_str(bigint, integer) RETURNS text LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT $1::text $$;
CREATE OR REPLACE FUNCTION tds_str(numeric, integer) RETURNS text LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT $1::text $$;
CREATE OR REPLACE FUNCTION tds_str(double precision, integer) RETURNS text LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT $1::text $$;
CREATE OR REPLACE FUNCTION tds_str(boolean, integer) RETURNS text LANGUAGE sql IMMUTABLE STRICT AS
$$ SELECT CASE WHEN $1 THEN '1' ELSE '0' END $$;
CREATE OR REPLACE FUNCTION tds_str(uuid, integer) RETURNS text LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT upper($1::text) $$;
-- binary to text: style 1 '0x' + hex, style 2 hex, style 0 the bytes themselves
CREATE OR REPLACE FUNCTION tds_str(bytea, integer) RETURNS text LANGUAGE sql IMMUTABLE STRICT AS $$
  SELECT CASE $2 WHEN 1 THEN '0x' || upper(encode($1, 'hex'))
                 WHEN 2 THEN upper(encode($1, 'hex'))
                 ELSE convert_from($1, 'LATIN1') END $$;

-- CONVERT(varbinary(n), x [, style])
CREATE OR REPLACE FUNCTION tds_bin(bytea, integer, integer) RETURNS bytea LANGUAGE sql IMMUTABLE STRICT AS
$$ SELECT CASE WHEN $3 > 0 THEN substring($1 FROM 1 FOR $3) ELSE $1 END $$;
CREATE OR REPLACE FUNCTION tds_bin(text, integer, integer) RETURNS bytea LANGUAGE sql IMMUTABLE STRICT AS $$
  SELECT tds_bin(CASE WHEN $2 = 1 THEN decode(substr($1, 3), 'hex')
                      WHEN $2 = 2 THEN decode($1, 'hex')
                      ELSE convert_to($1, 'LATIN1') END, 0, $3) $$;

-- CAST(x AS int): SQL Server truncates decimals
CREATE OR REPLACE FUNCTION tds_int(numeric) RETURNS bigint LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT trunc($1)::bigint $$;
CREATE OR REPLACE FUNCTION tds_int(double precision) RETURNS bigint LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT trunc($1)::bigint $$;
CREATE OR REPLACE FUNCTION tds_int(bigint) RETURNS bigint LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT $1 $$;
CREATE OR REPLACE FUNCTION tds_int(integer) RETURNS bigint LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT $1::bigint $$;
CREATE OR REPLACE FUNCTION tds_int(boolean) RETURNS bigint LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT CASE WHEN $1 THEN 1 ELSE 0 END::bigint $$;
CREATE OR REPLACE FUNCTION tds_int(text) RETURNS bigint LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT tds_numero($1)::bigint $$;

-- ---------------------------------------------------------------- DATEPART / DATEADD / DATEDIFF
-- First day of the week as SET DATEFIRST says (Spanish sessions: 1 = Monday).
CREATE OR REPLACE FUNCTION tds_datefirst() RETURNS integer LANGUAGE sql STABLE AS
$$ SELECT coalesce(nullif(current_setting('tds.datefirst', true), '')::integer, 1) $$;

CREATE OR REPLACE FUNCTION tds_parte(text) RETURNS text LANGUAGE sql IMMUTABLE STRICT AS $$
  SELECT CASE lower($1)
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
    WHEN 'mcs' THEN 'microsecond' WHEN 'microsecond' THEN 'microsecond'
    WHEN 'ns' THEN 'nanosecond' WHEN 'nanosecond' THEN 'nanosecond'
    WHEN 'isowk' THEN 'iso_week' WHEN 'isoww' THEN 'iso_week' WHEN 'iso_week' THEN 'iso_week'
    ELSE lower($1) END $$;

CREATE OR REPLACE FUNCTION tds_datepart(parte text, f timestamp) RETURNS integer LANGUAGE sql STABLE STRICT AS $$
  SELECT CASE tds_parte(parte)
    WHEN 'year' THEN extract(year FROM f)::integer
    WHEN 'quarter' THEN extract(quarter FROM f)::integer
    WHEN 'month' THEN extract(month FROM f)::integer
    WHEN 'dayofyear' THEN extract(doy FROM f)::integer
    WHEN 'day' THEN extract(day FROM f)::integer
    WHEN 'weekday' THEN ((extract(isodow FROM f)::integer - tds_datefirst() + 7) % 7) + 1
    WHEN 'week' THEN (extract(doy FROM f)::integer
                      + ((extract(isodow FROM date_trunc('year', f))::integer - tds_datefirst() + 7) % 7) - 1) / 7 + 1
    WHEN 'iso_week' THEN extract(week FROM f)::integer
    WHEN 'hour' THEN extract(hour FROM f)::integer
    WHEN 'minute' THEN extract(minute FROM f)::integer
    WHEN 'second' THEN floor(extract(second FROM f))::integer
    WHEN 'millisecond' THEN (floor(extract(milliseconds FROM f))::integer % 1000)
    WHEN 'microsecond' THEN (extract(microseconds FROM f)::integer % 1000000)
    WHEN 'nanosecond' THEN (extract(microseconds FROM f)::integer % 1000000) * 1000
    END $$;
CREATE OR REPLACE FUNCTION tds_datepart(text, date) RETURNS integer LANGUAGE sql STABLE STRICT AS $$ SELECT tds_datepart($1, $2::timestamp) $$;
CREATE OR REPLACE FUNCTION tds_datepart(text, timestamptz) RETURNS integer LANGUAGE sql STABLE STRICT AS $$ SELECT tds_datepart($1, $2::timestamp) $$;
CREATE OR REPLACE FUNCTION tds_datepart(text, time) RETURNS integer LANGUAGE sql STABLE STRICT AS $$ SELECT tds_datepart($1, timestamp '1900-01-01' + $2) $$;
CREATE OR REPLACE FUNCTION tds_datepart(text, text) RETURNS integer LANGUAGE sql STABLE STRICT AS $$ SELECT tds_datepart($1, tds_datetime($2)) $$;

-- DATENAME with the Spanish names of a Spanish session
CREATE OR REPLACE FUNCTION tds_datename(parte text, f timestamp) RETURNS text LANGUAGE sql STABLE STRICT AS $$
  SELECT CASE tds_parte(parte)
    WHEN 'month' THEN (ARRAY['enero','febrero','marzo','abril','mayo','junio','julio','agosto','septiembre','octubre','noviembre','diciembre'])[extract(month FROM f)::integer]
    WHEN 'weekday' THEN (ARRAY['lunes','martes','miércoles','jueves','viernes','sábado','domingo'])[extract(isodow FROM f)::integer]
    ELSE tds_datepart(parte, f)::text END $$;
CREATE OR REPLACE FUNCTION tds_datename(text, date) RETURNS text LANGUAGE sql STABLE STRICT AS $$ SELECT tds_datename($1, $2::timestamp) $$;
CREATE OR REPLACE FUNCTION tds_datename(text, text) RETURNS text LANGUAGE sql STABLE STRICT AS $$ SELECT tds_datename($1, tds_datetime($2)) $$;

CREATE OR REPLACE FUNCTION tds_intervalo(parte text, n numeric) RETURNS interval LANGUAGE sql IMMUTABLE STRICT AS $$
  SELECT CASE tds_parte(parte)
    WHEN 'year' THEN trunc(n)::integer * interval '1 year'
    WHEN 'quarter' THEN trunc(n)::integer * interval '3 months'
    WHEN 'month' THEN trunc(n)::integer * interval '1 month'
    WHEN 'dayofyear' THEN trunc(n)::integer * interval '1 day'
    WHEN 'day' THEN trunc(n)::integer * interval '1 day'
    WHEN 'weekday' THEN trunc(n)::integer * interval '1 day'
    WHEN 'week' THEN trunc(n)::integer * interval '7 days'
    WHEN 'hour' THEN trunc(n)::bigint * interval '1 hour'
    WHEN 'minute' THEN trunc(n)::bigint * interval '1 minute'
    WHEN 'second' THEN trunc(n)::bigint * interval '1 second'
    WHEN 'millisecond' THEN trunc(n)::bigint * interval '1 millisecond'
    WHEN 'microsecond' THEN trunc(n)::bigint * interval '1 microsecond'
    WHEN 'nanosecond' THEN trunc(n / 1000)::bigint * interval '1 microsecond'
    END $$;
CREATE OR REPLACE FUNCTION tds_dateadd(parte text, n numeric, f timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE STRICT AS
$$ SELECT f + tds_intervalo(parte, n) $$;
CREATE OR REPLACE FUNCTION tds_dateadd(parte text, n numeric, f date) RETURNS date LANGUAGE sql IMMUTABLE STRICT AS
$$ SELECT (f + tds_intervalo(parte, n))::date $$;
CREATE OR REPLACE FUNCTION tds_dateadd(parte text, n numeric, f time) RETURNS time LANGUAGE sql IMMUTABLE STRICT AS
$$ SELECT f + tds_intervalo(parte, n) $$;
CREATE OR REPLACE FUNCTION tds_dateadd(parte text, n numeric, f timestamptz) RETURNS timestamp LANGUAGE sql STABLE STRICT AS
$$ SELECT f::timestamp + tds_intervalo(parte, n) $$;
CREATE OR REPLACE FUNCTION tds_dateadd(parte text, n numeric, f text) RETURNS timestamp LANGUAGE sql STABLE STRICT AS
$$ SELECT tds_datetime(f) + tds_intervalo(parte, n) $$;

-- DATEDIFF counts the boundaries crossed between the two dates
CREATE OR REPLACE FUNCTION tds_datediff(parte text, a timestamp, b timestamp) RETURNS integer LANGUAGE sql STABLE STRICT AS $$
  SELECT CASE tds_parte(parte)
    WHEN 'year' THEN (extract(year FROM b) - extract(year FROM a))::integer
    WHEN 'quarter' THEN ((extract(year FROM b) * 4 + extract(quarter FROM b)) - (extract(year FROM a) * 4 + extract(quarter FROM a)))::integer
    WHEN 'month' THEN ((extract(year FROM b) * 12 + extract(month FROM b)) - (extract(year FROM a) * 12 + extract(month FROM a)))::integer
    WHEN 'week' THEN ((b::date - (extract(dow FROM b)::integer)) - (a::date - (extract(dow FROM a)::integer))) / 7
    WHEN 'hour' THEN (extract(epoch FROM date_trunc('hour', b) - date_trunc('hour', a)) / 3600)::integer
    WHEN 'minute' THEN (extract(epoch FROM date_trunc('minute', b) - date_trunc('minute', a)) / 60)::integer
    WHEN 'second' THEN extract(epoch FROM date_trunc('second', b) - date_trunc('second', a))::integer
    WHEN 'millisecond' THEN (extract(epoch FROM date_trunc('milliseconds', b) - date_trunc('milliseconds', a)) * 1000)::integer
    WHEN 'microsecond' THEN (extract(epoch FROM b - a) * 1000000)::integer
    ELSE (b::date - a::date)
    END $$;
CREATE OR REPLACE FUNCTION tds_datediff(text, date, date) RETURNS integer LANGUAGE sql STABLE STRICT AS $$ SELECT tds_datediff($1, $2::timestamp, $3::timestamp) $$;
CREATE OR REPLACE FUNCTION tds_datediff(text, time, time) RETURNS integer LANGUAGE sql STABLE STRICT AS
$$ SELECT tds_datediff($1, timestamp '1900-01-01' + $2, timestamp '1900-01-01' + $3) $$;
CREATE OR REPLACE FUNCTION tds_datediff(text, timestamptz, timestamptz) RETURNS integer LANGUAGE sql STABLE STRICT AS
$$ SELECT tds_datediff($1, $2::timestamp, $3::timestamp) $$;
CREATE OR REPLACE FUNCTION tds_datediff(text, text, text) RETURNS integer LANGUAGE sql STABLE STRICT AS
$$ SELECT tds_datediff($1, tds_datetime($2), tds_datetime($3)) $$;

-- ---------------------------------------------------------------- FORMAT(x, '.NET format')
CREATE OR REPLACE FUNCTION tds_format(f timestamp, formato text) RETURNS text LANGUAGE sql STABLE STRICT AS $$
  SELECT CASE
    WHEN formato IN ('O', 'o') THEN to_char(f, 'YYYY-MM-DD"T"HH24:MI:SS.US') || '0'
    WHEN formato IN ('s') THEN to_char(f, 'YYYY-MM-DD"T"HH24:MI:SS')
    WHEN formato IN ('d') THEN to_char(f, 'DD/MM/YYYY')
    WHEN formato IN ('t') THEN to_char(f, 'HH24:MI')
    WHEN formato IN ('T') THEN to_char(f, 'HH24:MI:SS')
    WHEN formato IN ('g') THEN to_char(f, 'DD/MM/YYYY HH24:MI')
    WHEN formato IN ('G') THEN to_char(f, 'DD/MM/YYYY HH24:MI:SS')
    ELSE to_char(f,
           replace(replace(replace(replace(replace(replace(replace(replace(replace(replace(
             formato, 'yyyy', 'YYYY'), 'yy', 'YY'), 'MMMM', 'TMMonth'), 'MMM', 'TMMon'), 'dd', 'DD'),
             'HH', 'HH24'), 'hh', 'HH12'), 'mm', 'MI'), 'ss', 'SS'), 'fff', 'MS'))
    END $$;
CREATE OR REPLACE FUNCTION tds_format(date, text) RETURNS text LANGUAGE sql STABLE STRICT AS $$ SELECT tds_format($1::timestamp, $2) $$;
CREATE OR REPLACE FUNCTION tds_format(timestamptz, text) RETURNS text LANGUAGE sql STABLE STRICT AS $$ SELECT tds_format($1::timestamp, $2) $$;
CREATE OR REPLACE FUNCTION tds_format(numeric, text) RETURNS text LANGUAGE sql STABLE STRICT AS $$
  SELECT CASE
    WHEN $2 COLLATE "default" ~ '^[NnFf]\d*$' THEN to_char($1, 'FM999G999G999G990' || CASE WHEN coalesce(nullif(substr($2, 2), ''), '2')::integer > 0
                                   THEN 'D' || repeat('0', coalesce(nullif(substr($2, 2), ''), '2')::integer) ELSE '' END)
    WHEN $2 COLLATE "default" ~ '^[Cc]\d*$' THEN '$' || to_char($1, 'FM999G999G999G990D00')
    WHEN $2 COLLATE "default" ~ '^0+$' THEN lpad(round($1)::text, length($2), '0')
    ELSE $1::text END $$;
