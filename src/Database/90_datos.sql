-- Base de datos AdminNET (PostgreSQL 15): datos iniciales, un juego pequeno con lo que el
-- programa da por hecho y algunas filas para cada pantalla.
--
-- Usuarios para iniciar sesion (clave de todos: 1234):
--   Perfil 1 Administrador: ADMINISTRADOR, DEVELOPER, USRVACACIONES, ADMINUNO, ADMINDOS,
--                           ADMINTRES, USRAUTORIZA1, USRAUTORIZA2, USRAUTORIZA3
--   Perfil 2 Gerente:       GERENTE (gerente de ADMINISTRACION, gerente de zona de COBRANZA y
--                           ALMACEN), USRESPECIAL (gerente de COBRANZA), USRDEMO (gerente de
--                           ALMACEN), USUARIO04 (gerente de PRODUCCION), USUARIO05 (gerente de
--                           VENTAS), USRDEPTO, USUARIO03, BONOSUSR (capturan bonos: IdBonos de
--                           ADMINISTRACION, ALMACEN y COBRANZA), USRCOBRANZA, USRALMACEN,
--                           USUARIO01, USUARIO02, ALMACENUSR, COBRANZAUSR
--   Perfil 3 Nominas:       NOMINAS, USRNOMINA1, USRNOMINA2
--   Perfil 4 Supervisor:    SUPERVISOR (en PRODUCCION, departamento 5)
-- ClaveAcceso = AdminNET.Encriptar('1234'): Base64 de los bytes UTF-8 de la clave combinados
-- (XOR) con los de la llave 'DX_AdminRelojes' repetida.
-- Permisos (UsuariosPermisos; 1 Ejecucion, 2 Agregar, 3 ModificarInfo, 4 Administrar): perfil 1
-- todos los niveles de RH_LISTA_ASISTE y RH_EMPLEADOS; perfil 3 RH_LISTA_ASISTE 1 y 2 y
-- RH_EMPLEADOS 3; perfiles 2 y 4 RH_LISTA_ASISTE 2.
--
-- Las fechas se calculan al cargar: el periodo abierto de la lista de asistencia es la semana de
-- sabado a viernes que contiene el dia de la carga, el anterior esta cerrado y tiene checadas;
-- el periodo abierto de bonos es el mes que le corresponde a esa semana (como en
-- frmBonosRegistro).

CREATE FUNCTION pg_temp.encriptar(p_texto text) RETURNS text
LANGUAGE plpgsql IMMUTABLE AS $$
DECLARE
    d bytea := convert_to(p_texto, 'UTF8');
    k bytea := convert_to('DX_AdminRelojes', 'UTF8');
