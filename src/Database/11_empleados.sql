-- Base de datos AdminNET: alta y actualizacion de empleados, sincronizacion con la nomina y
-- expediente digital (PostgreSQL). Procedimientos del original escritos como funciones con el
-- mismo nombre y los mismos parametros (sin @).

-- Texto para comparar sin importar mayusculas, acentos ni espacios de sobra.
CREATE OR REPLACE FUNCTION fn_TextoComparable(Texto text)
RETURNS text
LANGUAGE sql IMMUTABLE
AS $$
    SELECT upper(regexp_replace(btrim(translate(COALESCE(Texto, ''),
                 'áéíóúüñÁÉÍÓÚÜÑàèìòùÀÈÌÒÙ', 'aeiouunAEIOUUNaeiouAEIOU')), '\s+', ' ', 'g'));
$$;

-- Texto numerico (codigo de empleado) como numero; NULL si no lo es.
CREATE OR REPLACE FUNCTION fn_TextoNumerico(Texto text)
RETURNS bigint
LANGUAGE sql IMMUTABLE
AS $$
    SELECT CASE WHEN btrim(Texto) ~ '^[0-9]{1,18}$' THEN btrim(Texto)::bigint END;
$$;

-- Codigo guardado (ValorCampo) de un texto de ValoresListas. Acepta el texto que ve el usuario
-- (ValorUsuario, o Descripcion en Bancos) o el codigo mismo; NULL si no esta en la lista.
CREATE OR REPLACE FUNCTION fn_CodigoValorLista(pListado text, pTexto text)
RETURNS varchar
LANGUAGE sql STABLE
AS $$
    SELECT v.ValorCampo
      FROM ValoresListas v
     WHERE upper(v.Listado) = upper(pListado)
       AND fn_TextoComparable(pTexto) <> ''
       AND (fn_TextoComparable(v.ValorUsuario) = fn_TextoComparable(pTexto)
            OR fn_TextoComparable(v.Descripcion) = fn_TextoComparable(pTexto)
            OR upper(v.ValorCampo) = upper(btrim(pTexto)))
     ORDER BY CASE WHEN fn_TextoComparable(v.ValorUsuario) = fn_TextoComparable(pTexto) THEN 0
                   WHEN fn_TextoComparable(v.Descripcion) = fn_TextoComparable(pTexto) THEN 1
                   ELSE 2 END
     LIMIT 1;
$$;

-- Guarda un empleado (alta o cambio) con los datos que manda el programa. Busca al empleado por
-- su codigo (si pPorCodigo), por la CURP, o por nombre y fecha de nacimiento cuando no hay CURP.
-- Los textos de las listas se vuelven codigos (ValoresListas), los nombres de departamento,
-- puesto, turno y periodo se vuelven ids, la CURP y el RFC se parten en sus columnas. Un dato en
-- NULL conserva el valor guardado. Devuelve CodigoEmpleado e IdEmpleado.
CREATE OR REPLACE FUNCTION fn_EmpleadoGuarda(
    pPorCodigo boolean, pCodigoEmpleado varchar,
    pNombre varchar, pApellidoPaterno varchar, pApellidoMaterno varchar,
    pNumeroSeguroSocial varchar, pUMF integer, pEstadoCivil varchar, pFechaNacimiento timestamp,
    pSexo varchar, pEntidadFederativa varchar, pLugarNacimiento varchar, pRFC varchar,
    pCURP varchar, pTelefono varchar, pCorreoElectronico varchar, pCodigoPostal integer,
    pCalle varchar, pNumero varchar, pInterior varchar, pColonia varchar, pCiudad varchar,
    pPoblacion varchar, pEstado varchar, pFechaAlta timestamp, pTipoContrato varchar,
    pTipoEmpleado varchar, pClaveEmpresa varchar, pDepartamento varchar, pPuesto varchar,
    pTurno varchar, pTipoRegimen varchar, pPeriodo varchar, pSueldoDiario double precision,
    pBaseCotizacionIMSS varchar, pBasePago varchar, pZonaSalario varchar, pFormaPago varchar,
    pBancoPagoElectronico varchar, pSucursalPagoElectronico varchar,
    pCuentaPagoElectronico varchar, pClabeInterbancaria varchar)
RETURNS TABLE ("CodigoEmpleado" varchar, "IdEmpleado" integer)
LANGUAGE plpgsql
AS $$
DECLARE
    vCurp        text := upper(btrim(COALESCE(pCURP, '')));
    vRfc         text := upper(btrim(COALESCE(pRFC, '')));
    vCurpI       varchar(4) := '';
    vCurpF       varchar(8) := '';
    vRfcI        varchar(4) := '';
    vHomoclave   varchar(3) := '';
    vNacimiento  timestamp := pFechaNacimiento;
    vId          integer;
    vNuevo       boolean;
    vIdDepto     integer;
    vIdPuesto    integer;
    vIdTurno     integer;
    vIdPeriodo   integer;
    vEntidad     varchar(50);
    vEstado      varchar(50);
    vSexo        varchar(1);
    vRegimen     integer;
    vNombreLargo varchar(120);
    vDireccion   varchar(60);
    vCodigo      varchar(30);
