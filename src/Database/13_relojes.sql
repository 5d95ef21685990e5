-- Base de datos AdminNET: altas y bajas de usuarios en los relojes checadores (PostgreSQL).
-- Los procedimientos solo dejan en cola lo que el servicio de relojes aplica en cada equipo:
-- UsuariosRelojRegistro (alta), UsuariosRelojEliminar (baja), ControlHuellas y ControlRostros
-- (plantillas por subir), todos con Estatus 0 = pendiente. Las claves de usuario se comparan con
-- fn_ClaveReloj (10_asistencia.sql).

-- Claves de 99999 en adelante son de los administradores de los relojes: no se depuran ni se
-- borran.
CREATE OR REPLACE FUNCTION fn_ClaveAdministradorReloj(Clave integer)
RETURNS boolean
LANGUAGE sql IMMUTABLE
AS $$
    SELECT Clave >= 99999;
$$;

-- Deja en cola la baja de un usuario en todos los relojes, sin repetir una baja pendiente.
CREATE OR REPLACE FUNCTION fn_EncolaBajaUsuarioRelojes(pIdUsuario integer, pUserID integer, pNombre varchar)
RETURNS integer
LANGUAGE plpgsql
AS $$
DECLARE
    iFilas integer;
BEGIN
    INSERT INTO UsuariosRelojEliminar (IdUsuario, UserID, Nombre, IdReloj, Estatus)
    SELECT pIdUsuario, pUserID, left(pNombre, 100), r.IdReloj, 0
      FROM RelojesChecadores r
     WHERE NOT EXISTS (SELECT 1 FROM UsuariosRelojEliminar x
                        WHERE fn_ClaveReloj(x.UserID::text) = pUserID
                          AND x.IdReloj = r.IdReloj
                          AND x.Estatus = 0);
    GET DIAGNOSTICS iFilas = ROW_COUNT;
    RETURN iFilas;
END;
$$;

-- sp_AltaReloj: al crear un reloj deja en cola el registro en el de todos los empleados activos
-- que tienen clave de reloj, y la carga de las huellas y rostros guardados de esos empleados y de
-- los administradores.
CREATE OR REPLACE FUNCTION sp_AltaReloj(IdReloj integer)
RETURNS void
LANGUAGE plpgsql
AS $$
DECLARE
    iReloj integer := sp_AltaReloj.IdReloj;
BEGIN
    IF NOT EXISTS (SELECT 1 FROM RelojesChecadores r WHERE r.IdReloj = iReloj) THEN
        RAISE EXCEPTION 'No existe el reloj checador %', iReloj;
    END IF;

    INSERT INTO UsuariosRelojRegistro (IdEmpleado, IdUsuario, UserID, Nombre, IdReloj, Estatus)
    SELECT e.idempleado,
           (SELECT min(h.IdUsuario) FROM UsuariosHuellas h
             WHERE fn_ClaveReloj(h.UserID::text) = fn_ClaveReloj(e.sUserID::text)),
           fn_ClaveReloj(e.sUserID::text), left(ltrim(e.nombrelargo), 100), iReloj, 0
      FROM Empleados e
     WHERE COALESCE(e.estadoempleado, 'A') <> 'B'
       AND fn_ClaveReloj(e.sUserID::text) > 0
       AND NOT EXISTS (SELECT 1 FROM UsuariosRelojRegistro u
                        WHERE u.IdReloj = iReloj
                          AND (u.IdEmpleado = e.idempleado
                               OR fn_ClaveReloj(u.UserID::text) = fn_ClaveReloj(e.sUserID::text)));

    INSERT INTO ControlHuellas (IdUsuario, IdReloj, Estatus)
    SELECT h.IdUsuario, iReloj, 0
      FROM UsuariosHuellas h
     WHERE h.FP IS NOT NULL
       AND (fn_ClaveAdministradorReloj(fn_ClaveReloj(h.UserID::text))
            OR EXISTS (SELECT 1 FROM Empleados e
                        WHERE COALESCE(e.estadoempleado, 'A') <> 'B'
                          AND fn_ClaveReloj(e.sUserID::text) = fn_ClaveReloj(h.UserID::text)))
       AND NOT EXISTS (SELECT 1 FROM ControlHuellas c
                        WHERE c.IdUsuario = h.IdUsuario AND c.IdReloj = iReloj);

    INSERT INTO ControlRostros (IdUsuario, IdReloj, Estatus)
    SELECT DISTINCT c.IdUsuario, iReloj, 0
      FROM ControlRostros c
      JOIN UsuariosHuellas h ON h.IdUsuario = c.IdUsuario
     WHERE c.IdReloj <> iReloj
       AND (fn_ClaveAdministradorReloj(fn_ClaveReloj(h.UserID::text))
            OR EXISTS (SELECT 1 FROM Empleados e
                        WHERE COALESCE(e.estadoempleado, 'A') <> 'B'
                          AND fn_ClaveReloj(e.sUserID::text) = fn_ClaveReloj(h.UserID::text)))
       AND NOT EXISTS (SELECT 1 FROM ControlRostros x
                        WHERE x.IdUsuario = c.IdUsuario AND x.IdReloj = iReloj);
