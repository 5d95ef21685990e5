-- Base de datos AdminNET (PostgreSQL 15): vistas.
-- Las columnas que llenan tablas tipadas del DataSet respetan sus tipos y longitudes: entero
-- integer (no bigint), TimeSpan time, DateTime timestamp/date, textos no mas largos que MaxLength.
-- vListaAsistencia depende de fn_ObtieneTablaAsistencia y esta con ella en 1x_*.
-- Los nombres de dia siguen DiaSemana/NombreDia: 1 Lunes ... 6 Sabado, 7 Domingo.

-- ============================================================================================
-- Empleados y catalogos
-- ============================================================================================

-- Codigo -> texto de las listas de empleados; 'Entidades' sale de EntidadesFederativas.
CREATE VIEW ListaCamposEmpleados AS
SELECT Listado, ValorCampo, ValorUsuario
  FROM ValoresListas
UNION ALL
SELECT 'Entidades', ClaveEstadoCurp, Estado
  FROM EntidadesFederativas;

-- Una fila por departamento con su gerente, su reloj y las cifras del personal activo.
-- No hay sueldo variable: las columnas "Variable" son 0 y los totales son los del sueldo diario.
-- PromNoMax: personal activo que gana menos que el sueldo maximo del departamento.
-- Opciones es la columna de botones de la rejilla (sin valor).
CREATE VIEW vDepartamentos AS
SELECT d.IdDepartamento                                   AS iddepartamento,
       d.NumeroDepartamento                               AS numerodepartamento,
       d.Descripcion                                      AS Departamento,
       g.nombrelargo                                      AS Gerente,
       r.Descripcion                                      AS Reloj,
       coalesce(s.Personal, 0)                            AS Personal,
       coalesce(s.Total, 0)::double precision             AS TotalSueldoDiario,
       0::double precision                                AS TotalSueldoVariable,
       coalesce(s.Total, 0)::double precision             AS TotalSueldo,
       coalesce(s.Promedio, 0)::double precision          AS SueldoPromDiario,
       0::double precision                                AS SueldoPromVariable,
       coalesce(s.Promedio, 0)::double precision          AS SueldoProm,
       coalesce(s.Maximo, 0)::double precision            AS SueldoMax,
       coalesce(s.Minimo, 0)::double precision            AS SueldoMin,
       coalesce(s.PromNoMax, 0)                           AS PromNoMax,
       NULL::integer                                      AS Opciones
  FROM Departamentos d
  LEFT JOIN Empleados g ON g.idempleado = d.IdEmpleado
  LEFT JOIN RelojesChecadores r ON r.IdReloj = d.IdReloj
  LEFT JOIN (SELECT e.iddepartamento,
                    count(*)::integer                 AS Personal,
                    sum(coalesce(e.sueldodiario, 0))  AS Total,
                    avg(coalesce(e.sueldodiario, 0))  AS Promedio,
                    max(coalesce(e.sueldodiario, 0))  AS Maximo,
                    min(coalesce(e.sueldodiario, 0))  AS Minimo,
                    (count(*) - count(*) FILTER (WHERE coalesce(e.sueldodiario, 0) =
                        (SELECT max(coalesce(x.sueldodiario, 0)) FROM Empleados x
                          WHERE x.iddepartamento = e.iddepartamento AND x.estadoempleado <> 'B')))::integer AS PromNoMax
               FROM Empleados e
              WHERE e.estadoempleado <> 'B'
              GROUP BY e.iddepartamento) s ON s.iddepartamento = d.IdDepartamento;

-- Estados por su clave de tres letras (Empleados.estado).
CREATE VIEW vEstados AS
SELECT Estado, ClaveEstado2, ClaveEstado, ClaveEstadoCurp
  FROM EntidadesFederativas;

-- Pares municipio y estado de los codigos postales.
CREATE VIEW vMunicipios AS
SELECT DISTINCT municipio AS Municipio, estado AS Estado
  FROM CodigosPostales
 WHERE municipio IS NOT NULL;

-- Documentos del expediente sin el contenido.
CREATE VIEW vArchivoEmpleados AS
SELECT IdArchivo, IdEmpleado, Extension, Descripcion
  FROM ArchivoEmpleados;

-- ============================================================================================
-- Usuarios
-- ============================================================================================