BEGIN
    -- CURP: 4 letras + aaMMdd + 8 caracteres; la posicion 17 es digito antes del 2000.
    IF length(vCurp) >= 10 THEN
        vCurpI := substr(vCurp, 1, 4);
        vCurpF := substr(vCurp, 11, 8);
        IF (vNacimiento IS NULL OR vNacimiento < TIMESTAMP '1900-01-02')
           AND substr(vCurp, 5, 6) ~ '^[0-9]{6}$' THEN
            BEGIN
                vNacimiento := make_date(
                    CASE WHEN substr(vCurp, 17, 1) ~ '[A-Z]' THEN 2000 ELSE 1900 END
                        + substr(vCurp, 5, 2)::integer,
                    substr(vCurp, 7, 2)::integer, substr(vCurp, 9, 2)::integer);
            EXCEPTION WHEN others THEN
                vNacimiento := NULL;
            END;
        END IF;
    END IF;
    IF vNacimiento < TIMESTAMP '1900-01-02' THEN
        vNacimiento := NULL;
    END IF;

    -- RFC completo (4 letras + aaMMdd + homoclave) o solo la homoclave.
    IF length(vRfc) >= 10 THEN
        vRfcI := substr(vRfc, 1, 4);
        vHomoclave := substr(vRfc, 11, 3);
    ELSIF length(vRfc) BETWEEN 1 AND 3 THEN
        vRfcI := vCurpI;
        vHomoclave := vRfc;
    END IF;

    -- El empleado que ya existe.
    IF pPorCodigo AND fn_TextoNumerico(pCodigoEmpleado) IS NOT NULL THEN
        SELECT e.idempleado INTO vId
          FROM Empleados e
         WHERE fn_TextoNumerico(e.codigoempleado) = fn_TextoNumerico(pCodigoEmpleado)
         ORDER BY (e.estadoempleado <> 'B') DESC, e.idempleado DESC
         LIMIT 1;
    END IF;
    IF vId IS NULL AND vCurpI <> '' THEN
        SELECT e.idempleado INTO vId
          FROM Empleados e
         WHERE upper(e.curpi) = vCurpI AND upper(e.curpf) = vCurpF
         ORDER BY (to_char(e.fechanacimiento, 'YYMMDD') = substr(vCurp, 5, 6)) DESC,
                  (e.estadoempleado <> 'B') DESC, e.idempleado DESC
         LIMIT 1;
    END IF;
    IF vId IS NULL AND vCurpI = '' AND fn_TextoComparable(pNombre) <> '' THEN
        SELECT e.idempleado INTO vId
          FROM Empleados e
         WHERE fn_TextoComparable(e.nombre) = fn_TextoComparable(pNombre)
           AND fn_TextoComparable(e.apellidopaterno) = fn_TextoComparable(pApellidoPaterno)
           AND fn_TextoComparable(e.apellidomaterno) = fn_TextoComparable(pApellidoMaterno)
           AND (vNacimiento IS NULL OR e.fechanacimiento::date = vNacimiento::date)
         ORDER BY (e.estadoempleado <> 'B') DESC, e.idempleado DESC
         LIMIT 1;
    END IF;
    vNuevo := vId IS NULL;

    -- Catalogos por nombre; un alta sin departamento o puesto queda en (NINGUNO).
    IF vNuevo OR pDepartamento IS NOT NULL THEN
        SELECT d.IdDepartamento INTO vIdDepto
          FROM Departamentos d
         WHERE fn_TextoComparable(d.Descripcion) IN (fn_TextoComparable(pDepartamento), '(NINGUNO)')
         ORDER BY (fn_TextoComparable(d.Descripcion) = fn_TextoComparable(pDepartamento)) DESC,
                  d.IdDepartamento
         LIMIT 1;
        IF vIdDepto IS NULL THEN
            RAISE EXCEPTION 'No existe el departamento "%"', pDepartamento;
        END IF;
    END IF;
    IF vNuevo OR pPuesto IS NOT NULL THEN
        SELECT p.idpuesto INTO vIdPuesto
          FROM Puestos p
         WHERE fn_TextoComparable(p.descripcion) IN (fn_TextoComparable(pPuesto), '(NINGUNO)')
         ORDER BY (fn_TextoComparable(p.descripcion) = fn_TextoComparable(pPuesto)) DESC,
                  p.idpuesto
         LIMIT 1;
        IF vIdPuesto IS NULL THEN
            RAISE EXCEPTION 'No existe el puesto "%"', pPuesto;
        END IF;
    END IF;
    SELECT t.idturno INTO vIdTurno
      FROM Turnos t
     WHERE fn_TextoComparable(t.Descripcion) =
           fn_TextoComparable(COALESCE(pTurno, CASE WHEN vNuevo THEN 'MIXTO' END))
     ORDER BY t.idturno LIMIT 1;
    SELECT t.idtipoperiodo INTO vIdPeriodo
      FROM TipoPeriodos t
     WHERE fn_TextoComparable(t.NombreTipoPeriodo) =
           fn_TextoComparable(COALESCE(pPeriodo, CASE WHEN vNuevo THEN 'SEMANAL' END))
     ORDER BY t.idtipoperiodo LIMIT 1;

    -- Entidad de nacimiento: clave de la CURP (por nombre del estado, por clave o de la CURP).
    IF pEntidadFederativa IS NOT NULL OR vNuevo THEN
        SELECT f.ClaveEstadoCurp INTO vEntidad
          FROM EntidadesFederativas f
         WHERE upper(f.ClaveEstadoCurp) = upper(btrim(pEntidadFederativa))
            OR fn_TextoComparable(f.Estado) = fn_TextoComparable(pEntidadFederativa)
         LIMIT 1;
        IF vEntidad IS NULL THEN
            vEntidad := CASE WHEN length(vCurp) = 18 THEN substr(vCurp, 12, 2)
                             ELSE left(COALESCE(pEntidadFederativa, ''), 50) END;
        END IF;
    END IF;

    -- Estado del domicilio: clave de tres letras.
    IF pEstado IS NOT NULL OR vNuevo THEN
        SELECT f.ClaveEstado2 INTO vEstado
          FROM EntidadesFederativas f
         WHERE upper(f.ClaveEstado2) = upper(btrim(pEstado))
            OR fn_TextoComparable(f.Estado) = fn_TextoComparable(pEstado)
         LIMIT 1;
        vEstado := COALESCE(vEstado, left(COALESCE(pEstado, ''), 50));
    END IF;

    IF pSexo IS NOT NULL OR vNuevo THEN
        vSexo := COALESCE(fn_CodigoValorLista('Sexo', pSexo),
                          CASE WHEN left(fn_TextoComparable(pSexo), 1) IN ('M', 'F')
                                    AND fn_TextoComparable(pSexo) <> 'NO INDICADO'
                               THEN left(fn_TextoComparable(pSexo), 1) END,
                          '');
    END IF;
    vRegimen := fn_TextoNumerico(fn_CodigoValorLista('RegimenFiscal', pTipoRegimen))::integer;

    vNombreLargo := left(regexp_replace(btrim(concat_ws(' ', pApellidoPaterno, pApellidoMaterno, pNombre)),
                                        '\s+', ' ', 'g'), 120);
    vDireccion := left(btrim(concat_ws(' ', NULLIF(btrim(pCalle), ''), NULLIF(btrim(pNumero), ''),
                                       'Int. ' || NULLIF(btrim(pInterior), ''))), 60);

    IF vNuevo THEN
        vCodigo := NULLIF(btrim(pCodigoEmpleado), '');
        IF vCodigo IS NULL THEN
            SELECT (COALESCE(max(fn_TextoNumerico(e.codigoempleado)), 0) + 1)::text INTO vCodigo
              FROM Empleados e;
        END IF;

        INSERT INTO Empleados (
            codigoempleado, nombre, apellidopaterno, apellidomaterno, nombrelargo,
            fechanacimiento, lugarnacimiento, estadocivil, sexo, curpi, curpf, rfc, homoclave,
            numerosegurosocial, UMF, cuentapagoelectronico, sucursalpagoelectronico,
            bancopagoelectronico, ClabeInterbancaria, estadoempleado, sueldodiario, fechaalta,
            tipocontrato, basecotizacionimss, tipoempleado, basepago, formapago, zonasalario,
            TipoRegimen, telefono, correoelectronico, codigopostal, direccion, poblacion, estado,
            EntidadFederativa, nombrepadre, nombremadre, numeroafore, numerofonacot,
            iddepartamento, idpuesto, idtipoperiodo, idturno, TieneHorario, ClaveEmpresa,
            EnviadoNominas, sUserID)
        VALUES (
            vCodigo, left(COALESCE(pNombre, ''), 40), left(COALESCE(pApellidoPaterno, ''), 40),
            left(COALESCE(pApellidoMaterno, ''), 40), vNombreLargo,
            COALESCE(vNacimiento, TIMESTAMP '1900-01-01'), left(COALESCE(pLugarNacimiento, ''), 40),
            COALESCE(fn_CodigoValorLista('EstadoCivil', pEstadoCivil), ''), vSexo,
            vCurpI, vCurpF, vRfcI, vHomoclave,
            left(COALESCE(pNumeroSeguroSocial, ''), 15), COALESCE(pUMF, 0),
            left(COALESCE(pCuentaPagoElectronico, ''), 20), left(COALESCE(pSucursalPagoElectronico, ''), 50),
            COALESCE(fn_CodigoValorLista('Bancos', pBancoPagoElectronico), ''),
            left(COALESCE(pClabeInterbancaria, ''), 30), 'A', COALESCE(pSueldoDiario, 0),
            COALESCE(CASE WHEN pFechaAlta >= TIMESTAMP '1900-01-02' THEN pFechaAlta END, now()),
            COALESCE(fn_CodigoValorLista('TipoContrato', pTipoContrato), ''),
            COALESCE(fn_CodigoValorLista('BaseCotizacionIMSS', pBaseCotizacionIMSS), ''),
            COALESCE(fn_CodigoValorLista('TipoEmpleado', pTipoEmpleado), ''),
            COALESCE(fn_CodigoValorLista('BasePago', pBasePago), ''),
            COALESCE(fn_CodigoValorLista('FormaPago', pFormaPago), ''),
            COALESCE(fn_CodigoValorLista('ZonaSalario', pZonaSalario), ''),
            vRegimen, left(COALESCE(pTelefono, ''), 20), left(COALESCE(pCorreoElectronico, ''), 60),
            COALESCE(pCodigoPostal, 0), vDireccion, left(COALESCE(pPoblacion, pCiudad, ''), 60),
            vEstado, vEntidad, '', '', '', '',
            vIdDepto, vIdPuesto, vIdPeriodo, vIdTurno, 0, left(COALESCE(pClaveEmpresa, ''), 10),
            0, '0')
        RETURNING idempleado INTO vId;
    ELSE
        UPDATE Empleados e SET
            codigoempleado          = COALESCE(NULLIF(e.codigoempleado, ''), NULLIF(btrim(pCodigoEmpleado), ''), e.codigoempleado),
            nombre                  = COALESCE(left(pNombre, 40), e.nombre),
            apellidopaterno         = COALESCE(left(pApellidoPaterno, 40), e.apellidopaterno),
            apellidomaterno         = COALESCE(left(pApellidoMaterno, 40), e.apellidomaterno),
            nombrelargo             = CASE WHEN pNombre IS NULL AND pApellidoPaterno IS NULL
                                                AND pApellidoMaterno IS NULL
                                           THEN e.nombrelargo ELSE vNombreLargo END,
            fechanacimiento         = COALESCE(vNacimiento, e.fechanacimiento),
            lugarnacimiento         = COALESCE(left(pLugarNacimiento, 40), e.lugarnacimiento),
            estadocivil             = COALESCE(fn_CodigoValorLista('EstadoCivil', pEstadoCivil),
                                               CASE WHEN pEstadoCivil IS NULL THEN e.estadocivil END, ''),
            sexo                    = COALESCE(vSexo, e.sexo),
            curpi                   = CASE WHEN vCurpI <> '' THEN vCurpI ELSE e.curpi END,
            curpf                   = CASE WHEN vCurpI <> '' THEN vCurpF ELSE e.curpf END,
            rfc                     = CASE WHEN vRfcI <> '' THEN vRfcI ELSE e.rfc END,
            homoclave               = CASE WHEN vHomoclave <> '' THEN vHomoclave ELSE e.homoclave END,
            numerosegurosocial      = COALESCE(left(pNumeroSeguroSocial, 15), e.numerosegurosocial),
            UMF                     = COALESCE(pUMF, e.UMF),
            cuentapagoelectronico   = COALESCE(left(pCuentaPagoElectronico, 20), e.cuentapagoelectronico),
            sucursalpagoelectronico = COALESCE(left(pSucursalPagoElectronico, 50), e.sucursalpagoelectronico),
            bancopagoelectronico    = COALESCE(fn_CodigoValorLista('Bancos', pBancoPagoElectronico),
                                               CASE WHEN pBancoPagoElectronico IS NULL THEN e.bancopagoelectronico END, ''),
            ClabeInterbancaria      = COALESCE(left(pClabeInterbancaria, 30), e.ClabeInterbancaria),
            sueldodiario            = COALESCE(pSueldoDiario, e.sueldodiario),
            fechaalta               = COALESCE(CASE WHEN pFechaAlta >= TIMESTAMP '1900-01-02' THEN pFechaAlta END, e.fechaalta),
            tipocontrato            = COALESCE(fn_CodigoValorLista('TipoContrato', pTipoContrato),
                                               CASE WHEN pTipoContrato IS NULL THEN e.tipocontrato END, ''),
            basecotizacionimss      = COALESCE(fn_CodigoValorLista('BaseCotizacionIMSS', pBaseCotizacionIMSS),
                                               CASE WHEN pBaseCotizacionIMSS IS NULL THEN e.basecotizacionimss END, ''),
            tipoempleado            = COALESCE(fn_CodigoValorLista('TipoEmpleado', pTipoEmpleado),
                                               CASE WHEN pTipoEmpleado IS NULL THEN e.tipoempleado END, ''),
            basepago                = COALESCE(fn_CodigoValorLista('BasePago', pBasePago),
                                               CASE WHEN pBasePago IS NULL THEN e.basepago END, ''),
            formapago               = COALESCE(fn_CodigoValorLista('FormaPago', pFormaPago),
                                               CASE WHEN pFormaPago IS NULL THEN e.formapago END, ''),
            zonasalario             = COALESCE(fn_CodigoValorLista('ZonaSalario', pZonaSalario),
                                               CASE WHEN pZonaSalario IS NULL THEN e.zonasalario END, ''),
            TipoRegimen             = CASE WHEN pTipoRegimen IS NULL THEN e.TipoRegimen ELSE vRegimen END,
            telefono                = COALESCE(left(pTelefono, 20), e.telefono),
            correoelectronico       = COALESCE(left(pCorreoElectronico, 60), e.correoelectronico),
            codigopostal            = COALESCE(pCodigoPostal, e.codigopostal),
            direccion               = CASE WHEN pCalle IS NULL AND pNumero IS NULL AND pInterior IS NULL
                                           THEN e.direccion ELSE vDireccion END,
            poblacion               = COALESCE(left(pPoblacion, 60), e.poblacion),
            estado                  = COALESCE(vEstado, e.estado),
            EntidadFederativa       = COALESCE(vEntidad, e.EntidadFederativa),
            iddepartamento          = COALESCE(vIdDepto, e.iddepartamento),
            idpuesto                = COALESCE(vIdPuesto, e.idpuesto),
            idtipoperiodo           = CASE WHEN pPeriodo IS NULL THEN e.idtipoperiodo ELSE vIdPeriodo END,
            idturno                 = CASE WHEN pTurno IS NULL THEN e.idturno ELSE vIdTurno END,
            ClaveEmpresa            = COALESCE(left(pClaveEmpresa, 10), e.ClaveEmpresa)
         WHERE e.idempleado = vId;
    END IF;

    -- Domicilio.
    INSERT INTO EmpleadosDirecciones AS d
        (idempleado, calle, Numero, Interior, Colonia, Ciudad, Municipio, Estado, CodigoPostal)
    VALUES
        (vId, left(COALESCE(pCalle, ''), 60), left(COALESCE(pNumero, ''), 10),
         left(COALESCE(pInterior, ''), 10), left(COALESCE(pColonia, ''), 50),
         left(COALESCE(pCiudad, ''), 50), left(COALESCE(pPoblacion, pCiudad, ''), 60),
         left(COALESCE(pEstado, ''), 50), COALESCE(pCodigoPostal, 0))
    ON CONFLICT (idempleado) DO UPDATE SET
        calle        = COALESCE(left(pCalle, 60), d.calle),
        Numero       = COALESCE(left(pNumero, 10), d.Numero),
        Interior     = COALESCE(left(pInterior, 10), d.Interior),
        Colonia      = COALESCE(left(pColonia, 50), d.Colonia),
        Ciudad       = COALESCE(left(pCiudad, 50), d.Ciudad),
        Municipio    = COALESCE(left(pPoblacion, 60), d.Municipio),
        Estado       = COALESCE(left(pEstado, 50), d.Estado),
        CodigoPostal = COALESCE(pCodigoPostal, d.CodigoPostal);

    RETURN QUERY
        SELECT e.codigoempleado::varchar, e.idempleado
          FROM Empleados e
         WHERE e.idempleado = vId;
