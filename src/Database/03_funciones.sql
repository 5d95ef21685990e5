-- Base de datos AdminNET (PostgreSQL 15): funciones escalares.
-- Las funciones de tabla (fn_ObtieneTablaAsistencia*) estan en 1x_*.

-- Estado civil para la plantilla: la columna tipada EstadoCivil admite un solo caracter, como
-- la funcion original declarada RETURNS varchar (varchar(1)); regresa la inicial del estado:
-- C casado, S soltero, D divorciado, V viudo, U union libre, N no indicado.
CREATE FUNCTION fn_EdoCivil(p_estadocivil varchar) RETURNS varchar
LANGUAGE sql IMMUTABLE AS $$
    SELECT left(CASE upper(btrim(p_estadocivil))
                    WHEN 'C' THEN 'Casado'
                    WHEN 'S' THEN 'Soltero'
                    WHEN 'D' THEN 'Divorciado'
                    WHEN 'V' THEN 'Viudo'
                    WHEN 'U' THEN 'Unión libre'
                    ELSE 'No indicado' END, 1)
$$;

-- Nombre del mes en espanol (1 Enero ... 12 Diciembre), igual que NombreMes del programa, que
-- lo vuelve a leer con NumeroMes; '' para otro numero.
CREATE FUNCTION fn_NombreMes(p_mes integer) RETURNS varchar
LANGUAGE sql IMMUTABLE AS $$
    SELECT coalesce((ARRAY['Enero','Febrero','Marzo','Abril','Mayo','Junio','Julio','Agosto',
                           'Septiembre','Octubre','Noviembre','Diciembre'])[p_mes], '')
$$;

-- Nombre del dia para datepart(dw, fecha). El numero depende de SET DATEFIRST de la sesion: la
-- sesion del programa es en espanol (DATEFIRST 1: 1 Lunes ... 7 Domingo, como DiaSemana y
-- NombreDia). El sustituto de SQL Server guarda DATEFIRST en el ajuste tds.datefirst (1 si no
-- lo hay) y calcula dw con el; aqui se lee el mismo ajuste, de modo que con DATEFIRST 7
-- (1 Domingo ... 7 Sabado) el nombre tambien corresponde.
CREATE FUNCTION fn_getdayname(p_dia integer) RETURNS varchar
LANGUAGE sql STABLE AS $$
    SELECT (ARRAY['Lunes','Martes','Miércoles','Jueves','Viernes','Sábado','Domingo'])
           [((p_dia + coalesce(nullif(current_setting('tds.datefirst', true), '')::integer, 1) - 2) % 7 + 7) % 7 + 1]
$$;