END;
$$;

-- sp_RegistraUsuarios: deja en cola, en cada reloj, el registro de los empleados activos con
-- clave de reloj que aun no lo tienen, una sola vez por empleado y reloj. Devuelve cuantos
-- registros agrego.
CREATE OR REPLACE FUNCTION sp_RegistraUsuarios()
RETURNS integer
LANGUAGE plpgsql
AS $$
DECLARE
    iFilas integer;
BEGIN
    INSERT INTO UsuariosRelojRegistro (IdEmpleado, IdUsuario, UserID, Nombre, IdReloj, Estatus)
    SELECT e.idempleado,
           (SELECT min(h.IdUsuario) FROM UsuariosHuellas h
             WHERE fn_ClaveReloj(h.UserID::text) = fn_ClaveReloj(e.sUserID::text)),
           fn_ClaveReloj(e.sUserID::text), left(ltrim(e.nombrelargo), 100), r.IdReloj, 0
      FROM Empleados e
     CROSS JOIN RelojesChecadores r
     WHERE COALESCE(e.estadoempleado, 'A') <> 'B'
       AND fn_ClaveReloj(e.sUserID::text) > 0
       AND NOT EXISTS (SELECT 1 FROM UsuariosRelojRegistro u
                        WHERE u.IdReloj = r.IdReloj
                          AND (u.IdEmpleado = e.idempleado
                               OR fn_ClaveReloj(u.UserID::text) = fn_ClaveReloj(e.sUserID::text)));
    GET DIAGNOSTICS iFilas = ROW_COUNT;
    RETURN iFilas;
END;
$$;

-- sp_PreparaDepuracion: deja en cola, en todos los relojes, la baja de los usuarios de empleados
-- dados de baja y de los usuarios con huella que no pertenecen a ningun empleado (salvo
-- administradores); despues borra sus huellas, rostros y registros locales y libera la clave de
-- los empleados de baja (sUserID = 0), con lo que ya no vuelven a contarse.
CREATE OR REPLACE FUNCTION sp_PreparaDepuracion()
RETURNS void
LANGUAGE plpgsql
AS $$
DECLARE
    rUsr record;