END;
$$;

-- sp_EmpleadosInsertar: alta o cambio de un empleado desde su ficha (no se manda el id: el
-- empleado se reconoce por la CURP). Devuelve CodigoEmpleado e IdEmpleado.
CREATE OR REPLACE FUNCTION sp_EmpleadosInsertar(
    nombre varchar DEFAULT NULL, apellidopaterno varchar DEFAULT NULL,
    apellidomaterno varchar DEFAULT NULL, numerosegurosocial varchar DEFAULT NULL,
    umf integer DEFAULT NULL, estadocivil varchar DEFAULT NULL,
    fechanacimiento timestamp DEFAULT NULL, sexo varchar DEFAULT NULL,
    entidadfederativa varchar DEFAULT NULL, lugarnacimiento varchar DEFAULT NULL,
    rfc varchar DEFAULT NULL, curp varchar DEFAULT NULL, telefono varchar DEFAULT NULL,
    correoelectronico varchar DEFAULT NULL, codigopostal integer DEFAULT NULL,
    calle varchar DEFAULT NULL, numero varchar DEFAULT NULL, interior varchar DEFAULT NULL,
    colonia varchar DEFAULT NULL, ciudad varchar DEFAULT NULL, poblacion varchar DEFAULT NULL,
    estado varchar DEFAULT NULL, fechaalta timestamp DEFAULT NULL,
    tipocontrato varchar DEFAULT NULL, tipoempleado varchar DEFAULT NULL,
    claveempresa varchar DEFAULT NULL, departamento varchar DEFAULT NULL,
    puesto varchar DEFAULT NULL, turno varchar DEFAULT NULL, tiporegimen varchar DEFAULT NULL,
    periodo varchar DEFAULT NULL, sueldodiario double precision DEFAULT NULL,
    basecotizacionimss varchar DEFAULT NULL, basepago varchar DEFAULT NULL,
    zonasalario varchar DEFAULT NULL, formapago varchar DEFAULT NULL,
    bancopagoelectronico varchar DEFAULT NULL, sucursalpagoelectronico varchar DEFAULT NULL,
    cuentapagoelectronico varchar DEFAULT NULL, clabeinterbancaria varchar DEFAULT NULL)
