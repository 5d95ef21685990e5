-- Base de datos AdminNET: periodos vacacionales y saldo de vacaciones (PostgreSQL).
-- Procedimientos del original escritos como funciones con el mismo nombre.

-- Dias de vacaciones que marca la Ley Federal del Trabajo (art. 76) para el anio de servicio
-- NoAnio cumplido en la fecha Aniversario. Los aniversarios desde el 1 de enero de 2023 toman la
-- tabla reformada (12 dias el primer anio); los anteriores, la tabla previa (6 dias).
CREATE OR REPLACE FUNCTION fn_DiasVacacionesLey(NoAnio integer, Aniversario date)
RETURNS integer
LANGUAGE sql IMMUTABLE
AS $$
    SELECT CASE
        WHEN NoAnio < 1 THEN 0
        WHEN Aniversario >= DATE '2023-01-01' THEN
            CASE WHEN NoAnio <= 5 THEN 10 + 2 * NoAnio
                 ELSE 22 + 2 * ((NoAnio - 6) / 5) END
        ELSE
            CASE WHEN NoAnio <= 4 THEN 4 + 2 * NoAnio
                 ELSE 14 + 2 * ((NoAnio - 5) / 5) END
    END;
$$;

-- sp_GeneraPeriodosVacacionales: crea en ControlVacaciones los periodos que falten, uno por cada
-- anio de servicio cumplido desde la antiguedad (FechaAntigua, o la fecha de alta). El periodo del
-- anio N va de la antiguedad + (N-1) anios al dia anterior al aniversario N; los dias se ganan en
-- ese aniversario y vencen 18 meses despues (6 meses para otorgarlas, art. 81, y un anio para
-- reclamarlas, art. 516). Estatus: 1 el periodo vigente mas reciente, 0 los anteriores aun sin
-- vencer, 2 los vencidos. Sin empleado (el programa lo llama como texto, sin parametro) procesa
-- a todos los empleados que no estan de baja.
CREATE OR REPLACE FUNCTION sp_GeneraPeriodosVacacionales(mIdEmpleado integer DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql
AS $$
DECLARE
    rEmp        record;
    dBase       date;
    dHoy        date := current_date;
    iCumplidos  integer;
    iAnio       integer;
    iMaxAnio    integer;
    bNuevos     boolean;
BEGIN
    FOR rEmp IN
        SELECT e.idempleado, COALESCE(e.FechaAntigua, e.fechaalta)::date AS Antiguedad
          FROM Empleados e
         WHERE (mIdEmpleado IS NULL AND COALESCE(e.estadoempleado, 'A') <> 'B')
            OR e.idempleado = mIdEmpleado
    LOOP
        dBase := rEmp.Antiguedad;
        CONTINUE WHEN dBase IS NULL OR dBase > dHoy;

        iCumplidos := EXTRACT(year FROM age(dHoy, dBase))::integer;
        bNuevos := false;

        FOR iAnio IN 1 .. iCumplidos LOOP
            IF NOT EXISTS (SELECT 1 FROM ControlVacaciones cv
                            WHERE cv.IdEmpleado = rEmp.idempleado AND cv.NoAnio = iAnio) THEN
                INSERT INTO ControlVacaciones
                    (IdEmpleado, NoAnio, FechaInicial, FechaFinal, FechaVence,
                     DiasVacaciones, DiasAnteriores, DiasDisfrutados, Estatus)
                VALUES
                    (rEmp.idempleado, iAnio,
                     (dBase + make_interval(years => iAnio - 1))::date,
                     (dBase + make_interval(years => iAnio) - interval '1 day')::date,
                     (dBase + make_interval(years => iAnio, months => 18) - interval '1 day')::date,
                     fn_DiasVacacionesLey(iAnio, (dBase + make_interval(years => iAnio))::date),
                     0, 0, 0);
                bNuevos := true;
            END IF;
        END LOOP;

        -- Los periodos vencidos dejan de poder usarse.
        UPDATE ControlVacaciones
           SET Estatus = 2
         WHERE IdEmpleado = rEmp.idempleado
           AND Estatus IN (0, 1)
           AND FechaVence < dHoy;

        -- Al agregarse un anio nuevo, el periodo vigente pasa a ser el mas reciente.
        IF bNuevos THEN
            SELECT max(NoAnio) INTO iMaxAnio
              FROM ControlVacaciones
             WHERE IdEmpleado = rEmp.idempleado AND Estatus IN (0, 1);

            UPDATE ControlVacaciones
               SET Estatus = CASE WHEN NoAnio = iMaxAnio THEN 1 ELSE 0 END
             WHERE IdEmpleado = rEmp.idempleado
               AND Estatus IN (0, 1);
        END IF;
    END LOOP;
END;
$$;

-- Mantiene ControlVacaciones.DiasDisfrutados (y con el, SaldoDias) igual a la suma de los dias
-- registrados en ControlVacacionesDias para cada periodo, cuando se insertan, cambian o borran.
CREATE OR REPLACE FUNCTION fn_trg_ControlVacacionesDias_Saldo()
RETURNS trigger
LANGUAGE plpgsql
AS $$
BEGIN
    UPDATE ControlVacaciones cv
       SET DiasDisfrutados = COALESCE((SELECT sum(d.DiasVacaciones)
                                         FROM ControlVacacionesDias d
                                        WHERE d.IdPeriodo = cv.IdPeriodo), 0)
     WHERE cv.IdPeriodo IN (
            CASE WHEN TG_OP <> 'INSERT' THEN OLD.IdPeriodo END,
            CASE WHEN TG_OP <> 'DELETE' THEN NEW.IdPeriodo END);
    RETURN NULL;
END;
$$;

CREATE OR REPLACE TRIGGER trg_ControlVacacionesDias_Saldo
    AFTER INSERT OR UPDATE OR DELETE ON ControlVacacionesDias
    FOR EACH ROW EXECUTE FUNCTION fn_trg_ControlVacacionesDias_Saldo();
