-- Base de datos AdminNET: lista de asistencia (PostgreSQL).
-- sp_ListaAsistencia_Procesa calcula ListaAsistencia a partir de los horarios asignados y de las
-- checadas de los relojes; fn_ObtieneTablaAsistencia y fn_ObtieneTablaAsistenciaEmpleado dan el
-- texto de cada dia de la semana que muestra y filtra frmListaAsistencia; los demas
-- procedimientos cierran periodos y registran permisos y descansos.
-- Procedimientos del original escritos como funciones con el mismo nombre y parametros (sin @).

-- Clave de usuario del reloj como numero; NULL si esta vacia o no es numerica. Empleados.sUserID
-- y UsuariosHuellas.UserID se guardan como texto y se comparan como enteros.
CREATE OR REPLACE FUNCTION fn_ClaveReloj(Clave text)
RETURNS integer
LANGUAGE sql IMMUTABLE
AS $$
    SELECT CASE WHEN btrim(Clave) ~ '^[0-9]{1,9}$' THEN btrim(Clave)::integer END;
$$;

-- Minutos de tolerancia a la entrada antes de contar un retardo.
CREATE OR REPLACE FUNCTION fn_ToleranciaRetardo()
RETURNS integer
LANGUAGE sql IMMUTABLE
AS $$ SELECT 10 $$;

-- El tiempo extra se cuenta en bloques completos de estos minutos.
CREATE OR REPLACE FUNCTION fn_BloqueTiempoExtra()
RETURNS integer
LANGUAGE sql IMMUTABLE
AS $$ SELECT 30 $$;

-- Asignaciones de horario activas y vigentes de un empleado en un dia, con al menos un dia
-- definido, numeradas desde 0 en el orden en que rotan (OrdenAplicacion). Una FechaTermino
-- anterior a la FechaInicio se toma como indefinida.
CREATE OR REPLACE FUNCTION fn_AsignacionesVigentes(pIdEmpleado integer, pFecha date)
RETURNS TABLE (Orden integer, IdHorarioAsignacion integer, FechaInicio date,
               Frecuencia varchar(1), HorarioAlimentos integer)
LANGUAGE sql STABLE
AS $$
    SELECT (row_number() OVER (ORDER BY COALESCE(a.OrdenAplicacion, 0), a.IdHorarioAsignacion) - 1)::integer,
           a.IdHorarioAsignacion, COALESCE(a.FechaInicio::date, pFecha),
           upper(COALESCE(a.FrecuenciaRotacion, 'S'))::varchar(1), a.HorarioAlimentos
      FROM HorariosAsignacion a
     WHERE a.IdEmpleado = pIdEmpleado
       AND a.Estatus = 1
       AND COALESCE(a.FechaInicio::date, pFecha) <= pFecha
       AND (a.FechaTermino IS NULL OR a.FechaTermino::date >= pFecha
            OR a.FechaTermino < a.FechaInicio)
       AND EXISTS (SELECT 1 FROM HorariosDefinicion d
                    WHERE d.IdHorarioAsignacion = a.IdHorarioAsignacion);
$$;

-- Horario de un empleado en un dia. Sin filas: no tiene asignacion vigente (sin horario). Una fila
-- con LaboresInicio NULL: la asignacion no trae ese dia (descanso). Entre varias asignaciones
-- vigentes se rota en orden de OrdenAplicacion con la FrecuenciaRotacion de la primera
-- (S semanal, Q quincenal, M mensual) contando desde la primera FechaInicio. DiaSemana 1 = lunes.
-- La comida es la definicion de alimentos del dia o, si no la hay, HorarioAlimentos.
CREATE OR REPLACE FUNCTION fn_HorarioDia(pIdEmpleado integer, pFecha date)
RETURNS TABLE (IdHorarioAsignacion integer, LaboresInicio time, LaboresFin time,
               ComidaInicio time, ComidaFin time)
LANGUAGE plpgsql STABLE
AS $$
#variable_conflict use_column
DECLARE
    iCuantas   integer;
    dBase      date;
    sFrec      varchar(1);
    iUnidades  integer;
    iAsig      integer;
    iAlimentos integer;
    tLabIni    time;
    tLabFin    time;
    tComIni    time;
    tComFin    time;
BEGIN
    SELECT count(*), min(v.FechaInicio) INTO iCuantas, dBase
      FROM fn_AsignacionesVigentes(pIdEmpleado, pFecha) v;
    IF iCuantas = 0 THEN
        RETURN;
    END IF;

    SELECT v.Frecuencia INTO sFrec
      FROM fn_AsignacionesVigentes(pIdEmpleado, pFecha) v WHERE v.Orden = 0;
    iUnidades := CASE sFrec
        WHEN 'M' THEN (EXTRACT(year FROM pFecha) * 12 + EXTRACT(month FROM pFecha))
                    - (EXTRACT(year FROM dBase) * 12 + EXTRACT(month FROM dBase))
        WHEN 'Q' THEN ((EXTRACT(year FROM pFecha) * 12 + EXTRACT(month FROM pFecha)) * 2
                       + CASE WHEN EXTRACT(day FROM pFecha) > 15 THEN 1 ELSE 0 END)
                    - ((EXTRACT(year FROM dBase) * 12 + EXTRACT(month FROM dBase)) * 2
                       + CASE WHEN EXTRACT(day FROM dBase) > 15 THEN 1 ELSE 0 END)
        ELSE (pFecha - dBase) / 7
    END;

    SELECT v.IdHorarioAsignacion, v.HorarioAlimentos INTO iAsig, iAlimentos
      FROM fn_AsignacionesVigentes(pIdEmpleado, pFecha) v
     WHERE v.Orden = iUnidades % iCuantas;

    SELECT l.HoraInicial, l.HoraFinal INTO tLabIni, tLabFin
      FROM HorariosDefinicion d
      JOIN HorariosListado l ON l.IdHorario = d.IdHorario
     WHERE d.IdHorarioAsignacion = iAsig
       AND d.DiaSemana = EXTRACT(isodow FROM pFecha)
       AND l.TipoHorario = 1
     ORDER BY l.HoraInicial, d.IdHorarioDefinicion
     LIMIT 1;

    IF tLabIni IS NOT NULL THEN
        SELECT l.HoraInicial, l.HoraFinal INTO tComIni, tComFin
          FROM HorariosDefinicion d
          JOIN HorariosListado l ON l.IdHorario = d.IdHorario
         WHERE d.IdHorarioAsignacion = iAsig
           AND d.DiaSemana = EXTRACT(isodow FROM pFecha)
           AND l.TipoHorario = 2
         ORDER BY l.HoraInicial, d.IdHorarioDefinicion
         LIMIT 1;
        IF tComIni IS NULL AND iAlimentos IS NOT NULL THEN
            SELECT l.HoraInicial, l.HoraFinal INTO tComIni, tComFin
              FROM HorariosListado l
             WHERE l.IdHorario = iAlimentos AND l.TipoHorario = 2;
        END IF;
    END IF;

    RETURN QUERY SELECT iAsig, tLabIni, tLabFin, tComIni, tComFin;