RETURNS TABLE ("CodigoEmpleado" varchar, "IdEmpleado" integer)
LANGUAGE sql
AS $$
    SELECT * FROM fn_EmpleadoGuarda(
        false, NULL, nombre, apellidopaterno, apellidomaterno, numerosegurosocial, umf,
        estadocivil, fechanacimiento, sexo, entidadfederativa, lugarnacimiento, rfc, curp,
        telefono, correoelectronico, codigopostal, calle, numero, interior, colonia, ciudad,
        poblacion, estado, fechaalta, tipocontrato, tipoempleado, claveempresa, departamento,
        puesto, turno, tiporegimen, periodo, sueldodiario, basecotizacionimss, basepago,
        zonasalario, formapago, bancopagoelectronico, sucursalpagoelectronico,
        cuentapagoelectronico, clabeinterbancaria);
$$;

-- sp_EmpleadosInsertar_Importacion: lo mismo para la importacion desde Excel, que trae el codigo
-- del empleado (se busca por el, luego por la CURP) y no manda UMF, poblacion, turno ni periodo.
CREATE OR REPLACE FUNCTION sp_EmpleadosInsertar_Importacion(
    codigoempleado varchar DEFAULT NULL, nombre varchar DEFAULT NULL,
    apellidopaterno varchar DEFAULT NULL, apellidomaterno varchar DEFAULT NULL,
    numerosegurosocial varchar DEFAULT NULL, estadocivil varchar DEFAULT NULL,
    fechanacimiento timestamp DEFAULT NULL, sexo varchar DEFAULT NULL,
    entidadfederativa varchar DEFAULT NULL, lugarnacimiento varchar DEFAULT NULL,
    rfc varchar DEFAULT NULL, curp varchar DEFAULT NULL, telefono varchar DEFAULT NULL,
    correoelectronico varchar DEFAULT NULL, codigopostal integer DEFAULT NULL,
    calle varchar DEFAULT NULL, numero varchar DEFAULT NULL, interior varchar DEFAULT NULL,
    colonia varchar DEFAULT NULL, ciudad varchar DEFAULT NULL, estado varchar DEFAULT NULL,
    fechaalta timestamp DEFAULT NULL, tipocontrato varchar DEFAULT NULL,
    tipoempleado varchar DEFAULT NULL, claveempresa varchar DEFAULT NULL,
    departamento varchar DEFAULT NULL, puesto varchar DEFAULT NULL,
    tiporegimen varchar DEFAULT NULL, sueldodiario double precision DEFAULT NULL,
    basecotizacionimss varchar DEFAULT NULL, basepago varchar DEFAULT NULL,
    zonasalario varchar DEFAULT NULL, formapago varchar DEFAULT NULL,
    bancopagoelectronico varchar DEFAULT NULL, sucursalpagoelectronico varchar DEFAULT NULL,
    cuentapagoelectronico varchar DEFAULT NULL, clabeinterbancaria varchar DEFAULT NULL)