BEGIN
    FOR i IN 0 .. length(d) - 1 LOOP
        d := set_byte(d, i, get_byte(d, i) # get_byte(k, i % length(k)));
    END LOOP;
    RETURN replace(encode(d, 'base64'), E'\n', '');
END $$;

-- Fechas de la carga.
CREATE TEMP TABLE fechas AS
SELECT s.ini AS semana_ini,                       -- sabado de la semana abierta
       s.ini + 6 AS semana_fin,                   -- viernes
       s.ini - 7 AS cerrada_ini,
       s.ini - 1 AS cerrada_fin,
       extract(year FROM s.ini)::integer * 100
         + (CASE WHEN extract(month FROM s.ini) < extract(month FROM s.ini + 6)
                 THEN extract(month FROM s.ini + 6) ELSE extract(month FROM s.ini) END)::integer
         AS bono_periodo                          -- aaaamm
  FROM (SELECT current_date - ((extract(isodow FROM current_date)::integer + 1) % 7) AS ini) s;

-- ============================================================================================
-- Catalogos
-- ============================================================================================

INSERT INTO TipoPeriodos (idtipoperiodo, NombreTipoPeriodo) VALUES
    (1, 'SEMANAL'), (2, 'QUINCENAL'), (3, 'MENSUAL'), (4, 'Periodo Extraordinario');

INSERT INTO Turnos (idturno, Descripcion) VALUES
    (1, 'MATUTINO'), (2, 'VESPERTINO'), (3, 'MIXTO');

-- El puesto 27 (gerente de sucursal) es el que USRESPECIAL y USRDEMO no ven en sus listas.
INSERT INTO Puestos (idpuesto, numeropuesto, descripcion, timestamp, Detalle) VALUES
    (1, 1, '(NINGUNO)', now(), 'Sin puesto asignado'),
    (2, 2, 'Director', now(), 'Dirección de la empresa'),
    (3, 3, 'Auxiliar administrativo', now(), 'Apoyo administrativo y de nóminas'),
    (4, 4, 'Coordinadora de cobranza', now(), 'Coordina a cobradores y cajeras'),
    (5, 5, 'Cobrador', now(), 'Cobranza en campo'),
    (6, 6, 'Cajera', now(), 'Caja de la sucursal'),
    (7, 7, 'Jefe De Almacen', now(), 'Responsable del almacén'),
    (8, 8, 'Almacenista', now(), 'Entradas y salidas de almacén'),
    (9, 9, 'Chofer', now(), 'Reparto'),
    (10, 10, 'Operador de producción', now(), 'Operación de la planta'),
    (11, 11, 'Vendedor', now(), 'Ventas de mostrador'),
    (27, 27, 'Gerente de sucursal', now(), 'Responsable de la sucursal');

-- Los relojes de prueba estan en esta maquina.
INSERT INTO RelojesChecadores (IdReloj, Descripcion, TipoConexion, IP, PuertoSerial, Puerto,
                               VelocidadTransferencia, NumeroMaquina, NombreDominio, DifTiempo,
                               LeerDatos, ActualizarDatos) VALUES
    (1, 'Reloj Oficinas', 1, '127.0.0.1', 1, 4370, 115200, 1, '127.0.0.1', 0, 1, 1),
    (2, 'Reloj Almacen', 1, '127.0.0.2', 1, 4370, 115200, 2, '127.0.0.2', 0, 1, 1);

-- Gerentes, gerentes de zona y capturistas de bonos son los empleados de los usuarios (abajo).
-- El departamento 5 es el que ve el perfil Supervisor.
INSERT INTO Departamentos (IdDepartamento, iddepartamentoNominas, NumeroDepartamento, Descripcion,
                           IdEmpleado, IdReloj, CCostos, idGerenteZona, IdBonos) VALUES
    (1, 1, 1, '(NINGUNO)', NULL, NULL, 0, NULL, NULL),
    (2, 2, 2, 'ADMINISTRACION', 10, 1, 100, NULL, 13),
    (3, 3, 3, 'COBRANZA', 11, 1, 200, 10, 26),
    (4, 4, 4, 'ALMACEN', 12, 2, 300, 10, 18),
    (5, 5, 5, 'PRODUCCION', 19, 2, 400, NULL, NULL),
    (6, 6, 6, 'VENTAS', 20, 1, 500, NULL, NULL);

-- Listas de valores (ValorCampo se guarda en Empleados; ValorUsuario es lo que se ve).
INSERT INTO ValoresListas (Listado, ValorCampo, ValorUsuario, Descripcion) VALUES
    ('EstadoCivil', 'C', 'Casado', 'Casado(a)'),
    ('EstadoCivil', 'S', 'Soltero', 'Soltero(a)'),
    ('EstadoCivil', 'D', 'Divorciado', 'Divorciado(a)'),
    ('EstadoCivil', 'V', 'Viudo', 'Viudo(a)'),
    ('EstadoCivil', 'U', 'Unión libre', 'Unión libre'),
    ('EstadoCivil', 'N', 'NO INDICADO', 'No indicado'),
    ('Sexo', 'M', 'MASCULINO', 'Masculino'),
    ('Sexo', 'F', 'FEMENINO', 'Femenino'),
    ('Sexo', 'N', 'NO INDICADO', 'No indicado'),
    ('EstadoEmpleado', 'A', 'Activo', 'Activo'),
    ('EstadoEmpleado', 'B', 'Baja', 'Baja'),
    ('EstadoEmpleado', 'R', 'Reingreso', 'Reingreso'),
    ('TipoContrato', '01', 'Contrato trabajo tiempo indeterminado', 'Contrato de trabajo por tiempo indeterminado'),
    ('TipoContrato', '02', 'Contrato trabajo obra determinada', 'Contrato de trabajo para obra determinada'),
    ('TipoContrato', '03', 'Contrato trabajo tiempo determinado', 'Contrato de trabajo por tiempo determinado'),
    ('BaseCotizacionIMSS', 'F', 'Fijo', 'Salario base de cotización fijo'),
    ('BaseCotizacionIMSS', 'V', 'Variable', 'Salario base de cotización variable'),
    ('BaseCotizacionIMSS', 'M', 'Mixto', 'Salario base de cotización mixto'),
    ('TipoEmpleado', 'C', 'Confianza', 'Empleado de confianza'),
    ('TipoEmpleado', 'S', 'Sindicalizado', 'Empleado sindicalizado'),
    ('TipoEmpleado', 'E', 'Eventual', 'Empleado eventual'),
    ('BasePago', 'S', 'Sueldo', 'Pago por sueldo'),
    ('BasePago', 'H', 'Por hora', 'Pago por hora'),
    ('FormaPago', '01', 'Efectivo', 'Efectivo'),
    ('FormaPago', '02', 'Cheque', 'Cheque nominativo'),
    ('FormaPago', '03', 'Transferencia electrónica de fondos', 'Transferencia electrónica de fondos'),
    ('ZonaSalario', 'A', 'Zona A', 'Zona general'),
    ('ZonaSalario', 'B', 'Zona B', 'Zona B'),
    ('ZonaSalario', 'F', 'Zona libre frontera norte', 'Zona libre de la frontera norte'),
    ('RegimenFiscal', '2', 'Sueldos', 'Sueldos y salarios'),
    ('RegimenFiscal', '5', 'Asimilados a salarios', 'Asimilados a salarios'),
    ('RegimenFiscal', '9', 'Asimilados honorarios', 'Asimilados a honorarios'),
    ('Bancos', '002', 'BANAMEX', 'BANAMEX'),
    ('Bancos', '012', 'BBVA BANCOMER', 'BBVA BANCOMER'),
    ('Bancos', '014', 'SANTANDER', 'SANTANDER'),
    ('Bancos', '021', 'HSBC', 'HSBC'),
    ('Bancos', '072', 'BANORTE', 'BANORTE');

-- Las 32 entidades: clave INEGI, clave de tres letras (ISO 3166-2:MX) y clave de la CURP.
INSERT INTO EntidadesFederativas (ClaveEstado, ClaveEstado2, ClaveEstadoCurp, Estado) VALUES
    ('01', 'AGU', 'AS', 'Aguascalientes'),
    ('02', 'BCN', 'BC', 'Baja California'),
    ('03', 'BCS', 'BS', 'Baja California Sur'),
    ('04', 'CAM', 'CC', 'Campeche'),
    ('05', 'COA', 'CL', 'Coahuila de Zaragoza'),
    ('06', 'COL', 'CM', 'Colima'),
    ('07', 'CHP', 'CS', 'Chiapas'),
    ('08', 'CHH', 'CH', 'Chihuahua'),
    ('09', 'CMX', 'DF', 'Ciudad de México'),
    ('10', 'DUR', 'DG', 'Durango'),
    ('11', 'GUA', 'GT', 'Guanajuato'),
    ('12', 'GRO', 'GR', 'Guerrero'),
    ('13', 'HID', 'HG', 'Hidalgo'),
    ('14', 'JAL', 'JC', 'Jalisco'),
    ('15', 'MEX', 'MC', 'México'),
    ('16', 'MIC', 'MN', 'Michoacán de Ocampo'),
    ('17', 'MOR', 'MS', 'Morelos'),
    ('18', 'NAY', 'NT', 'Nayarit'),
    ('19', 'NLE', 'NL', 'Nuevo León'),
    ('20', 'OAX', 'OC', 'Oaxaca'),
    ('21', 'PUE', 'PL', 'Puebla'),
    ('22', 'QUE', 'QT', 'Querétaro'),
    ('23', 'ROO', 'QR', 'Quintana Roo'),
    ('24', 'SLP', 'SP', 'San Luis Potosí'),
    ('25', 'SIN', 'SL', 'Sinaloa'),
    ('26', 'SON', 'SR', 'Sonora'),
    ('27', 'TAB', 'TC', 'Tabasco'),
    ('28', 'TAM', 'TS', 'Tamaulipas'),
    ('29', 'TLA', 'TL', 'Tlaxcala'),
    ('30', 'VER', 'VZ', 'Veracruz de Ignacio de la Llave'),
    ('31', 'YUC', 'YN', 'Yucatán'),
    ('32', 'ZAC', 'ZS', 'Zacatecas');

-- La lista 'Estados' del alta de empleados: codigo de tres letras (Empleados.estado) y nombre.
INSERT INTO ValoresListas (Listado, ValorCampo, ValorUsuario, Descripcion)
SELECT 'Estados', ClaveEstado2, Estado, Estado FROM EntidadesFederativas;

INSERT INTO CodigosPostales (codigopostal, asentacmiento, municipio, estado, ClaveEstado, clavemunicipio) VALUES
    (37000, 'León de los Aldama Centro', 'León', 'Guanajuato', 11, '020'),
    (37160, 'Jardines del Moral', 'León', 'Guanajuato', 11, '020'),
    (37270, 'San Juan Bosco', 'León', 'Guanajuato', 11, '020'),
    (38000, 'Celaya Centro', 'Celaya', 'Guanajuato', 11, '007'),
    (36500, 'Irapuato Centro', 'Irapuato', 'Guanajuato', 11, '017'),
    (76000, 'Querétaro Centro', 'Querétaro', 'Querétaro', 22, '014'),
    (20000, 'Aguascalientes Centro', 'Aguascalientes', 'Aguascalientes', 1, '001'),
    (44100, 'Guadalajara Centro', 'Guadalajara', 'Jalisco', 14, '039');

-- Dias de descanso obligatorio (LFT art. 74) de este anio y el siguiente.
INSERT INTO DiasFeriados (Fecha, Descripcion)
SELECT f.Fecha, f.Descripcion
  FROM (SELECT extract(year FROM current_date)::integer + k AS anio FROM generate_series(0, 1) k) a
 CROSS JOIN LATERAL (VALUES
        (make_date(a.anio, 1, 1), 'Año nuevo'),
        -- primer lunes de febrero, tercer lunes de marzo y de noviembre
        (make_date(a.anio, 2, 1) + (8 - extract(isodow FROM make_date(a.anio, 2, 1))::integer) % 7,
         'Día de la Constitución'),
        (make_date(a.anio, 3, 1) + (8 - extract(isodow FROM make_date(a.anio, 3, 1))::integer) % 7 + 14,
         'Natalicio de Benito Juárez'),
        (make_date(a.anio, 5, 1), 'Día del Trabajo'),
        (make_date(a.anio, 9, 16), 'Día de la Independencia'),
        (make_date(a.anio, 11, 1) + (8 - extract(isodow FROM make_date(a.anio, 11, 1))::integer) % 7 + 14,
         'Día de la Revolución'),
        (make_date(a.anio, 12, 25), 'Navidad')) f(Fecha, Descripcion);

INSERT INTO HorariosListado (IdHorario, CodigoHorario, Descripcion, TipoHorario, HoraInicial, HoraFinal, TiempoTotal) VALUES
    (1, '09001800LAB', 'Horario laboral de 09:00 a 18:00', 1, '09:00', '18:00', 540),
    (2, '09001400LAB', 'Horario laboral de 09:00 a 14:00', 1, '09:00', '14:00', 300),
    (3, '14001500ALI', 'Horario alimentos de 14:00 a 15:00', 2, '14:00', '15:00', 60),
    (4, '08001700LAB', 'Horario laboral de 08:00 a 17:00', 1, '08:00', '17:00', 540),
    (5, '13001400ALI', 'Horario alimentos de 13:00 a 14:00', 2, '13:00', '14:00', 60),
    (6, '08001400LAB', 'Horario laboral de 08:00 a 14:00', 1, '08:00', '14:00', 360);

INSERT INTO BonosCatalogo (IdBono, Descripcion, Monto, EsFijo) VALUES
    (1, 'Puntualidad', 300.00, 1),
    (2, 'Asistencia', 300.00, 1),
    (3, 'Productividad', 500.00, 0),
    (4, 'Cobranza', 800.00, 0),
    (5, 'Otros', 0.00, 0);

INSERT INTO OpcionesSistema (IdOpcion, Clave, Descripcion) VALUES
    (1, 'RH_LISTA_ASISTE', 'Lista de asistencia'),
    (2, 'RH_EMPLEADOS', 'Expediente de empleados');

INSERT INTO CorreosDCH (Correo, activo) VALUES
    ('rh@pelletia.example', 1),
    ('nominas@pelletia.example', 1),
    ('anterior@pelletia.example', 0);

-- ============================================================================================
-- Empleados (1 a 27 son los empleados de los usuarios)
-- ============================================================================================

INSERT INTO Empleados (idempleado, idempleadonominas, codigoempleado, nombre, apellidopaterno,
                       apellidomaterno, nombrelargo, sexo, estadocivil, fechanacimiento, fechaalta,
                       iddepartamento, idpuesto, sueldodiario, sUserID, curpi, curpf, rfc,
                       homoclave, EntidadFederativa, ClaveEmpresa, lugarnacimiento,
                       numerosegurosocial, UMF, cuentapagoelectronico, sucursalpagoelectronico,
                       bancopagoelectronico, ClabeInterbancaria, estadoempleado, tipocontrato,
                       basecotizacionimss, tipoempleado, basepago, formapago, zonasalario,
                       TipoRegimen, telefono, correoelectronico, codigopostal, direccion,
                       poblacion, estado, nombrepadre, nombremadre, numeroafore, numerofonacot,
                       idtipoperiodo, idturno, TieneHorario, EnviadoNominas, UserID)
SELECT v.id, 1000 + v.id, (1000 + v.id)::text, v.nombre, v.paterno, v.materno,
       v.nombre || ' ' || v.paterno || ' ' || v.materno, v.sexo, v.civil, v.nacimiento, v.alta,
       v.depto, v.puesto, v.sueldo, v.reloj, v.curpi, v.curpf, v.curpi, v.homoclave, v.entidad,
       v.empresa, 'León', lpad((12345678900 + v.id * 101)::text, 11, '0'), 10 + v.id % 5,
       lpad((4000000000 + v.id * 7919)::text, 10, '0'), 'Sucursal León', '002',
       '002225' || lpad((90000000000 + v.id * 104729)::text, 12, '0'), 'A', '01', 'F',
       CASE WHEN v.empresa = 'Adecco' THEN 'E' WHEN v.puesto = 10 THEN 'S' ELSE 'C' END, 'S',
       '03', 'A', 2, '477' || lpad((7000000 + v.id * 173)::text, 7, '0'),
       lower(translate(v.nombre || '.' || v.paterno, 'áéíóúÁÉÍÓÚñÑ', 'aeiouAEIOUnN')) || '@pelletia.example',
       37000, 'Calle Hidalgo ' || (100 + v.id), 'León', 'GUA', '', '', '', '',
       1, 3, 0, 1, NULL
  FROM (VALUES
    (1, 'Roberto', 'Hernández', 'Salas', 'M', 'C', DATE '1975-04-12', DATE '2010-01-04', 2, 2, 1450.00, '101', 'HESR', 'HGTRLB01', 'A7B', 'GT', 'PELLETIA'),
    (2, 'Luis', 'Ortega', 'Vidal', 'M', 'S', DATE '1990-09-30', DATE '2018-06-01', 2, 3, 820.00, '102', 'OEVL', 'HGTRDS02', 'A4C', 'GT', 'PELLETIA'),
    (3, 'Mariana', 'Ruiz', 'Campos', 'F', 'C', DATE '1988-02-17', DATE '2016-03-14', 2, 3, 650.00, '103', 'RUCM', 'MGTZMR03', 'A1D', 'GT', 'PELLETIA'),
    (4, 'Jorge', 'Méndez', 'Aguilar', 'M', 'C', DATE '1979-11-05', DATE '2012-08-20', 2, 3, 700.00, '104', 'MEAJ', 'HGTNGR04', 'A8E', 'GT', 'PELLETIA'),
    (5, 'Patricia', 'Luna', 'Torres', 'F', 'D', DATE '1983-07-21', DATE '2014-02-10', 2, 3, 700.00, '105', 'LUTP', 'MGTNRT05', 'A5F', 'GT', 'PELLETIA'),
    (6, 'Ricardo', 'Vega', 'Morales', 'M', 'S', DATE '1992-01-09', DATE '2019-09-02', 2, 3, 680.00, '106', 'VEMR', 'HGTGRC06', 'A2G', 'GT', 'PELLETIA'),
    (7, 'Verónica', 'Castro', 'Núñez', 'F', 'C', DATE '1985-05-03', DATE '2013-05-06', 2, 3, 760.00, '107', 'CANV', 'MGTSNR07', 'A9H', 'GT', 'PELLETIA'),
    (8, 'Gabriela', 'Ríos', 'Pineda', 'F', 'S', DATE '1994-12-11', DATE '2020-01-13', 2, 3, 540.00, '108', 'RIPG', 'MGTSNB08', 'A6I', 'GT', 'PELLETIA'),
    (9, 'Fernando', 'Silva', 'Cortés', 'M', 'U', DATE '1991-03-28', DATE '2020-07-06', 2, 3, 540.00, '109', 'SICF', 'HGTLRR09', 'A3J', 'GT', 'PELLETIA'),
    (10, 'Alejandro', 'Navarro', 'Ibarra', 'M', 'C', DATE '1978-06-14', DATE '2011-04-11', 2, 27, 1200.00, '110', 'NAIA', 'HJCVBL00', 'A0K', 'JC', 'PELLETIA'),
    (11, 'Claudia', 'Medina', 'Rangel', 'F', 'C', DATE '1982-10-02', DATE '2012-11-05', 3, 27, 1100.00, '111', 'MERC', 'MGTDNL01', 'A7L', 'GT', 'PELLETIA'),
    (12, 'Sergio', 'Flores', 'Guzmán', 'M', 'V', DATE '1976-08-19', DATE '2009-09-14', 4, 27, 1100.00, '112', 'FOGS', 'HGTLZR02', 'A4M', 'GT', 'PELLETIA'),
    (13, 'Adriana', 'Reyes', 'Mora', 'F', 'S', DATE '1993-04-25', DATE '2019-02-04', 2, 3, 600.00, '113', 'REMA', 'MGTYRD03', 'A1N', 'GT', 'PELLETIA'),
    (14, 'Lorena', 'Jiménez', 'Vargas', 'F', 'C', DATE '1987-01-30', DATE '2015-06-15', 3, 4, 720.00, '114', 'JIVL', 'MGTMRR04', 'A8O', 'GT', 'PELLETIA'),
    (15, 'Héctor', 'Domínguez', 'Rojas', 'M', 'C', DATE '1980-05-16', DATE '2011-10-03', 4, 7, 780.00, '115', 'DORH', 'HGTMJC05', 'A5P', 'GT', 'PELLETIA'),
    (16, 'Daniel', 'Cruz', 'Estrada', 'M', 'S', DATE '1995-07-07', DATE '2021-03-01', 6, 11, 480.00, '116', 'CUED', 'HGTRSN06', 'A2Q', 'GT', 'Adecco'),
    (17, 'Karla', 'Morales', 'Paredes', 'F', 'S', DATE '1996-09-18', DATE '2021-08-16', 6, 11, 480.00, '117', 'MOPK', 'MGTRRR07', 'A9R', 'GT', 'Adecco'),
    (18, 'Iván', 'Gutiérrez', 'Lara', 'M', 'C', DATE '1989-12-01', DATE '2017-05-22', 4, 8, 520.00, '118', 'GULI', 'HGTTRV08', 'A6S', 'GT', 'PELLETIA'),
    (19, 'Rosa', 'Sánchez', 'Olvera', 'F', 'C', DATE '1981-02-08', DATE '2010-07-19', 5, 27, 1150.00, '119', 'SAOR', 'MQTNLS09', 'A3T', 'QT', 'PELLETIA'),
    (20, 'Miguel', 'Ramírez', 'Solís', 'M', 'C', DATE '1977-10-27', DATE '2008-03-03', 6, 27, 1150.00, '120', 'RASM', 'HGTMLG00', 'A0U', 'GT', 'PELLETIA'),
    (21, 'Eduardo', 'Torres', 'Quiroz', 'M', 'C', DATE '1974-03-15', DATE '2007-01-08', 2, 2, 1400.00, '121', 'TOQE', 'HDFRRD01', 'A7V', 'DF', 'PELLETIA'),
    (22, 'Silvia', 'Herrera', 'Montes', 'F', 'D', DATE '1979-06-23', DATE '2012-02-13', 2, 3, 900.00, '122', 'HEMS', 'MGTRNL02', 'A4W', 'GT', 'PELLETIA'),
    (23, 'Arturo', 'Mendoza', 'Cano', 'M', 'S', DATE '1986-11-11', DATE '2016-10-10', 2, 3, 900.00, '123', 'MECA', 'HGTNNR03', 'A1X', 'GT', 'PELLETIA'),
    (24, 'Óscar', 'Valdez', 'Peña', 'M', 'S', DATE '1997-04-04', DATE '2022-01-10', 4, 8, 450.00, '124', 'VAPO', 'HGTLNS04', 'A8Y', 'GT', 'SOLREVEL'),
    (25, 'Diana', 'Romero', 'Salinas', 'F', 'S', DATE '1998-08-08', DATE '2022-06-06', 3, 5, 450.00, '125', 'ROSD', 'MGTMLN05', 'A5Z', 'GT', 'SOLREVEL'),
    (26, 'Raúl', 'Acosta', 'Miranda', 'M', 'C', DATE '1984-12-24', DATE '2014-09-15', 3, 6, 500.00, '126', 'AOMR', 'HGTCRL06', 'A2A', 'GT', 'PELLETIA'),
    (27, 'Tomás', 'Cervantes', 'Ávila', 'M', 'C', DATE '1983-09-09', DATE '2013-01-21', 5, 10, 650.00, '127', 'CEAT', 'HGTRVM07', 'A9B', 'GT', 'PELLETIA'),
    (28, 'Juan', 'Pérez', 'López', 'M', 'C', DATE '1985-03-07', DATE '2015-02-02', 3, 5, 420.00, '128', 'PELJ', 'HGTRPN08', 'A6C', 'GT', 'PELLETIA'),
    (29, 'María', 'García', 'Ramos', 'F', 'S', DATE '1992-06-12', DATE '2018-11-12', 3, 6, 400.00, '129', 'GARM', 'MGTRMR09', 'A3D', 'GT', 'SOLREVEL'),
    (30, 'Pedro', 'Martínez', 'Soto', 'M', 'U', DATE '1990-10-20', DATE '2017-04-03', 4, 8, 430.00, '130', 'MASP', 'HGTRTD00', 'A0E', 'GT', 'PELLETIA'),
    (31, 'José', 'Rodríguez', 'Díaz', 'M', 'C', DATE '1987-12-03', DATE '2016-08-08', 4, 9, 460.00, '131', 'RODJ', 'HGTDZS01', 'A7F', 'GT', 'Adecco'),
    (32, 'Ana', 'López', 'Hernández', 'F', 'S', DATE '1999-01-15', DATE '2023-01-16', 5, 10, 380.00, '132', 'LOHA', 'MGTPRN02', 'A4G', 'GT', 'SOLREVEL'),
    (33, 'Carlos', 'González', 'Ruiz', 'M', 'S', DATE '1996-05-27', DATE '2021-05-24', 5, 10, 380.00, '133', 'GORC', 'HGTNZR03', 'A1H', 'GT', 'SOLREVEL'),
    (34, 'Laura', 'Díaz', 'Fuentes', 'F', 'C', DATE '1993-11-30', DATE '2019-07-15', 6, 11, 470.00, '0', 'DIFL', 'MGTZNR04', 'A8I', 'GT', 'Adecco'),
    (35, 'Francisco', 'Moreno', 'Ortiz', 'M', 'C', DATE '1989-07-19', DATE '2018-02-19', 2, 3, 520.00, '135', 'MOOF', 'HMCRRR05', 'A5J', 'MC', 'PELLETIA'),
    (36, 'Javier', 'Aguilar', 'Nava', 'M', 'S', DATE '1994-02-22', DATE '2020-09-07', 3, 5, 400.00, '136', 'AUNJ', 'HGTGVV06', 'A2K', 'GT', 'PELLETIA'),
    (37, 'Sofía', 'Ramos', 'Beltrán', 'F', 'S', DATE '2001-08-14', DATE '2024-06-03', 1, 1, 350.00, '0', 'RABS', 'MGTMLFA7', 'A9L', 'GT', 'SOLREVEL')
  ) v(id, nombre, paterno, materno, sexo, civil, nacimiento, alta, depto, puesto, sueldo, reloj,
      curpi, curpf, homoclave, entidad, empresa);

-- Javier Aguilar se dio de baja el mes pasado; Sofia Ramos es un alta nueva sin horario ni
-- clave de reloj; Laura Diaz no tiene clave de reloj.
UPDATE Empleados SET estadoempleado = 'B',
                     FechaBaja = date_trunc('month', current_date) - interval '15 days'
 WHERE idempleado = 36;
-- Maria Garcia cumple anios en cinco dias.
UPDATE Empleados SET fechanacimiento = (current_date + 5) - interval '34 years' WHERE idempleado = 29;
-- Gabriela Rios: antiguedad con la que tiene un periodo vacacional que vence en unos 60 dias.
UPDATE Empleados SET fechaalta = (current_date - interval '3 years 6 months')::date + 60 WHERE idempleado = 8;

INSERT INTO EmpleadosDirecciones (idempleado, calle, Numero, Interior, Colonia, Ciudad, Municipio, Estado, CodigoPostal)
SELECT idempleado, 'Calle Hidalgo', (100 + idempleado)::text, '', 'León de los Aldama Centro', 'León',
       'León', 'Guanajuato', 37000
  FROM Empleados;

-- Nomina (servidor vinculado): el mismo personal con su clave de nomina.
INSERT INTO ctpelletia_del_ba.nom10001 (idempleado, codigoempleado, nombre, apellidopaterno,
       apellidomaterno, nombrelargo, fechanacimiento, sexo, curpi, curpf, rfc, homoclave,
       numerosegurosocial, fechaalta, fechabaja, estadoempleado, sueldodiario, iddepartamento,
       idpuesto, correolectronico, telefono)
SELECT idempleadonominas, codigoempleado, nombre, apellidopaterno, apellidomaterno, nombrelargo,
       fechanacimiento, sexo, curpi, curpf, rfc, homoclave, numerosegurosocial, fechaalta,
       FechaBaja, estadoempleado, sueldodiario, iddepartamento, idpuesto, correoelectronico, telefono
  FROM Empleados;

-- ============================================================================================
-- Usuarios y permisos
-- ============================================================================================

INSERT INTO Usuarios (IdUsuario, IdEmpleado, Usuario, ClaveAcceso, Estatus, EstaConectado, Perfil, Correo)
SELECT u.id, u.id, u.usuario, pg_temp.encriptar('1234'), 1, 0, u.perfil, e.correoelectronico
  FROM (VALUES
    (1, 'ADMINISTRADOR', 1), (2, 'DEVELOPER', 1), (3, 'USRVACACIONES', 1), (4, 'ADMINUNO', 1),
    (5, 'ADMINDOS', 1), (6, 'ADMINTRES', 1), (7, 'NOMINAS', 3), (8, 'USRNOMINA1', 3),
    (9, 'USRNOMINA2', 3), (10, 'GERENTE', 2), (11, 'USRESPECIAL', 2), (12, 'USRDEMO', 2),
    (13, 'USRDEPTO', 2), (14, 'USRCOBRANZA', 2), (15, 'USRALMACEN', 2), (16, 'USUARIO01', 2),
    (17, 'USUARIO02', 2), (18, 'USUARIO03', 2), (19, 'USUARIO04', 2), (20, 'USUARIO05', 2),
    (21, 'USRAUTORIZA1', 1), (22, 'USRAUTORIZA2', 1), (23, 'USRAUTORIZA3', 1),
    (24, 'ALMACENUSR', 2), (25, 'COBRANZAUSR', 2), (26, 'BONOSUSR', 2), (27, 'SUPERVISOR', 4)
  ) u(id, usuario, perfil)
  JOIN Empleados e ON e.idempleado = u.id;

INSERT INTO UsuariosConfiguracion (IdUsuario, SalidaReportes)
SELECT IdUsuario, '/tmp/AdminNET/Reportes' FROM Usuarios;

INSERT INTO UsuariosPermisos (IdUsuario, IdOpcion, Permiso)
SELECT u.IdUsuario, p.IdOpcion, p.Permiso
  FROM Usuarios u
  JOIN (VALUES (1, 1, 1), (1, 1, 2), (1, 1, 3), (1, 1, 4), (1, 2, 1), (1, 2, 2), (1, 2, 3), (1, 2, 4),
               (3, 1, 1), (3, 1, 2), (3, 2, 3),
               (2, 1, 2),
               (4, 1, 2)) p(Perfil, IdOpcion, Permiso) ON p.Perfil = u.Perfil;

-- ============================================================================================
-- Horarios: lunes a viernes con comida y sabado medio dia; PRODUCCION entra a las 8.
-- Sin horario: Sofia Ramos (alta nueva) y Javier Aguilar (baja).
-- ============================================================================================

INSERT INTO HorariosAsignacion (IdHorarioAsignacion, IdEmpleado, OrdenAplicacion, FechaInicio,
                                FechaTermino, Estatus, FrecuenciaRotacion, HorarioAlimentos)
SELECT idempleado, idempleado, 1, fechaalta, NULL, 1, 'S', 1
  FROM Empleados WHERE idempleado NOT IN (36, 37);

INSERT INTO HorariosDefinicion (IdHorarioAsignacion, IdHorario, DiaSemana)
SELECT e.idempleado, h.IdHorario, d.dia
  FROM Empleados e
 CROSS JOIN generate_series(1, 6) d(dia)
 CROSS JOIN LATERAL (
       SELECT unnest(CASE WHEN d.dia = 6 THEN ARRAY[CASE WHEN e.iddepartamento = 5 THEN 6 ELSE 2 END]
                          WHEN e.iddepartamento = 5 THEN ARRAY[4, 5]
                          ELSE ARRAY[1, 3] END) AS IdHorario) h
 WHERE e.idempleado NOT IN (36, 37);

-- Una asignacion inactiva (propuesta de horario corrido), editable en la administracion de
-- horarios.
INSERT INTO HorariosAsignacion (IdHorarioAsignacion, IdEmpleado, OrdenAplicacion, FechaInicio,
                                FechaTermino, Estatus, FrecuenciaRotacion, HorarioAlimentos)
SELECT 100, 32, 2, date_trunc('month', current_date) + interval '1 month', NULL, 0, 'S', NULL;
INSERT INTO HorariosDefinicion (IdHorarioAsignacion, IdHorario, DiaSemana)
SELECT 100, 6, d FROM generate_series(1, 5) d;

UPDATE Empleados SET TieneHorario = 1
 WHERE idempleado IN (SELECT IdEmpleado FROM HorariosAsignacion);

-- ============================================================================================
-- Relojes: huellas y checadas
-- ============================================================================================

-- Huellas (la plantilla es un texto de ejemplo) de parte del personal; el resto queda en
-- vEmpleadosSinHuella. El usuario 999 de un reloj no corresponde a ningun empleado.
INSERT INTO UsuariosHuellas (UserID, Nombre, FingerIndex, Flag, FP, IdRelojOrigen)
SELECT e.sUserID, upper(left(e.nombrelargo, 24)), f.dedo, 1,
       encode(convert_to('HUELLA-' || e.sUserID || '-' || f.dedo || '-' || md5(e.nombrelargo || f.dedo), 'UTF8'), 'base64'),
       d.IdReloj
  FROM Empleados e
  JOIN Departamentos d ON d.IdDepartamento = e.iddepartamento
 CROSS JOIN (VALUES (6), (5)) f(dedo)
 WHERE e.idempleado IN (1, 10, 11, 12, 14, 15, 25, 26, 28, 29, 30, 31);
INSERT INTO UsuariosHuellas (UserID, Nombre, FingerIndex, Flag, FP, IdRelojOrigen) VALUES
    ('132', 'ANA LOPEZ', 6, 1, NULL, 2),
    ('999', 'USUARIO DE PRUEBA', 6, 1, encode(convert_to('HUELLA-999-6', 'UTF8'), 'base64'), 1);

-- Huellas cargadas en los dos relojes; las de Ana Lopez pendientes.
INSERT INTO ControlHuellas (IdUsuario, IdReloj, Estatus)
SELECT h.IdUsuario, r.IdReloj, CASE WHEN h.UserID = '132' THEN 0 ELSE 1 END
  FROM UsuariosHuellas h CROSS JOIN RelojesChecadores r;
INSERT INTO ControlRostros (IdUsuario, IdReloj, Estatus)
SELECT h.IdUsuario, r.IdReloj, 1
  FROM UsuariosHuellas h CROSS JOIN RelojesChecadores r
 WHERE h.UserID IN ('110', '111') AND h.FingerIndex = 6;

-- Checadas del personal con horario y clave de reloj, de la semana cerrada y de la abierta hasta
-- hoy, en el reloj del departamento: entrada, salida y regreso de comer, salida (hoy solo la
-- entrada). En la semana cerrada Juan Perez llega tarde el martes, Maria Garcia falta el
-- miercoles, Pedro Martinez se queda hasta las 19:40 el jueves y Carlos Gonzalez no checa la
-- comida el lunes; hoy Pedro Martinez llega tarde y Diana Romero no ha llegado.
INSERT INTO Checadas (IdReloj, UserID, FechaHora, TipoVerificacion, EstadoChecada, WorkCode)
SELECT x.IdReloj, x.sUserID, x.dia + x.hora, 1, x.estado, 0
  FROM (SELECT d.IdReloj, e.sUserID, dia.dia, e.idempleado,
               m.estado,
               CASE m.estado
                 WHEN 0 THEN CASE WHEN e.idempleado = 28 AND dia.dia = f.cerrada_ini + 3 THEN h.HoraInicial + interval '22 minutes'
                                  WHEN e.idempleado = 30 AND dia.dia = current_date THEN h.HoraInicial + interval '17 minutes'
                                  ELSE h.HoraInicial - make_interval(mins => 3 + (e.idempleado * 3 + extract(day FROM dia.dia)::integer) % 9) END
                 WHEN 2 THEN h.HoraInicialAlimentos + make_interval(mins => (e.idempleado + extract(day FROM dia.dia)::integer) % 4)
                 WHEN 3 THEN h.HoraFinalAlimentos - make_interval(mins => 1 + (e.idempleado * 2 + extract(day FROM dia.dia)::integer) % 5)
                 ELSE CASE WHEN e.idempleado = 30 AND dia.dia = f.cerrada_ini + 5 THEN TIME '19:40'
                           ELSE h.HoraFinal + make_interval(mins => 1 + (e.idempleado + 2 * extract(day FROM dia.dia)::integer) % 9) END
               END AS hora,
               h.HoraInicialAlimentos
          FROM fechas f
         CROSS JOIN LATERAL (SELECT f.cerrada_ini + k AS dia
                               FROM generate_series(0, current_date - f.cerrada_ini) k) dia
          JOIN Empleados e ON e.estadoempleado <> 'B' AND e.sUserID <> '0'
          JOIN Departamentos d ON d.IdDepartamento = e.iddepartamento
          JOIN vDetalleAsignaciones h ON h.IdEmpleado = e.idempleado AND h.IdHorarioAsignacion = e.idempleado
                                     AND h.Dia = extract(isodow FROM dia.dia)
         CROSS JOIN (VALUES (0), (2), (3), (1)) m(estado)
         WHERE NOT (e.idempleado = 29 AND dia.dia = f.cerrada_ini + 4)
           AND NOT (e.idempleado = 25 AND dia.dia = current_date)
           AND NOT (dia.dia = current_date AND m.estado <> 0)
           AND NOT (e.idempleado = 33 AND dia.dia = f.cerrada_ini + 2 AND m.estado IN (2, 3))
           AND NOT (h.HoraInicialAlimentos = TIME '00:00' AND m.estado IN (2, 3))
           AND dia.dia NOT IN (SELECT Fecha FROM DiasFeriados)) x;

-- ============================================================================================
-- Lista de asistencia: la semana anterior (cerrada) y la actual (abierta)
-- ============================================================================================

INSERT INTO ListaAsistenciaPeriodos (IdPeriodo, FechaInicial, FechaFinal, Estatus, Enviado)
SELECT 1, cerrada_ini, cerrada_fin, 1, 1 FROM fechas
UNION ALL
SELECT 2, semana_ini, semana_fin, 0, 0 FROM fechas;

-- Solicitudes de autorizacion: un permiso de ausencia pendiente (pedido por la gerente de
-- COBRANZA) y un permiso de horario ya autorizado.
INSERT INTO HorariosAusencias (IdAusencia, IdEmpleado, Fecha, Tipo)
SELECT 1, 28, cerrada_ini + 6, 'P' FROM fechas;
INSERT INTO HorariosPermisos (IdPermiso, IdEmpleado, Fecha)
SELECT 1, 30, cerrada_ini + 2 FROM fechas;
INSERT INTO IncidentesAutorizaciones (IdAuth, IdEmpleado, IdGerente, IdPermiso, Fecha, FechaRegistro,
                                      TipoMovimiento, ObsGerente, Estatus, FechaAuth, ObsAutoriza, Notificada)
SELECT 1, 28, 11, 1, cerrada_ini + 6, cerrada_ini + 6 + time '10:15', 1, 'Cita en el IMSS', 0, NULL, NULL, NULL FROM fechas
UNION ALL
SELECT 2, 30, 12, 1, cerrada_ini + 2, cerrada_ini + 2 + time '09:40', 3, 'Tramite en el banco', 1,
       cerrada_ini + 2 + time '12:00', 'Incidencia Autorizada', 1 FROM fechas;

-- La lista de la semana cerrada y la de la abierta hasta hoy las calcula el procedimiento de la
-- lista de asistencia (1x_*), el mismo que usa el programa.
DO $$
DECLARE
    dIni date;
BEGIN
    SELECT cerrada_ini INTO dIni FROM fechas;
    IF EXISTS (SELECT 1 FROM pg_proc WHERE proname = 'sp_listaasistencia_procesa') THEN
        PERFORM sp_ListaAsistencia_Procesa(dIni, current_date);
        -- Sin listas abiertas que avisar al cargar la base.
        DELETE FROM ListaAsistenciaEstado;
    END IF;
END $$;

-- ============================================================================================
-- Tiempo extra y bonos
-- ============================================================================================

INSERT INTO BonosPeriodos (Periodo, Mes, Anio, Estatus)
SELECT bono_periodo, bono_periodo % 100, bono_periodo / 100, 0 FROM fechas
UNION ALL
SELECT p, p % 100, p / 100, 1
  FROM (SELECT extract(year FROM m)::integer * 100 + extract(month FROM m)::integer AS p
          FROM (SELECT make_date(bono_periodo / 100, bono_periodo % 100, 1) - interval '1 month' AS m FROM fechas) a) b;

-- Tiempo extra capturado en el mes del periodo de bonos.
INSERT INTO TiempoExtra (Periodo, Fecha, IdEmpleado, HorasExtraCap, MinutosExcluidos, Observaciones, Estatus, Autorizado)
SELECT extract(year FROM t.fecha)::integer * 100 + extract(month FROM t.fecha)::integer, t.fecha,
       t.id, t.horas, 0, t.obs, 0, t.autorizado
  FROM (SELECT greatest(f.cerrada_ini, make_date(f.bono_periodo / 100, f.bono_periodo % 100, 1)) + v.dias AS fecha,
               v.id, v.horas, v.obs, v.autorizado
          FROM fechas f
         CROSS JOIN (VALUES (1, 30, 2, 'Inventario de fin de mes', 0),
                            (2, 31, 3, 'Reparto extraordinario', 0),
                            (3, 32, 1, 'Cambio de turno', 1)) v(dias, id, horas, obs, autorizado)) t;

-- Bonos asignados y los registrados del periodo anterior (ya exportados).
INSERT INTO BonosRelacion (IdBono, IdEmpleado)
SELECT b.IdBono, e.idempleado
  FROM Empleados e
  JOIN BonosCatalogo b ON b.Descripcion IN ('Puntualidad', 'Asistencia')
 WHERE e.iddepartamento IN (3, 4, 5) AND e.estadoempleado <> 'B' AND e.idpuesto <> 27
UNION ALL
SELECT 4, idempleado FROM Empleados WHERE idempleado IN (14, 25, 28)
UNION ALL
SELECT 3, idempleado FROM Empleados WHERE idempleado IN (15, 18, 24, 30, 31);

INSERT INTO BonosDetalle (IdBono, IdEmpleado, Periodo, PorcBono, Monto, FechaRegistro, IdGerente, Estatus, Observaciones)
SELECT r.IdBono, r.IdEmpleado, p.Periodo,
       CASE WHEN c.EsFijo = 1 THEN 100 ELSE 80 END,
       CASE WHEN c.EsFijo = 1 THEN c.Monto ELSE round(c.Monto * 0.8, 2) END,
       (make_date(p.Anio, p.Mes, 1) + interval '1 month' - interval '1 day')::date + time '12:00',
       d.IdEmpleado, 1, ''
  FROM BonosRelacion r
  JOIN BonosCatalogo c ON c.IdBono = r.IdBono
  JOIN Empleados e ON e.idempleado = r.IdEmpleado
  JOIN Departamentos d ON d.IdDepartamento = e.iddepartamento
 CROSS JOIN (SELECT Periodo, Mes, Anio FROM BonosPeriodos WHERE Estatus = 1) p;

-- ============================================================================================
-- Vacaciones y expediente
-- ============================================================================================

-- Periodos vacacionales de algunos empleados, con la regla del procedimiento del programa
-- (1x_*: sp_GeneraPeriodosVacacionales); Gabriela Rios ya tomo cuatro dias del periodo que
-- esta por vencer.
DO $$
BEGIN
    IF EXISTS (SELECT 1 FROM pg_proc WHERE proname = 'sp_generaperiodosvacacionales') THEN
        PERFORM sp_GeneraPeriodosVacacionales(id) FROM unnest(ARRAY[8, 14, 28, 29]) id;
        INSERT INTO ControlVacacionesDias (IdPeriodo, IdTControlVacaciones, FechaInicial, FechaFinal,
                                           DiasVacaciones, DiasDescanso)
        SELECT v.IdPeriodo, NULL, v.FechaFinal + 20, v.FechaFinal + 23, 4, 0
          FROM ControlVacaciones v
         WHERE v.IdEmpleado = 8 AND v.NoAnio = 2;
    END IF;
END $$;

INSERT INTO ArchivoEmpleados (IdEmpleado, Documento, Extension, Descripcion) VALUES
    (28, convert_to('Contrato individual de trabajo de Juan Pérez López.', 'UTF8'), '.txt', 'Contrato'),
    (28, convert_to('Comprobante de domicilio.', 'UTF8'), '.txt', 'Comprobante de domicilio');

-- ============================================================================================
-- Las identidades siguen despues de los numeros cargados.
-- ============================================================================================

DO $$
DECLARE
    c record;
BEGIN
    FOR c IN SELECT table_schema, table_name, column_name
               FROM information_schema.columns
              WHERE is_identity = 'YES' AND table_schema IN ('public', 'ctpelletia_del_ba')
    LOOP
        EXECUTE format('SELECT setval(pg_get_serial_sequence(%L, %L), coalesce((SELECT max(%I) FROM %I.%I), 0) + 1, false)',
                       c.table_schema || '.' || c.table_name, c.column_name, c.column_name,
                       c.table_schema, c.table_name);
    END LOOP;
END $$;