CREATE VIEW UsuariosPerfiles AS
SELECT Usuario,
       (CASE Perfil WHEN 1 THEN 'Administrador' WHEN 2 THEN 'Gerente'
                    WHEN 3 THEN 'Nóminas' ELSE 'Supervisor' END)::varchar(13) AS Perfil
  FROM Usuarios;

-- clave: el codigo del empleado del usuario.
CREATE VIEW vUsuarios AS
SELECT d.Descripcion                        AS Departamento,
       e.nombrelargo                        AS Empleado,
       u.Usuario,
       u.ClaveAcceso,
       left(e.codigoempleado, 20)::varchar(20) AS clave
  FROM Usuarios u
  LEFT JOIN Empleados e ON e.idempleado = u.IdEmpleado
  LEFT JOIN Departamentos d ON d.IdDepartamento = e.iddepartamento;

-- ============================================================================================
-- Relojes
-- ============================================================================================

-- Usuarios de los relojes con el empleado que tiene ese numero (Empleados.sUserID).
CREATE VIEW vUsuariosHuellas AS
SELECT h.IdUsuario,
       h.UserID,
       h.Nombre,
       (CASE WHEN h.FP IS NULL THEN 'Sin huella'
             ELSE 'Huella dedo ' || h.FingerIndex END)::varchar(20) AS Huella,
       e.nombrelargo                                              AS Empleado,
       e.estadoempleado
  FROM UsuariosHuellas h
  LEFT JOIN Empleados e ON e.sUserID = h.UserID;

-- Un renglon por numero de usuario de reloj: nombre, cuantas huellas tiene, si tiene rostro
-- (ControlRostros cargado en algun reloj) y el reloj de donde se tomo.
CREATE VIEW vUsuariosRelojes AS
SELECT h.UserID::integer                                             AS ClaveReloj,
       max(h.Nombre)::varchar(100)                                   AS Nombre,
       (CASE count(h.FP) WHEN 0 THEN 'Sin huellas'
                         WHEN 1 THEN '1 huella'
                         ELSE count(h.FP) || ' huellas' END)::varchar(20) AS NomHuella,
       (CASE WHEN count(h.FP) > 0 THEN 1 ELSE 0 END)                 AS TieneHuella,
       (CASE WHEN EXISTS (SELECT 1 FROM ControlRostros c
                           WHERE c.Estatus = 1
                             AND c.IdUsuario IN (SELECT x.IdUsuario FROM UsuariosHuellas x
                                                  WHERE x.UserID = h.UserID))
             THEN 1 ELSE 0 END)                                      AS TieneRostro,
       max(r.Descripcion)::varchar(20)                               AS RelojOrigen
  FROM UsuariosHuellas h
  LEFT JOIN RelojesChecadores r ON r.IdReloj = h.IdRelojOrigen
 WHERE h.UserID ~ '^[0-9]{1,9}$'
 GROUP BY h.UserID;

-- Empleados activos sin huella registrada para su numero de reloj.
CREATE VIEW vEmpleadosSinHuella AS
SELECT e.iddepartamento, e.nombrelargo, e.idempleado
  FROM Empleados e
 WHERE e.estadoempleado <> 'B'
   AND NOT EXISTS (SELECT 1 FROM UsuariosHuellas h
                    WHERE h.UserID = e.sUserID AND h.FP IS NOT NULL);

-- ============================================================================================
-- Horarios
-- ============================================================================================

-- Catalogo de horarios: Editado 1 marca los renglones guardados (NULL = renglon nuevo en la
-- rejilla); Tiempo en horas; Asignaciones = dias de asignaciones que lo usan; las horas como
-- fecha-hora del 1900-01-01.
CREATE VIEW vListaHorarios AS
SELECT l.IdHorario,
       1                                                             AS Editado,
       l.CodigoHorario,
       l.Descripcion,
       (CASE l.TipoHorario WHEN 1 THEN 'Labores' ELSE 'Alimentos' END)::varchar(9) AS TipoHorario,
       round(coalesce(l.TiempoTotal,
                      extract(epoch FROM (l.HoraFinal - l.HoraInicial))::integer / 60)::numeric / 60, 2) AS Tiempo,
       (SELECT count(*) FROM HorariosDefinicion d WHERE d.IdHorario = l.IdHorario)::integer AS Asignaciones,
       (DATE '1900-01-01' + l.HoraInicial)::timestamp                AS HoraInicial,
       (DATE '1900-01-01' + l.HoraFinal)::timestamp                  AS HoraFinal
  FROM HorariosListado l;