RETURNS TABLE ("CodigoEmpleado" varchar, "IdEmpleado" integer)
LANGUAGE sql
AS $$
    SELECT * FROM fn_EmpleadoGuarda(
        true, codigoempleado, nombre, apellidopaterno, apellidomaterno, numerosegurosocial, NULL,
        estadocivil, fechanacimiento, sexo, entidadfederativa, lugarnacimiento, rfc, curp,
        telefono, correoelectronico, codigopostal, calle, numero, interior, colonia, ciudad,
        NULL, estado, fechaalta, tipocontrato, tipoempleado, claveempresa, departamento,
        puesto, NULL, tiporegimen, NULL, sueldodiario, basecotizacionimss, basepago,
        zonasalario, formapago, bancopagoelectronico, sucursalpagoelectronico,
        cuentapagoelectronico, clabeinterbancaria);
$$;

-- sp_ObtieneEmpleados: trae a Empleados los cambios de la nomina (ctpelletia_del_ba.nom10001).
-- Cada empleado de la nomina se reconoce por idempleadonominas, por su codigo o por la CURP; se
-- actualizan sus datos personales, sueldo, estado (alta, baja, reingreso) y contacto, y los que
-- no existen se dan de alta. El departamento y el puesto de un empleado que ya existe se quedan
-- como estan (se cambian en su expediente, que los escribe en la nomina). Devuelve cuantos
-- empleados agrego y cuantos actualizo.
CREATE OR REPLACE FUNCTION sp_ObtieneEmpleados()
RETURNS TABLE ("Insertados" integer, "Actualizados" integer)
LANGUAGE plpgsql
AS $$
DECLARE
    rNom        record;
    vId         integer;
    vIdDepto    integer;
    vIdPuesto   integer;
    iInsertados integer := 0;
    iActualizados integer := 0;