BEGIN
    IF to_regclass('pg_temp.tmpDepuracion') IS NULL THEN
        CREATE TEMP TABLE tmpDepuracion (UserID integer, IdUsuario integer, Nombre varchar(120),
                                         IdEmpleado integer) ON COMMIT DROP;
    ELSE
        TRUNCATE tmpDepuracion;
    END IF;

    -- Usuarios de empleados dados de baja.
    INSERT INTO tmpDepuracion (UserID, IdUsuario, Nombre, IdEmpleado)
    SELECT fn_ClaveReloj(e.sUserID::text),
           (SELECT min(h.IdUsuario) FROM UsuariosHuellas h
             WHERE fn_ClaveReloj(h.UserID::text) = fn_ClaveReloj(e.sUserID::text)),
           ltrim(e.nombrelargo), e.idempleado
      FROM Empleados e
     WHERE e.estadoempleado = 'B'
       AND fn_ClaveReloj(e.sUserID::text) > 0;

    -- Usuarios con huella que no son de ningun empleado con clave.
    INSERT INTO tmpDepuracion (UserID, IdUsuario, Nombre, IdEmpleado)
    SELECT fn_ClaveReloj(h.UserID::text), min(h.IdUsuario), min(h.Nombre), NULL
      FROM UsuariosHuellas h
     WHERE NOT fn_ClaveAdministradorReloj(COALESCE(fn_ClaveReloj(h.UserID::text), 0))
       AND NOT EXISTS (SELECT 1 FROM Empleados e
                        WHERE fn_ClaveReloj(e.sUserID::text) > 0
                          AND fn_ClaveReloj(e.sUserID::text) = fn_ClaveReloj(h.UserID::text))
       AND NOT EXISTS (SELECT 1 FROM tmpDepuracion t
                        WHERE t.UserID = fn_ClaveReloj(h.UserID::text))
     GROUP BY fn_ClaveReloj(h.UserID::text);

    FOR rUsr IN SELECT * FROM tmpDepuracion WHERE UserID IS NOT NULL LOOP
        PERFORM fn_EncolaBajaUsuarioRelojes(rUsr.IdUsuario, rUsr.UserID, rUsr.Nombre);
    END LOOP;

    DELETE FROM ControlHuellas c
     USING UsuariosHuellas h, tmpDepuracion t
     WHERE c.IdUsuario = h.IdUsuario AND fn_ClaveReloj(h.UserID::text) = t.UserID;
    DELETE FROM ControlRostros c
     USING UsuariosHuellas h, tmpDepuracion t
     WHERE c.IdUsuario = h.IdUsuario AND fn_ClaveReloj(h.UserID::text) = t.UserID;
    DELETE FROM UsuariosHuellas h
     USING tmpDepuracion t
     WHERE fn_ClaveReloj(h.UserID::text) = t.UserID;
    DELETE FROM UsuariosRelojRegistro u
     USING tmpDepuracion t
     WHERE u.IdEmpleado = t.IdEmpleado OR fn_ClaveReloj(u.UserID::text) = t.UserID;

    -- Las claves de los empleados de baja quedan libres.
    UPDATE Empleados
       SET sUserID = '0'
     WHERE estadoempleado = 'B'
       AND (sUserID IS NULL OR fn_ClaveReloj(sUserID::text) > 0);
END;
$$;

-- sp_BorrarUsuariosRelojes: deja en cola la baja de todos los usuarios en todos los relojes
-- (menos los administradores) y vacia UsuariosRelojRegistro. Con ConservarHuellas = 1 las huellas
-- y rostros se quedan en la base, pendientes de volver a subirse; con 0 tambien se borran.
CREATE OR REPLACE FUNCTION sp_BorrarUsuariosRelojes(ConservarHuellas integer DEFAULT 1)
RETURNS void
LANGUAGE plpgsql
AS $$
DECLARE
    iConservar integer := COALESCE(sp_BorrarUsuariosRelojes.ConservarHuellas, 1);
    rUsr record;