-- Horarios de las asignaciones activas, dia por dia (detalle de la plantilla).
CREATE VIEW vHorariosAsignados AS
SELECT a.IdEmpleado,
       l.CodigoHorario,
       (CASE d.DiaSemana WHEN 1 THEN 'Lunes' WHEN 2 THEN 'Martes' WHEN 3 THEN 'Miércoles'
                         WHEN 4 THEN 'Jueves' WHEN 5 THEN 'Viernes' WHEN 6 THEN 'Sábado'
                         ELSE 'Domingo' END)::varchar(10)             AS Dia,
       (CASE l.TipoHorario WHEN 1 THEN 'Labores' ELSE 'Alimentos' END)::varchar(9) AS Tipo,
       l.HoraInicial,
       l.HoraFinal,
       d.DiaSemana
  FROM HorariosAsignacion a
  JOIN HorariosDefinicion d ON d.IdHorarioAsignacion = a.IdHorarioAsignacion
  JOIN HorariosListado l ON l.IdHorario = d.IdHorario
 WHERE a.Estatus = 1;

-- Un renglon por asignacion y dia con el horario de labores y el de alimentos del dia.
-- Horas enteras como DATEDIFF(hour): diferencia de las horas de reloj. Sin alimentos las horas
-- quedan en 00:00. Se consulta con select *: no agregar columnas.
CREATE VIEW vDetalleAsignaciones AS
SELECT x.IdHorarioAsignacion,
       x.IdEmpleado,
       x.Dia,
       (CASE x.Dia WHEN 1 THEN 'Lunes' WHEN 2 THEN 'Martes' WHEN 3 THEN 'Miércoles'
                   WHEN 4 THEN 'Jueves' WHEN 5 THEN 'Viernes' WHEN 6 THEN 'Sábado'
                   ELSE 'Domingo' END)::varchar(10)                   AS DiaSemana,
       x.HoraInicial,
       x.HoraFinal,
       (extract(hour FROM x.HoraFinal) - extract(hour FROM x.HoraInicial))::integer AS HorasJornada,
       x.HoraInicialAlimentos,
       x.HoraFinalAlimentos,
       (extract(hour FROM x.HoraFinalAlimentos) - extract(hour FROM x.HoraInicialAlimentos))::integer AS HorasAlimentos,
       ((extract(hour FROM x.HoraFinal) - extract(hour FROM x.HoraInicial))
        - (extract(hour FROM x.HoraFinalAlimentos) - extract(hour FROM x.HoraInicialAlimentos)))::integer AS HorasEfectivas
  FROM (SELECT a.IdHorarioAsignacion,
               a.IdEmpleado,
               d.DiaSemana AS Dia,
               coalesce(max(l.HoraInicial) FILTER (WHERE l.TipoHorario = 1), TIME '00:00') AS HoraInicial,
               coalesce(max(l.HoraFinal)   FILTER (WHERE l.TipoHorario = 1), TIME '00:00') AS HoraFinal,
               coalesce(max(l.HoraInicial) FILTER (WHERE l.TipoHorario = 2), TIME '00:00') AS HoraInicialAlimentos,
               coalesce(max(l.HoraFinal)   FILTER (WHERE l.TipoHorario = 2), TIME '00:00') AS HoraFinalAlimentos
          FROM HorariosAsignacion a
          JOIN HorariosDefinicion d ON d.IdHorarioAsignacion = a.IdHorarioAsignacion
          JOIN HorariosListado l ON l.IdHorario = d.IdHorario
         GROUP BY a.IdHorarioAsignacion, a.IdEmpleado, d.DiaSemana) x;

-- ============================================================================================
-- Lista de asistencia e incidencias
-- ============================================================================================