BEGIN
    FOR rNom IN SELECT * FROM ctpelletia_del_ba.nom10001 n ORDER BY n.idempleado LOOP
        vId := NULL;
        SELECT e.idempleado INTO vId
          FROM Empleados e
         WHERE e.idempleadonominas = rNom.idempleado
         ORDER BY e.idempleado DESC LIMIT 1;
        IF vId IS NULL AND fn_TextoNumerico(rNom.codigoempleado) IS NOT NULL THEN
            SELECT e.idempleado INTO vId
              FROM Empleados e
             WHERE fn_TextoNumerico(e.codigoempleado) = fn_TextoNumerico(rNom.codigoempleado)
               AND e.idempleadonominas IS NULL
             ORDER BY e.idempleado DESC LIMIT 1;
        END IF;
        IF vId IS NULL AND COALESCE(rNom.curpi, '') <> '' THEN
            SELECT e.idempleado INTO vId
              FROM Empleados e
             WHERE upper(e.curpi) = upper(rNom.curpi) AND upper(e.curpf) = upper(rNom.curpf)
               AND e.idempleadonominas IS NULL
             ORDER BY e.idempleado DESC LIMIT 1;
        END IF;

        IF vId IS NULL THEN
            SELECT d.IdDepartamento INTO vIdDepto
              FROM Departamentos d
             WHERE d.iddepartamentoNominas = rNom.iddepartamento
                OR d.IdDepartamento = rNom.iddepartamento
                OR d.Descripcion = '(NINGUNO)'
             ORDER BY (d.iddepartamentoNominas = rNom.iddepartamento) DESC NULLS LAST,
                      (d.IdDepartamento = rNom.iddepartamento) DESC NULLS LAST
             LIMIT 1;
            SELECT p.idpuesto INTO vIdPuesto
              FROM Puestos p
             WHERE p.idpuesto = rNom.idpuesto OR p.descripcion = '(NINGUNO)'
             ORDER BY (p.idpuesto = rNom.idpuesto) DESC NULLS LAST
             LIMIT 1;

            INSERT INTO Empleados (
                idempleadonominas, codigoempleado, nombre, apellidopaterno, apellidomaterno,
                nombrelargo, fechanacimiento, lugarnacimiento, estadocivil, sexo, curpi, curpf,
                rfc, homoclave, numerosegurosocial, UMF, cuentapagoelectronico,
                sucursalpagoelectronico, bancopagoelectronico, ClabeInterbancaria,
                estadoempleado, sueldodiario, fechaalta, FechaBaja, tipocontrato,
                basecotizacionimss, tipoempleado, basepago, formapago, zonasalario, telefono,
                correoelectronico, codigopostal, direccion, poblacion, estado, EntidadFederativa,
                nombrepadre, nombremadre, numeroafore, numerofonacot, iddepartamento, idpuesto,
                idtipoperiodo, idturno, TieneHorario, ClaveEmpresa, EnviadoNominas, sUserID)
            VALUES (
                rNom.idempleado, COALESCE(rNom.codigoempleado, rNom.idempleado::text),
                COALESCE(rNom.nombre, ''), COALESCE(rNom.apellidopaterno, ''),
                COALESCE(rNom.apellidomaterno, ''),
                COALESCE(rNom.nombrelargo, left(concat_ws(' ', rNom.apellidopaterno, rNom.apellidomaterno, rNom.nombre), 120)),
                COALESCE(rNom.fechanacimiento, TIMESTAMP '1900-01-01'), '', '',
                COALESCE(rNom.sexo, ''), COALESCE(rNom.curpi, ''), COALESCE(rNom.curpf, ''),
                COALESCE(rNom.rfc, ''), COALESCE(rNom.homoclave, ''),
                COALESCE(rNom.numerosegurosocial, ''), 0, '', '', '', '',
                COALESCE(rNom.estadoempleado, 'A'), COALESCE(rNom.sueldodiario, 0),
                COALESCE(rNom.fechaalta, now()), rNom.fechabaja, '', '', '', '', '', '',
                COALESCE(rNom.telefono, ''), COALESCE(rNom.correolectronico, ''), 0, '', '', '',
                '', '', '', '', '', vIdDepto, vIdPuesto,
                (SELECT t.idtipoperiodo FROM TipoPeriodos t WHERE t.NombreTipoPeriodo = 'SEMANAL' LIMIT 1),
                (SELECT t.idturno FROM Turnos t WHERE t.Descripcion = 'MIXTO' LIMIT 1),
                0, '', 0, '0');
            iInsertados := iInsertados + 1;
        ELSE
            UPDATE Empleados e SET
                idempleadonominas  = rNom.idempleado,
                codigoempleado     = COALESCE(rNom.codigoempleado, e.codigoempleado),
                nombre             = COALESCE(rNom.nombre, e.nombre),
                apellidopaterno    = COALESCE(rNom.apellidopaterno, e.apellidopaterno),
                apellidomaterno    = COALESCE(rNom.apellidomaterno, e.apellidomaterno),
                nombrelargo        = COALESCE(rNom.nombrelargo, e.nombrelargo),
                fechanacimiento    = COALESCE(rNom.fechanacimiento, e.fechanacimiento),
                sexo               = COALESCE(rNom.sexo, e.sexo),
                curpi              = COALESCE(rNom.curpi, e.curpi),
                curpf              = COALESCE(rNom.curpf, e.curpf),
                rfc                = COALESCE(rNom.rfc, e.rfc),
                homoclave          = COALESCE(rNom.homoclave, e.homoclave),
                numerosegurosocial = COALESCE(rNom.numerosegurosocial, e.numerosegurosocial),
                fechaalta          = COALESCE(rNom.fechaalta, e.fechaalta),
                FechaBaja          = rNom.fechabaja,
                FechaReingreso     = CASE WHEN rNom.estadoempleado = 'R' AND e.estadoempleado = 'B'
                                          THEN COALESCE(rNom.fechaalta, now()) ELSE e.FechaReingreso END,
                estadoempleado     = COALESCE(rNom.estadoempleado, e.estadoempleado),
                sueldodiario       = COALESCE(rNom.sueldodiario, e.sueldodiario),
                correoelectronico  = COALESCE(rNom.correolectronico, e.correoelectronico),
                telefono           = COALESCE(rNom.telefono, e.telefono)
             WHERE e.idempleado = vId;
            iActualizados := iActualizados + 1;
        END IF;
    END LOOP;

    RETURN QUERY SELECT iInsertados, iActualizados;