BEGIN
    FOR rUsr IN
        SELECT x.UserID, min(x.IdUsuario) AS IdUsuario, min(x.Nombre) AS Nombre
          FROM (SELECT fn_ClaveReloj(h.UserID::text) AS UserID, h.IdUsuario, h.Nombre::varchar AS Nombre
                  FROM UsuariosHuellas h
                UNION ALL
                SELECT fn_ClaveReloj(u.UserID::text), u.IdUsuario, u.Nombre::varchar
                  FROM UsuariosRelojRegistro u
                UNION ALL
                SELECT fn_ClaveReloj(e.sUserID::text), NULL, ltrim(e.nombrelargo)::varchar
                  FROM UsuariosRelojRegistro u
                  JOIN Empleados e ON e.idempleado = u.IdEmpleado) x
         WHERE x.UserID > 0
           AND NOT fn_ClaveAdministradorReloj(x.UserID)
         GROUP BY x.UserID
    LOOP
        PERFORM fn_EncolaBajaUsuarioRelojes(rUsr.IdUsuario, rUsr.UserID, rUsr.Nombre);
    END LOOP;

    DELETE FROM UsuariosRelojRegistro;

    IF iConservar = 0 THEN
        DELETE FROM ControlHuellas c
         USING UsuariosHuellas h
         WHERE c.IdUsuario = h.IdUsuario
           AND NOT fn_ClaveAdministradorReloj(COALESCE(fn_ClaveReloj(h.UserID::text), 0));
        DELETE FROM ControlRostros c
         USING UsuariosHuellas h
         WHERE c.IdUsuario = h.IdUsuario
           AND NOT fn_ClaveAdministradorReloj(COALESCE(fn_ClaveReloj(h.UserID::text), 0));
        DELETE FROM UsuariosHuellas h
         WHERE NOT fn_ClaveAdministradorReloj(COALESCE(fn_ClaveReloj(h.UserID::text), 0));
    ELSE
        UPDATE ControlHuellas c
           SET Estatus = 0
          FROM UsuariosHuellas h
         WHERE c.IdUsuario = h.IdUsuario
           AND NOT fn_ClaveAdministradorReloj(COALESCE(fn_ClaveReloj(h.UserID::text), 0));
        UPDATE ControlRostros c
           SET Estatus = 0
          FROM UsuariosHuellas h
         WHERE c.IdUsuario = h.IdUsuario
           AND NOT fn_ClaveAdministradorReloj(COALESCE(fn_ClaveReloj(h.UserID::text), 0));
    END IF;
END;
$$;

-- sp_ConectaRelojes: sincronizacion con los relojes desde la base. TipoConexion 1 (importar
-- registros): pasa las checadas ya leidas de los relojes (Checadas) a la lista de asistencia del
-- periodo abierto y devuelve cuantas checadas tiene ese periodo. TipoConexion 2 (registrar
-- usuarios): deja en cola el registro de los empleados que faltan en cada reloj y devuelve
-- cuantos registros agrego.
CREATE OR REPLACE FUNCTION sp_ConectaRelojes(TipoConexion integer DEFAULT 1)
RETURNS integer
LANGUAGE plpgsql
AS $$
DECLARE
    iTipo   integer := sp_ConectaRelojes.TipoConexion;
    dIni    date;
    dFin    date;
    iMarcas integer;
BEGIN
    IF iTipo = 2 THEN
        RETURN sp_RegistraUsuarios();
    ELSIF iTipo = 1 THEN
        SELECT p.FechaInicial::date, p.FechaFinal::date INTO dIni, dFin
          FROM ListaAsistenciaPeriodos p
         WHERE p.Estatus = 0
         ORDER BY p.FechaInicial DESC LIMIT 1;
        IF dIni IS NULL THEN
            RETURN 0;
        END IF;
        PERFORM sp_ListaAsistencia_Procesa(dIni, dFin);
        SELECT count(*) INTO iMarcas
          FROM Checadas c
          LEFT JOIN RelojesChecadores r ON r.IdReloj = c.IdReloj
         WHERE (c.FechaHora + make_interval(hours => COALESCE(r.DifTiempo, 0)))::date BETWEEN dIni AND dFin;
        RETURN iMarcas;
    END IF;
    RAISE EXCEPTION 'Tipo de conexion no valido: % (1 importar registros, 2 registrar usuarios)', iTipo;
END;
$$;