-- La lista con las horas como texto hh:mm:ss.
CREATE VIEW vListaAsitenciaDetalle AS
SELECT IdEmpleado                                             AS idempleado,
       Fecha,
       to_char(HoraInicial_LaboresFija, 'HH24:MI:SS')::varchar(8)    AS HoraInicial_LaboresFija,
       to_char(HoraInicial_ComidaFija, 'HH24:MI:SS')::varchar(8)     AS HoraInicial_ComidaFija,
       to_char(HoraFinal_ComidaFija, 'HH24:MI:SS')::varchar(8)       AS HoraFinal_ComidaFija,
       to_char(HoraFinal_LaboresFija, 'HH24:MI:SS')::varchar(8)      AS HoraFinal_LaboresFija,
       to_char(HoraInicial_LaboresMarcada, 'HH24:MI:SS')::varchar(8) AS HoraInicial_LaboresMarcada,
       to_char(HoraInicial_ComidaMarcada, 'HH24:MI:SS')::varchar(8)  AS HoraInicial_ComidaMarcada,
       to_char(HoraFinal_ComidaMarcada, 'HH24:MI:SS')::varchar(8)    AS HoraFinal_ComidaMarcada,
       to_char(HoraFinal_LaboresMarcada, 'HH24:MI:SS')::varchar(8)   AS HoraFinal_LaboresMarcada,
       MinutosLaboresFijo,
       MinutosLaboresMarcado,
       MinutosLaboresDiferencia,
       HoraInicial_LaboresDiferencia,
       MinutosRetardo,
       TiempoExtra,
       coalesce(MotivoAusencia, 'N')::varchar(1)                     AS MotivoAusencia,
       TipoIncidente
  FROM ListaAsistencia;

-- Las checadas de cada dia del empleado con un estado corto (Falta y Retardo se colorean).
CREATE VIEW vChecadasDetalle AS
SELECT l.IdEmpleado AS idempleado,
       l.Fecha      AS fecha,
       l.HoraInicial_LaboresMarcada,
       l.HoraInicial_ComidaMarcada,
       l.HoraFinal_ComidaMarcada,
       l.HoraFinal_LaboresMarcada,
       (CASE WHEN l.MotivoAusencia = 'V' THEN 'Vacaciones'
             WHEN l.MotivoAusencia = 'I' THEN 'Incapacidad'
             WHEN l.MotivoAusencia = 'D' THEN 'Descanso'
             WHEN l.MotivoAusencia = 'P' THEN 'Permiso'
             WHEN l.MotivoAusencia = 'Z' THEN 'Sin horario'
             WHEN l.MotivoAusencia = 'X' THEN 'Sin usuario'
             WHEN l.MotivoAusencia = 'C' THEN 'Sanción'
             WHEN l.TipoIncidente = 0 THEN 'Asistencia'
             WHEN l.TipoIncidente = 1 THEN 'Retardo'
             WHEN l.TipoIncidente = 2 THEN 'Falta'
             WHEN l.TipoIncidente = 3 THEN 'H. Extra'
             ELSE 'Aviso' END)::varchar(11) AS Tipo
  FROM ListaAsistencia l;

-- Retardos y faltas de hoy del personal activo. Acciones es la columna de botones.
CREATE VIEW vIncidentesDia AS
SELECT e.iddepartamento,
       e.nombrelargo,
       (CASE l.TipoIncidente WHEN 1 THEN 'Retardo' ELSE 'Falta' END)::varchar(7) AS Tipo,
       0 AS Acciones,
       l.IdEmpleado AS idempleado
  FROM ListaAsistencia l
  JOIN Empleados e ON e.idempleado = l.IdEmpleado
 WHERE l.Fecha = current_date
   AND l.TipoIncidente IN (1, 2)
   AND e.estadoempleado <> 'B';

-- Solicitudes de autorizacion pendientes.
CREATE VIEW vAutorizacionesPendientes AS
SELECT IdAuth, IdEmpleado, IdGerente, IdPermiso, Fecha, FechaRegistro, TipoMovimiento, ObsGerente
  FROM IncidentesAutorizaciones
 WHERE Estatus = 0;

-- Solicitudes pendientes con empleado, sucursal y quien las pidio; Autorizar y Rechazar son
-- las columnas de botones (0). TipoMovimiento 2 es descanso; 1 y 3 son permisos.
CREATE VIEW Autorizaciones AS
SELECT i.IdAuth,
       i.FechaRegistro,
       i.Fecha                                                   AS FechaIncidencia,
       e.nombrelargo                                             AS Empleado,
       d.Descripcion                                             AS Sucursal,
       g.nombrelargo                                             AS Gerente,
       (CASE WHEN i.TipoMovimiento = 2 THEN 'Descanso' ELSE 'Permiso' END)::varchar(8) AS Tipo,
       i.ObsGerente,
       0                                                         AS Autorizar,
       0                                                         AS Rechazar
  FROM IncidentesAutorizaciones i
  JOIN Empleados e ON e.idempleado = i.IdEmpleado
  LEFT JOIN Departamentos d ON d.IdDepartamento = e.iddepartamento
  LEFT JOIN Empleados g ON g.idempleado = i.IdGerente
 WHERE i.Estatus = 0;