END;
$$;

-- sp_InsertaDocumento: guarda un archivo del expediente del empleado; si ya hay uno con la misma
-- descripcion y extension lo reemplaza (el programa ya pregunto si se reemplaza).
CREATE OR REPLACE FUNCTION sp_InsertaDocumento(
    IdEmpleado integer, Documento bytea, Extension varchar DEFAULT '', Descripcion varchar DEFAULT '')
RETURNS void
LANGUAGE plpgsql
AS $$
DECLARE
    iEmpleado    integer := sp_InsertaDocumento.IdEmpleado;
    bDocumento   bytea   := sp_InsertaDocumento.Documento;
    sExtension   varchar := left(COALESCE(sp_InsertaDocumento.Extension, ''), 10);
    sDescripcion varchar := left(COALESCE(sp_InsertaDocumento.Descripcion, ''), 150);
BEGIN
    UPDATE ArchivoEmpleados a
       SET Documento = bDocumento
     WHERE a.IdEmpleado = iEmpleado
       AND a.Descripcion = sDescripcion
       AND lower(a.Extension) = lower(sExtension);
    IF NOT FOUND THEN
        INSERT INTO ArchivoEmpleados (IdEmpleado, Documento, Extension, Descripcion)
        VALUES (iEmpleado, bDocumento, sExtension, sDescripcion);
    END IF;
END;
$$;