END;
$$;

-- Minutos entre dos momentos.
CREATE OR REPLACE FUNCTION fn_Minutos(pDesde timestamp, pHasta timestamp)
RETURNS integer
LANGUAGE sql IMMUTABLE
AS $$ SELECT floor(EXTRACT(epoch FROM (pHasta - pDesde)) / 60)::integer $$;

-- Pide a las listas de asistencia abiertas que se recarguen (ListaAsistenciaEstado; el programa
-- borra la fila del usuario al recargar).
CREATE OR REPLACE FUNCTION fn_AvisaRecargaListaAsistencia()
RETURNS void
LANGUAGE sql
AS $$
    INSERT INTO ListaAsistenciaEstado (IdUsuario)
    SELECT u.IdUsuario
      FROM Usuarios u
     WHERE u.Estatus = 1
       AND NOT EXISTS (SELECT 1 FROM ListaAsistenciaEstado x WHERE x.IdUsuario = u.IdUsuario);
$$;

-- sp_ListaAsistencia_Procesa: calcula (o recalcula) ListaAsistencia de cada empleado activo, o
-- solo de IdEmpleado, para cada dia de FechaInicial a FechaFinal:
--   * horario fijo de la asignacion vigente (fn_HorarioDia);
--   * checadas de Checadas por sUserID = UserID, en hora del servidor (hora del reloj + DifTiempo
--     horas); la primera es la entrada, la ultima la salida y las de en medio la comida;
--   * minutos fijos y marcados, retardo (mas de fn_ToleranciaRetardo minutos tarde), minutos
--     despues de la salida y tiempo extra (en bloques de fn_BloqueTiempoExtra minutos, sin pasar
--     de lo trabajado de mas);
--   * MotivoAusencia: V vacaciones (ControlVacacionesDias), P/D permiso o descanso
--     (HorariosAusencias), Z sin horario, D dia de descanso del horario o dia feriado,
--     X sin usuario en los relojes, F falta; C (sancion) e I (incapacidad) se ponen a mano y el
--     calculo no los toca;
--   * TipoIncidente: 0 sin incidentes, 1 retardo, 2 falta, 3 tiempo extra, 4 aviso (sin horario,
--     sin usuario, sin checada de salida). Un permiso de horario (HorariosPermisos) perdona el
--     retardo.
-- Los dias anteriores al alta, o futuros sin nada que mostrar, quedan sin fila. El tiempo extra
-- calculado pasa a TiempoExtra.HorasExtraAuto (con MinutosExcluidos). Al final avisa a las
-- listas abiertas que se recarguen.
CREATE OR REPLACE FUNCTION sp_ListaAsistencia_Procesa(
    FechaInicial date, FechaFinal date, IdEmpleado integer DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql
AS $$
#variable_conflict use_column
DECLARE
    dIni        date := sp_ListaAsistencia_Procesa.FechaInicial;
    dFin        date := sp_ListaAsistencia_Procesa.FechaFinal;
    iSoloEmp    integer := sp_ListaAsistencia_Procesa.IdEmpleado;
    iTolerancia integer := fn_ToleranciaRetardo();
    iBloque     integer := fn_BloqueTiempoExtra();
    rEmp        record;
    rHor        record;
    dDia        date;
    sManual     varchar(1);
    bAsignado   boolean;
    bLabora     boolean;
    tVentIni    timestamp;
    tVentFin    timestamp;
    tFinAnt     timestamp;
    aMarcas     timestamp[];
    tMarca      timestamp;
    iNumMarcas  integer;
    tEntrada    timestamp;
    tSalida     timestamp;
    tComIni     timestamp;
    tComFin     timestamp;
    tFijoIni    timestamp;
    tFijoFin    timestamp;
    tFijoComIni timestamp;
    tFijoComFin timestamp;
    bVacacion   boolean;
    sAusencia   varchar(1);
    bPermiso    boolean;
    sFeriado    varchar(100);
    bSinFila    boolean;
    -- columnas de la fila
    iMinFijo    integer;
    iMinMarcado integer;
    iMinComida  integer;
    iMinDif     integer;
    iDifEntrada integer;
    iDifSalida  integer;
    iRetardo    integer;
    iTE         integer;
    iTEFijo     integer;
    iTESugerido integer;
    nHoras      numeric(6,2);
    sMotivo     varchar(1);
    iTipo       integer;
    sObs        varchar(300);
BEGIN
    IF dIni IS NULL OR dFin IS NULL OR dFin < dIni THEN
        RAISE EXCEPTION 'Rango de fechas no valido: % a %', dIni, dFin;
    END IF;

    -- Checadas del rango (con un dia de margen) ya con la hora corregida, por clave de usuario.
    IF to_regclass('pg_temp.tmpMarcasProceso') IS NULL THEN
        CREATE TEMP TABLE tmpMarcasProceso (Clave integer, Marca timestamp) ON COMMIT DROP;
        CREATE INDEX ON tmpMarcasProceso (Clave, Marca);
    ELSE
        TRUNCATE tmpMarcasProceso;
    END IF;
    INSERT INTO tmpMarcasProceso (Clave, Marca)
    SELECT fn_ClaveReloj(c.UserID::text),
           c.FechaHora + make_interval(hours => COALESCE(r.DifTiempo, 0))
      FROM Checadas c
      LEFT JOIN RelojesChecadores r ON r.IdReloj = c.IdReloj
     WHERE c.FechaHora >= dIni - 2
       AND c.FechaHora < dFin + 3;

    FOR rEmp IN
        SELECT e.idempleado, fn_ClaveReloj(e.sUserID::text) AS Clave, e.fechaalta::date AS Alta
          FROM Empleados e
         WHERE COALESCE(e.estadoempleado, 'A') <> 'B'
           AND (iSoloEmp IS NULL OR e.idempleado = iSoloEmp)
         ORDER BY e.idempleado
    LOOP
        -- Fin de la ventana de checadas del dia anterior (importa en turnos que cruzan la
        -- medianoche).
        tFinAnt := NULL;
        SELECT * INTO rHor FROM fn_HorarioDia(rEmp.idempleado, dIni - 1);
        IF FOUND AND rHor.LaboresInicio IS NOT NULL AND rHor.LaboresFin <= rHor.LaboresInicio THEN
            tFinAnt := dIni + rHor.LaboresFin + interval '4 hours';
        END IF;

        dDia := dIni;
        WHILE dDia <= dFin LOOP
            SELECT l.MotivoAusencia INTO sManual
              FROM ListaAsistencia l
             WHERE l.IdEmpleado = rEmp.idempleado AND l.Fecha = dDia;

            -- Horario del dia y ventana en la que se buscan sus checadas.
            SELECT * INTO rHor FROM fn_HorarioDia(rEmp.idempleado, dDia);
            bAsignado := FOUND;
            bLabora := bAsignado AND rHor.LaboresInicio IS NOT NULL;
            IF bLabora AND rHor.LaboresFin <= rHor.LaboresInicio THEN
                tVentIni := dDia + rHor.LaboresInicio - interval '4 hours';
                tVentFin := dDia + 1 + rHor.LaboresFin + interval '4 hours';
            ELSE
                tVentIni := dDia + time '04:00';
                tVentFin := dDia + 1 + time '04:00';
            END IF;
            tVentIni := GREATEST(tVentIni, COALESCE(tFinAnt, tVentIni));
            tFinAnt := tVentFin;

            IF sManual IN ('C', 'I') THEN
                dDia := dDia + 1;
                CONTINUE;
            END IF;

            -- Checadas del dia sin repetidas (dos marcas en menos de 2 minutos son una).
            aMarcas := ARRAY[]::timestamp[];
            FOR tMarca IN
                SELECT m.Marca FROM tmpMarcasProceso m
                 WHERE m.Clave = rEmp.Clave AND rEmp.Clave > 0
                   AND m.Marca >= tVentIni AND m.Marca < tVentFin
                 ORDER BY m.Marca
            LOOP
                IF cardinality(aMarcas) = 0
                   OR tMarca - aMarcas[cardinality(aMarcas)] >= interval '2 minutes' THEN
                    aMarcas := aMarcas || tMarca;
                END IF;
            END LOOP;
            iNumMarcas := cardinality(aMarcas);
            tEntrada := NULL; tSalida := NULL; tComIni := NULL; tComFin := NULL;
            IF iNumMarcas >= 1 THEN tEntrada := aMarcas[1]; END IF;
            IF iNumMarcas >= 2 THEN tSalida := aMarcas[iNumMarcas]; END IF;
            IF iNumMarcas >= 3 THEN tComIni := aMarcas[2]; END IF;
            IF iNumMarcas >= 4 THEN tComFin := aMarcas[iNumMarcas - 1]; END IF;

            -- Horario fijo como momentos del dia.
            tFijoIni := NULL; tFijoFin := NULL; tFijoComIni := NULL; tFijoComFin := NULL;
            IF bLabora THEN
                tFijoIni := dDia + rHor.LaboresInicio;
                tFijoFin := dDia + rHor.LaboresFin;
                IF tFijoFin <= tFijoIni THEN tFijoFin := tFijoFin + interval '1 day'; END IF;
                IF rHor.ComidaInicio IS NOT NULL AND rHor.ComidaFin IS NOT NULL THEN
                    tFijoComIni := dDia + rHor.ComidaInicio;
                    IF tFijoComIni < tFijoIni THEN tFijoComIni := tFijoComIni + interval '1 day'; END IF;
                    tFijoComFin := tFijoComIni + (rHor.ComidaFin - rHor.ComidaInicio);
                    IF tFijoComFin < tFijoComIni THEN tFijoComFin := tFijoComFin + interval '1 day'; END IF;
                END IF;
            END IF;

            -- Lo que ya se sabe del dia.
            bVacacion := EXISTS (
                SELECT 1 FROM ControlVacacionesDias vd
                  JOIN ControlVacaciones cv ON cv.IdPeriodo = vd.IdPeriodo
                 WHERE cv.IdEmpleado = rEmp.idempleado
                   AND dDia BETWEEN vd.FechaInicial AND COALESCE(vd.FechaFinal, vd.FechaInicial));
            sAusencia := NULL;
            SELECT upper(a.Tipo) INTO sAusencia
              FROM HorariosAusencias a
             WHERE a.IdEmpleado = rEmp.idempleado AND a.Fecha = dDia
             ORDER BY a.IdAusencia DESC LIMIT 1;
            bPermiso := EXISTS (SELECT 1 FROM HorariosPermisos p
                                 WHERE p.IdEmpleado = rEmp.idempleado AND p.Fecha = dDia);
            sFeriado := NULL;
            SELECT COALESCE(f.Descripcion, 'Dia feriado') INTO sFeriado
              FROM DiasFeriados f WHERE f.Fecha = dDia;

            -- Valores de la fila.
            iMinFijo := COALESCE(fn_Minutos(tFijoIni, tFijoFin), 0);
            nHoras := round((iMinFijo - COALESCE(fn_Minutos(tFijoComIni, tFijoComFin), 0)) / 60.0, 2);
            iMinMarcado := COALESCE(fn_Minutos(tEntrada, tSalida), 0);
            iMinComida := COALESCE(fn_Minutos(tComIni, tComFin), 0);
            iMinDif := 0; iDifEntrada := 0; iDifSalida := 0; iRetardo := 0;
            iTE := 0; iTEFijo := 0; iTESugerido := 0;
            sMotivo := NULL; iTipo := 0; sObs := NULL; bSinFila := false;

            IF dDia < rEmp.Alta THEN
                bSinFila := true;
            ELSIF bVacacion THEN
                sMotivo := CASE WHEN bAsignado AND NOT bLabora THEN 'D' ELSE 'V' END;
                sObs := 'En periodo vacacional';
            ELSIF sAusencia IN ('P', 'D') THEN
                sMotivo := sAusencia;
                sObs := CASE sAusencia WHEN 'P' THEN 'Permiso de ausencia' ELSE 'Descanso autorizado' END;
            ELSIF NOT bAsignado THEN
                IF dDia > current_date AND iNumMarcas = 0 THEN
                    bSinFila := true;
                ELSE
                    sMotivo := 'Z'; iTipo := 4;
                    sObs := 'No tiene horario definido';
                END IF;
            ELSIF NOT bLabora THEN
                IF tEntrada IS NOT NULL AND tSalida IS NOT NULL THEN
                    -- Trabajo en su dia de descanso: todo lo trabajado es tiempo extra.
                    iTEFijo := iMinMarcado - iMinComida;
                    iTESugerido := iTEFijo;
                    iTE := (iTEFijo / iBloque) * iBloque;
                    iTipo := CASE WHEN iTE > 0 THEN 3 ELSE 4 END;
                    sObs := 'Laboro en su dia de descanso';
                ELSE
                    sMotivo := 'D';
                    sObs := 'Dia de descanso';
                END IF;
            ELSIF iNumMarcas = 0 AND tFijoFin > localtimestamp THEN
                -- Dia en curso o futuro: aun no hay checadas que evaluar.
                bSinFila := true;
            ELSIF rEmp.Clave IS NULL OR rEmp.Clave <= 0 THEN
                sMotivo := 'X'; iTipo := 4;
                sObs := 'No se encuentra registrado en los relojes checadores';
            ELSIF iNumMarcas = 0 AND sFeriado IS NOT NULL THEN
                sMotivo := 'D';
                sObs := sFeriado;
            ELSIF iNumMarcas = 0 AND bPermiso THEN
                sMotivo := 'P';
                sObs := 'Permiso';
            ELSIF iNumMarcas = 0 THEN
                sMotivo := 'F'; iTipo := 2;
                sObs := 'No se presento a laborar';
            ELSE
                iDifEntrada := GREATEST(fn_Minutos(tFijoIni, tEntrada), 0);
                IF iDifEntrada > iTolerancia THEN
                    iRetardo := iDifEntrada;
                END IF;
                IF tSalida IS NOT NULL THEN
                    iMinDif := iMinMarcado - iMinFijo;
                    iDifSalida := GREATEST(fn_Minutos(tFijoFin, tSalida), 0);
                    iTEFijo := iDifSalida;
                    iTESugerido := GREATEST((iMinMarcado - iMinComida) - (nHoras * 60)::integer, 0);
                    iTE := (LEAST(iTEFijo, iTESugerido) / iBloque) * iBloque;
                END IF;

                IF iRetardo > 0 AND NOT bPermiso THEN
                    iTipo := 1;
                    sObs := 'Retardo de ' || iRetardo || ' minutos';
                ELSIF iTE > 0 THEN
                    iTipo := 3;
                    sObs := 'Tiempo extra de ' || iTE || ' minutos';
                ELSIF tSalida IS NULL THEN
                    iTipo := 4;
                    sObs := 'Sin registro de salida';
                END IF;
                IF bPermiso THEN
                    sObs := concat_ws('. ', 'Permiso de horario', sObs);
                END IF;
                IF sFeriado IS NOT NULL THEN
                    sObs := concat_ws('. ', sFeriado, sObs);
                END IF;
            END IF;

            IF bSinFila THEN
                DELETE FROM ListaAsistencia l
                 WHERE l.IdEmpleado = rEmp.idempleado AND l.Fecha = dDia;
            ELSE
                INSERT INTO ListaAsistencia AS l (
                    IdEmpleado, Fecha,
                    HoraInicial_LaboresFija, HoraInicial_ComidaFija, HoraFinal_ComidaFija, HoraFinal_LaboresFija,
                    HoraInicial_LaboresMarcada, HoraInicial_ComidaMarcada, HoraFinal_ComidaMarcada, HoraFinal_LaboresMarcada,
                    MinutosLaboresFijo, MinutosLaboresMarcado, MinutosComidaMarcado, MinutosLaboresDiferencia,
                    HoraInicial_LaboresDiferencia, HoraFinal_LaboresDiferencia, MinutosRetardo,
                    TiempoExtra, TiempoExtraHorarioFijo, TiempoExtraSugerido, HorasAsignadas,
                    MotivoAusencia, TipoIncidente, Observaciones)
                VALUES (
                    rEmp.idempleado, dDia,
                    rHor.LaboresInicio, rHor.ComidaInicio, rHor.ComidaFin, rHor.LaboresFin,
                    tEntrada::time, tComIni::time, tComFin::time, tSalida::time,
                    iMinFijo, iMinMarcado, iMinComida, iMinDif,
                    iDifEntrada, iDifSalida, iRetardo,
                    iTE, iTEFijo, iTESugerido, COALESCE(nHoras, 0),
                    sMotivo, iTipo, sObs)
                ON CONFLICT (IdEmpleado, Fecha) DO UPDATE SET
                    HoraInicial_LaboresFija       = EXCLUDED.HoraInicial_LaboresFija,
                    HoraInicial_ComidaFija        = EXCLUDED.HoraInicial_ComidaFija,
                    HoraFinal_ComidaFija          = EXCLUDED.HoraFinal_ComidaFija,
                    HoraFinal_LaboresFija         = EXCLUDED.HoraFinal_LaboresFija,
                    HoraInicial_LaboresMarcada    = EXCLUDED.HoraInicial_LaboresMarcada,
                    HoraInicial_ComidaMarcada     = EXCLUDED.HoraInicial_ComidaMarcada,
                    HoraFinal_ComidaMarcada       = EXCLUDED.HoraFinal_ComidaMarcada,
                    HoraFinal_LaboresMarcada      = EXCLUDED.HoraFinal_LaboresMarcada,
                    MinutosLaboresFijo            = EXCLUDED.MinutosLaboresFijo,
                    MinutosLaboresMarcado         = EXCLUDED.MinutosLaboresMarcado,
                    MinutosComidaMarcado          = EXCLUDED.MinutosComidaMarcado,
                    MinutosLaboresDiferencia      = EXCLUDED.MinutosLaboresDiferencia,
                    HoraInicial_LaboresDiferencia = EXCLUDED.HoraInicial_LaboresDiferencia,
                    HoraFinal_LaboresDiferencia   = EXCLUDED.HoraFinal_LaboresDiferencia,
                    MinutosRetardo                = EXCLUDED.MinutosRetardo,
                    TiempoExtra                   = EXCLUDED.TiempoExtra,
                    TiempoExtraHorarioFijo        = EXCLUDED.TiempoExtraHorarioFijo,
                    TiempoExtraSugerido           = EXCLUDED.TiempoExtraSugerido,
                    HorasAsignadas                = EXCLUDED.HorasAsignadas,
                    MotivoAusencia                = EXCLUDED.MotivoAusencia,
                    TipoIncidente                 = EXCLUDED.TipoIncidente,
                    Observaciones                 = EXCLUDED.Observaciones;
            END IF;

            dDia := dDia + 1;
        END LOOP;
    END LOOP;

    -- Tiempo extra calculado: se anota en TiempoExtra junto a lo que capturan los gerentes.
    UPDATE TiempoExtra t
       SET HorasExtraAuto   = round(l.TiempoExtra / 60.0),
           MinutosExcluidos = l.HoraFinal_LaboresDiferencia
      FROM ListaAsistencia l
     WHERE l.IdEmpleado = t.IdEmpleado AND l.Fecha = t.Fecha
       AND t.Fecha BETWEEN dIni AND dFin
       AND (iSoloEmp IS NULL OR t.IdEmpleado = iSoloEmp);

    INSERT INTO TiempoExtra (Periodo, Fecha, IdEmpleado, HorasExtraCap, HorasExtraAuto,
                             MinutosExcluidos, Observaciones, Estatus, Autorizado)
    SELECT (EXTRACT(year FROM l.Fecha) * 100 + EXTRACT(month FROM l.Fecha))::integer, l.Fecha,
           l.IdEmpleado, 0, round(l.TiempoExtra / 60.0), l.HoraFinal_LaboresDiferencia,
           'Calculado en la lista de asistencia', 0, 0
      FROM ListaAsistencia l
     WHERE l.Fecha BETWEEN dIni AND dFin
       AND (iSoloEmp IS NULL OR l.IdEmpleado = iSoloEmp)
       AND l.TiempoExtra > 0
       AND NOT EXISTS (SELECT 1 FROM TiempoExtra t
                        WHERE t.IdEmpleado = l.IdEmpleado AND t.Fecha = l.Fecha);

    -- Dias que ya no tienen tiempo extra calculado.
    UPDATE TiempoExtra t
       SET HorasExtraAuto = 0
     WHERE t.Fecha BETWEEN dIni AND dFin
       AND (iSoloEmp IS NULL OR t.IdEmpleado = iSoloEmp)
       AND COALESCE(t.HorasExtraAuto, 0) <> 0
       AND NOT EXISTS (SELECT 1 FROM ListaAsistencia l
                        WHERE l.IdEmpleado = t.IdEmpleado AND l.Fecha = t.Fecha
                          AND l.TiempoExtra > 0);
    DELETE FROM TiempoExtra t
     WHERE t.Fecha BETWEEN dIni AND dFin
       AND (iSoloEmp IS NULL OR t.IdEmpleado = iSoloEmp)
       AND t.HorasExtraCap = 0 AND t.Estatus = 0 AND t.Autorizado = 0
       AND COALESCE(t.HorasExtraAuto, 0) = 0;

    PERFORM fn_AvisaRecargaListaAsistencia();
END;
$$;

-- Texto de un dia en la lista (a lo mas 20 caracteres). Los textos son los que colorea y filtra
-- frmListaAsistencia: Asistencia, Descanso, Vacaciones, Incapacidad, Permiso, Sin horario,
-- Sin registro (dia sin calcular), Sin usuario, Falta, Sanción, Retardo <n> min, 3er retardo
-- (cada tercer retardo de la semana) y H. Extra <h:mm>.
CREATE OR REPLACE FUNCTION fn_TextoDiaAsistencia(
    pMotivo varchar, pTipoIncidente integer, pMinutosRetardo integer, pTiempoExtra integer,
    pPermisoHorario boolean, pNumeroRetardo integer, pHayFila boolean)
RETURNS varchar(20)
LANGUAGE sql IMMUTABLE
AS $$
    SELECT (CASE
        WHEN NOT pHayFila THEN 'Sin registro'
        WHEN pMotivo = 'V' THEN 'Vacaciones'
        WHEN pMotivo = 'I' THEN 'Incapacidad'
        WHEN pMotivo = 'C' THEN 'Sanción'
        WHEN pMotivo = 'P' THEN 'Permiso'
        WHEN pMotivo = 'D' THEN 'Descanso'
        WHEN pMotivo = 'Z' THEN 'Sin horario'
        WHEN pMotivo = 'X' THEN 'Sin usuario'
        WHEN pMotivo = 'F' OR pTipoIncidente = 2 THEN 'Falta'
        WHEN pPermisoHorario THEN 'Permiso'
        WHEN pTipoIncidente = 1 AND pNumeroRetardo % 3 = 0 THEN '3er retardo'
        WHEN pTipoIncidente = 1 THEN 'Retardo ' || pMinutosRetardo || ' min'
        WHEN pTipoIncidente = 3 THEN 'H. Extra ' || (pTiempoExtra / 60) || ':'
                                     || lpad((pTiempoExtra % 60)::text, 2, '0')
        ELSE 'Asistencia'
    END)::varchar(20);
$$;

-- Dias de la semana de cada empleado en el rango (hasta 7 dias desde FechaInicial), con el numero
-- de retardo que lleva en la semana cada dia con retardo.
CREATE OR REPLACE FUNCTION fn_DiasAsistencia(pFechaInicial date, pFechaFinal date, pIdEmpleado integer)
RETURNS TABLE (idempleado integer, dia integer, texto varchar(20))
LANGUAGE sql STABLE
AS $$
    WITH dias AS (
        SELECT k AS dia, pFechaInicial + (k - 1) AS fecha
          FROM generate_series(1, 7) AS k
         WHERE pFechaInicial + (k - 1) <= pFechaFinal
    ), emps AS (
        SELECT l.IdEmpleado AS idempleado
          FROM ListaAsistencia l
         WHERE l.Fecha BETWEEN pFechaInicial AND LEAST(pFechaFinal, pFechaInicial + 6)
           AND (pIdEmpleado IS NULL OR l.IdEmpleado = pIdEmpleado)
        UNION
        SELECT e.idempleado
          FROM Empleados e
         WHERE (pIdEmpleado IS NULL AND COALESCE(e.estadoempleado, 'A') <> 'B'
                AND e.fechaalta::date <= pFechaFinal)
            OR e.idempleado = pIdEmpleado
    ), filas AS (
        SELECT l.*,
               EXISTS (SELECT 1 FROM HorariosPermisos p
                        WHERE p.IdEmpleado = l.IdEmpleado AND p.Fecha = l.Fecha) AS PermisoHorario
          FROM ListaAsistencia l
         WHERE l.Fecha BETWEEN pFechaInicial AND LEAST(pFechaFinal, pFechaInicial + 6)
           AND (pIdEmpleado IS NULL OR l.IdEmpleado = pIdEmpleado)
    ), numeradas AS (
        SELECT f.*,
               count(*) FILTER (WHERE f.TipoIncidente = 1 AND COALESCE(f.MotivoAusencia, '') = ''
                                  AND NOT f.PermisoHorario)
                   OVER (PARTITION BY f.IdEmpleado ORDER BY f.Fecha) AS NumeroRetardo
          FROM filas f
    )
    SELECT e.idempleado, d.dia,
           fn_TextoDiaAsistencia(n.MotivoAusencia, n.TipoIncidente, n.MinutosRetardo,
                                 n.TiempoExtra, COALESCE(n.PermisoHorario, false),
                                 COALESCE(n.NumeroRetardo, 0)::integer, n.IdEmpleado IS NOT NULL)
      FROM emps e
     CROSS JOIN dias d
      LEFT JOIN numeradas n ON n.IdEmpleado = e.idempleado AND n.Fecha = d.fecha;
$$;

-- dbo.fn_ObtieneTablaAsistencia(FechaInicial, FechaFinal): una fila por empleado con el texto de
-- sus siete dias (dia1 = FechaInicial). Son los empleados con lista calculada en la semana y los
-- activos dados de alta antes de que termine.
CREATE OR REPLACE FUNCTION fn_ObtieneTablaAsistencia(FechaInicial date, FechaFinal date)
RETURNS TABLE (idempleado integer, dia1 varchar(20), dia2 varchar(20), dia3 varchar(20),
               dia4 varchar(20), dia5 varchar(20), dia6 varchar(20), dia7 varchar(20))
LANGUAGE sql STABLE
AS $$
    SELECT x.idempleado,
           max(x.texto) FILTER (WHERE x.dia = 1), max(x.texto) FILTER (WHERE x.dia = 2),
           max(x.texto) FILTER (WHERE x.dia = 3), max(x.texto) FILTER (WHERE x.dia = 4),
           max(x.texto) FILTER (WHERE x.dia = 5), max(x.texto) FILTER (WHERE x.dia = 6),
           max(x.texto) FILTER (WHERE x.dia = 7)
      FROM fn_DiasAsistencia($1, $2, NULL) x
     GROUP BY x.idempleado;
$$;

-- dbo.fn_ObtieneTablaAsistenciaEmpleado(IdEmpleado, FechaInicial, FechaFinal): la misma fila para
-- un empleado; siempre devuelve una fila.
CREATE OR REPLACE FUNCTION fn_ObtieneTablaAsistenciaEmpleado(IdEmpleado integer, FechaInicial date, FechaFinal date)
RETURNS TABLE (idempleado integer, dia1 varchar(20), dia2 varchar(20), dia3 varchar(20),
               dia4 varchar(20), dia5 varchar(20), dia6 varchar(20), dia7 varchar(20))
LANGUAGE sql STABLE
AS $$
    SELECT $1,
           max(x.texto) FILTER (WHERE x.dia = 1), max(x.texto) FILTER (WHERE x.dia = 2),
           max(x.texto) FILTER (WHERE x.dia = 3), max(x.texto) FILTER (WHERE x.dia = 4),
           max(x.texto) FILTER (WHERE x.dia = 5), max(x.texto) FILTER (WHERE x.dia = 6),
           max(x.texto) FILTER (WHERE x.dia = 7)
      FROM fn_DiasAsistencia($2, $3, $1) x;
$$;

-- vListaAsistencia: la lista del periodo abierto con los datos del empleado (la forma de la
-- consulta de frmListaAsistencia).
CREATE OR REPLACE VIEW vListaAsistencia AS
SELECT e.idempleado, e.codigoempleado, e.nombrelargo, d.Descripcion AS departamento,
       p.descripcion AS puesto, l.dia1, l.dia2, l.dia3, l.dia4, l.dia5, l.dia6, l.dia7,
       NULL::integer AS Opciones
  FROM ListaAsistenciaPeriodos lp
 CROSS JOIN LATERAL fn_ObtieneTablaAsistencia(lp.FechaInicial::date, lp.FechaFinal::date) l
  JOIN Empleados e ON e.idempleado = l.idempleado
  JOIN Departamentos d ON d.IdDepartamento = e.iddepartamento
  JOIN Puestos p ON p.idpuesto = e.idpuesto
 WHERE lp.Estatus = 0
   AND e.estadoempleado <> 'B';

-- sp_ListaAsistenciaCierra: cierra el periodo de esas fechas (Estatus 1) y, si ya no queda
-- ninguno abierto, abre el siguiente de siete dias a partir del dia despues del ultimo periodo.
CREATE OR REPLACE FUNCTION sp_ListaAsistenciaCierra(FechaInicial date, FechaFinal date)
RETURNS void
LANGUAGE plpgsql
AS $$
#variable_conflict use_column
DECLARE
    dIni date := sp_ListaAsistenciaCierra.FechaInicial;
    dFin date := sp_ListaAsistenciaCierra.FechaFinal;
    dSig date;
BEGIN
    UPDATE ListaAsistenciaPeriodos p
       SET Estatus = 1
     WHERE p.Estatus = 0
       AND p.FechaInicial::date = dIni
       AND p.FechaFinal::date = dFin;
    IF NOT FOUND THEN
        UPDATE ListaAsistenciaPeriodos p
           SET Estatus = 1
         WHERE p.Estatus = 0
           AND p.FechaInicial::date <= dFin
           AND p.FechaFinal::date >= dIni;
    END IF;

    IF NOT EXISTS (SELECT 1 FROM ListaAsistenciaPeriodos p WHERE p.Estatus = 0) THEN
        SELECT GREATEST(max(p.FechaFinal::date), dFin) + 1 INTO dSig
          FROM ListaAsistenciaPeriodos p;
        dSig := COALESCE(dSig, dFin + 1);
        INSERT INTO ListaAsistenciaPeriodos (FechaInicial, FechaFinal, Estatus, Enviado)
        VALUES (dSig, dSig + 6, 0, 0);
    END IF;

    PERFORM fn_AvisaRecargaListaAsistencia();
END;
$$;

-- sp_InsertaPermiso: permiso de horario de un dia (se perdona el retardo). Recalcula el dia y
-- devuelve el id del permiso (el mismo si ya lo tenia).
CREATE OR REPLACE FUNCTION sp_InsertaPermiso(IdEmpleado integer, Fecha timestamp)
RETURNS integer
LANGUAGE plpgsql
AS $$
#variable_conflict use_column
DECLARE
    iEmpleado integer := sp_InsertaPermiso.IdEmpleado;
    dDia      date := sp_InsertaPermiso.Fecha::date;
    iId       integer;
BEGIN
    IF NOT EXISTS (SELECT 1 FROM Empleados e WHERE e.idempleado = iEmpleado) THEN
        RAISE EXCEPTION 'No existe el empleado %', iEmpleado;
    END IF;

    SELECT p.IdPermiso INTO iId
      FROM HorariosPermisos p
     WHERE p.IdEmpleado = iEmpleado AND p.Fecha = dDia
     ORDER BY p.IdPermiso LIMIT 1;
    IF iId IS NULL THEN
        INSERT INTO HorariosPermisos (IdEmpleado, Fecha)
        VALUES (iEmpleado, dDia)
        RETURNING IdPermiso INTO iId;
    END IF;

    PERFORM sp_ListaAsistencia_Procesa(dDia, dDia, iEmpleado);
    RETURN iId;
END;
$$;

-- sp_InsertaPermisoAusencia: marca el dia como permiso de ausencia (Tipo P) o descanso (Tipo D)
-- en lugar de falta. Recalcula el dia y devuelve el id de la ausencia.
CREATE OR REPLACE FUNCTION sp_InsertaPermisoAusencia(IdEmpleado integer, Fecha timestamp, Tipo varchar DEFAULT 'P')
RETURNS integer
LANGUAGE plpgsql
AS $$
#variable_conflict use_column
DECLARE
    iEmpleado integer := sp_InsertaPermisoAusencia.IdEmpleado;
    dDia      date := sp_InsertaPermisoAusencia.Fecha::date;
    sTipo     varchar(1) := upper(left(btrim(COALESCE(sp_InsertaPermisoAusencia.Tipo, 'P')), 1));
    iId       integer;
BEGIN
    IF sTipo NOT IN ('P', 'D') THEN
        RAISE EXCEPTION 'Tipo de ausencia no valido: % (P permiso, D descanso)', sTipo;
    END IF;
    IF NOT EXISTS (SELECT 1 FROM Empleados e WHERE e.idempleado = iEmpleado) THEN
        RAISE EXCEPTION 'No existe el empleado %', iEmpleado;
    END IF;

    SELECT a.IdAusencia INTO iId
      FROM HorariosAusencias a
     WHERE a.IdEmpleado = iEmpleado AND a.Fecha = dDia
     ORDER BY a.IdAusencia DESC LIMIT 1;
    IF iId IS NULL THEN
        INSERT INTO HorariosAusencias (IdEmpleado, Fecha, Tipo)
        VALUES (iEmpleado, dDia, sTipo)
        RETURNING IdAusencia INTO iId;
    ELSE
        UPDATE HorariosAusencias a SET Tipo = sTipo WHERE a.IdAusencia = iId;
        DELETE FROM HorariosAusencias a
         WHERE a.IdEmpleado = iEmpleado AND a.Fecha = dDia AND a.IdAusencia <> iId;
    END IF;

    PERFORM sp_ListaAsistencia_Procesa(dDia, dDia, iEmpleado);
    RETURN iId;
END;
$$;

-- sp_InsertaIncidenciaPermiso: solicitud de autorizacion (pendiente) del permiso o descanso que
-- registro un gerente. TipoMovimiento: 1 permiso de ausencia, 2 descanso, 3 permiso de horario.
-- Devuelve IdAuth.
CREATE OR REPLACE FUNCTION sp_InsertaIncidenciaPermiso(
    Fecha timestamp, IdEmpleado integer, IdGerente integer DEFAULT NULL,
    IdPermiso integer DEFAULT NULL, sObservaciones varchar DEFAULT NULL,
    TipoMovimiento integer DEFAULT 1)
RETURNS integer
LANGUAGE plpgsql
AS $$
#variable_conflict use_column
DECLARE
    iId integer;
BEGIN
    INSERT INTO IncidentesAutorizaciones
        (IdEmpleado, IdGerente, IdPermiso, Fecha, FechaRegistro, TipoMovimiento, ObsGerente, Estatus)
    VALUES
        (sp_InsertaIncidenciaPermiso.IdEmpleado, sp_InsertaIncidenciaPermiso.IdGerente,
         sp_InsertaIncidenciaPermiso.IdPermiso, sp_InsertaIncidenciaPermiso.Fecha::date, now(),
         COALESCE(sp_InsertaIncidenciaPermiso.TipoMovimiento, 1),
         left(sp_InsertaIncidenciaPermiso.sObservaciones, 300), 0)
    RETURNING IdAuth INTO iId;
    RETURN iId;
END;
$$;

-- sp_EliminaPermiso: revierte el permiso de horario, el permiso de ausencia o el descanso de ese
-- dia (y sus solicitudes de autorizacion pendientes) y recalcula el dia. Devuelve cuantos
-- registros de permiso quito.
CREATE OR REPLACE FUNCTION sp_EliminaPermiso(IdEmpleado integer, Fecha timestamp)
RETURNS integer
LANGUAGE plpgsql
AS $$
#variable_conflict use_column
DECLARE
    iEmpleado integer := sp_EliminaPermiso.IdEmpleado;
    dDia      date := sp_EliminaPermiso.Fecha::date;
    iPermisos integer;
    iAusencias integer;
BEGIN
    DELETE FROM HorariosPermisos p WHERE p.IdEmpleado = iEmpleado AND p.Fecha = dDia;
    GET DIAGNOSTICS iPermisos = ROW_COUNT;
    DELETE FROM HorariosAusencias a WHERE a.IdEmpleado = iEmpleado AND a.Fecha = dDia;
    GET DIAGNOSTICS iAusencias = ROW_COUNT;

    DELETE FROM Notificaciones n
     USING IncidentesAutorizaciones i
     WHERE n.IdAuth = i.IdAuth
       AND i.IdEmpleado = iEmpleado AND i.Fecha = dDia AND i.Estatus = 0;
    DELETE FROM IncidentesAutorizaciones i
     WHERE i.IdEmpleado = iEmpleado AND i.Fecha = dDia AND i.Estatus = 0;

    PERFORM sp_ListaAsistencia_Procesa(dDia, dDia, iEmpleado);
    RETURN iPermisos + iAusencias;
END;
$$;