-- ============================================================================================
-- Tiempo extra y bonos
-- ============================================================================================

CREATE VIEW vTiempoExtra AS
SELECT t.IdHoraExtra,
       d.IdDepartamento,
       d.Descripcion     AS Departamento,
       p.descripcion     AS Puesto,
       e.nombrelargo     AS Nombre,
       e.codigoempleado  AS CodigoEmpleado,
       t.IdEmpleado,
       t.Periodo,
       t.Fecha,
       t.HorasExtraCap,
       t.HorasExtraAuto,
       t.DiferenciaHoras,
       t.MinutosExcluidos,
       t.Observaciones,
       t.Estatus,
       t.Autorizado
  FROM TiempoExtra t
  JOIN Empleados e ON e.idempleado = t.IdEmpleado
  JOIN Departamentos d ON d.IdDepartamento = e.iddepartamento
  JOIN Puestos p ON p.idpuesto = e.idpuesto;

-- Bonos registrados con el monto base del catalogo.
CREATE VIEW vBonosDetalle AS
SELECT e.nombrelargo,
       c.Descripcion,
       b.PorcBono,
       c.Monto      AS MontoBase,
       b.Monto,
       c.EsFijo,
       b.Observaciones,
       e.iddepartamento,
       b.IdEmpleado,
       b.Periodo
  FROM BonosDetalle b
  JOIN BonosCatalogo c ON c.IdBono = b.IdBono
  JOIN Empleados e ON e.idempleado = b.IdEmpleado;

-- Periodos de bonos con el nombre del mes, cuantos bonos se registraron y las horas extra
-- capturadas en ese mes.
CREATE VIEW vBonosPeriodos AS
SELECT p.Periodo::bigint AS Periodo,
       ((ARRAY['Enero','Febrero','Marzo','Abril','Mayo','Junio','Julio','Agosto',
               'Septiembre','Octubre','Noviembre','Diciembre'])[p.Mes])::varchar(15) AS Mes,
       p.Anio,
       (CASE WHEN p.Estatus = 0 THEN 'Abierto' ELSE 'Cerrado' END)::varchar(7) AS Estatus,
       (SELECT count(*) FROM BonosDetalle b WHERE b.Periodo = p.Periodo)::integer AS Bonos,
       (SELECT coalesce(sum(t.HorasExtraCap), 0) FROM TiempoExtra t
         WHERE t.Fecha >= make_date(p.Anio, p.Mes, 1)
           AND t.Fecha < make_date(p.Anio, p.Mes, 1) + INTERVAL '1 month')::integer AS Horas
  FROM BonosPeriodos p;

-- ============================================================================================
-- Tablero de inicio
-- ============================================================================================

-- Personal activo que cumple anios en los proximos 30 dias (hoy incluido); Cumpleanios es la
-- fecha del cumpleanios que viene.
CREATE VIEW vCumpleanios AS
SELECT e.iddepartamento, e.nombrelargo, c.Cumpleanios, e.idempleado
  FROM Empleados e
  CROSS JOIN LATERAL (
        SELECT (CASE WHEN (e.fechanacimiento + make_interval(years => (extract(year FROM current_date)
                                   - extract(year FROM e.fechanacimiento))::integer))::date >= current_date
                     THEN (e.fechanacimiento + make_interval(years => (extract(year FROM current_date)
                                   - extract(year FROM e.fechanacimiento))::integer))::date
                     ELSE (e.fechanacimiento + make_interval(years => (extract(year FROM current_date)
                                   - extract(year FROM e.fechanacimiento))::integer + 1))::date
                END) AS Cumpleanios) c
 WHERE e.estadoempleado <> 'B'
   AND e.fechanacimiento IS NOT NULL
   AND c.Cumpleanios <= current_date + 30;

-- Personal activo con saldo de vacaciones en periodos sin vencer (Estatus 1 vigente, 0 anterior
-- aun sin vencer; 2 vencido).
CREATE VIEW vVacacionesPendientes AS
SELECT e.iddepartamento, e.idempleado, e.nombrelargo, sum(v.SaldoDias)::integer AS SaldoDias
  FROM ControlVacaciones v
  JOIN Empleados e ON e.idempleado = v.IdEmpleado
 WHERE v.Estatus IN (0, 1)
   AND e.estadoempleado <> 'B'
 GROUP BY e.iddepartamento, e.idempleado, e.nombrelargo
HAVING sum(v.SaldoDias) > 0;

-- Periodos sin vencer con saldo que vencen en los proximos 90 dias.
CREATE VIEW vVacacionesPorVencer AS
SELECT e.iddepartamento, e.idempleado, e.nombrelargo, v.FechaVence AS fechavence, v.SaldoDias
  FROM ControlVacaciones v
  JOIN Empleados e ON e.idempleado = v.IdEmpleado
 WHERE v.Estatus IN (0, 1)
   AND v.SaldoDias > 0
   AND v.FechaVence BETWEEN current_date AND current_date + 90
   AND e.estadoempleado <> 'B';

-- ============================================================================================
-- Tablero de indicadores (Win_Dashboards/frmDash)
-- ============================================================================================

-- Personal activo por rango de sueldo diario.
CREATE VIEW vRangosSueldos AS
SELECT r.Rango, count(*)::integer AS Empleados
  FROM Empleados e
  CROSS JOIN LATERAL (
        SELECT (CASE WHEN coalesce(e.sueldodiario, 0) < 200 THEN 'Menos de 200'
                     WHEN e.sueldodiario < 400 THEN '200 a 399'
                     WHEN e.sueldodiario < 600 THEN '400 a 599'
                     WHEN e.sueldodiario < 1000 THEN '600 a 999'
                     ELSE '1000 o más' END)::varchar(20) AS Rango) r
 WHERE e.estadoempleado <> 'B'
 GROUP BY r.Rango;

-- Suma de sueldos diarios del personal activo por tipo de empleado.
CREATE VIEW vSueldoTipo AS
SELECT coalesce(v.ValorUsuario, 'Sin tipo')::varchar(250) AS Tipo,
       sum(coalesce(e.sueldodiario, 0))::double precision  AS Sueldo
  FROM Empleados e
  LEFT JOIN ValoresListas v ON v.Listado = 'TipoEmpleado' AND v.ValorCampo = e.tipoempleado
 WHERE e.estadoempleado <> 'B'
 GROUP BY coalesce(v.ValorUsuario, 'Sin tipo');

-- Personal activo por antiguedad (FechaAntigua o, si no hay, fechaalta).
CREATE VIEW vEmpleadosAntiguedad AS
SELECT r.Rango, count(*)::integer AS Empleados
  FROM Empleados e
  CROSS JOIN LATERAL (
        SELECT (CASE WHEN a.anios < 1 THEN 'Menos de 1 año'
                     WHEN a.anios < 3 THEN '1 a 2 años'
                     WHEN a.anios < 5 THEN '3 a 4 años'
                     WHEN a.anios < 10 THEN '5 a 9 años'
                     ELSE '10 años o más' END)::varchar(20) AS Rango
          FROM (SELECT extract(year FROM age(current_date, coalesce(e.FechaAntigua, e.fechaalta)))::integer AS anios) a) r
 WHERE e.estadoempleado <> 'B'
 GROUP BY r.Rango;

-- Personal activo por edad.
CREATE VIEW vEmpleadosEdad AS
SELECT r.Rango, count(*)::integer AS Empleados
  FROM Empleados e
  CROSS JOIN LATERAL (
        SELECT (CASE WHEN a.anios < 26 THEN '25 o menos'
                     WHEN a.anios < 36 THEN '26 a 35'
                     WHEN a.anios < 46 THEN '36 a 45'
                     WHEN a.anios < 56 THEN '46 a 55'
                     ELSE '56 o más' END)::varchar(20) AS Rango
          FROM (SELECT extract(year FROM age(current_date, e.fechanacimiento))::integer AS anios) a) r
 WHERE e.estadoempleado <> 'B'
   AND e.fechanacimiento IS NOT NULL
 GROUP BY r.Rango;

-- Bajas por periodo (aaaa-mm de FechaBaja).
CREATE VIEW vBajas AS
SELECT to_char(e.FechaBaja, 'YYYY-MM')::varchar(7) AS periodo,
       e.nombrelargo,
       d.Descripcion AS Departamento,
       p.descripcion AS Puesto
  FROM Empleados e
  LEFT JOIN Departamentos d ON d.IdDepartamento = e.iddepartamento
  LEFT JOIN Puestos p ON p.idpuesto = e.idpuesto
 WHERE e.estadoempleado = 'B'
   AND e.FechaBaja IS NOT NULL;
