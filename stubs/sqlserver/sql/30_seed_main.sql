-- Stand-in data: the main database SolreRelPpal (the one configuracion.ini names).
-- T-SQL, run through the SQL Server stand-in in SolreRelPpal, after 20_erp_schema.sql and BEFORE
-- SolreRel's migration (SplashPreciosDs.EjecutarMigracion), which reads sucursales to find the
-- branch databases and adds its own columns to it.
--
-- $(SOLREREL_SQL_PORT) is replaced by the loader with the stand-in's port (sqlcmd style).

-- The company of the main database.
INSERT INTO SACONF (CodSucu, Descrip, RIF, NroSerial, KeySerial, IdVersion, Factor, FactorM, UsaFactorM, EsMoneda, SimbFac, MesCurso)
VALUES ('00000', 'SOLREREL PRINCIPAL C.A.', 'J-00000000-0', 'SR-PPAL-0001', 'KS-PPAL-0001', 9070300, 40.00, 40.00, 1, 1, '$', '202501')
GO

-- Levels and users (passwords 1234 and 5678, for frmLoginPermiso). A user's level is CONVERT(INT, SData2[193] + SData1[77]): '0' + '1' is level
-- 1, '0' + '2' is level 2. SolreRel's migration gives level 1 every menu (DsPermisoMenu Resp 1)
-- and every other level none.
INSERT INTO SSNIVL (CodNivl, Descrip) VALUES (1, 'ADMINISTRADOR')
INSERT INTO SSNIVL (CodNivl, Descrip) VALUES (2, 'VENDEDOR')
GO
INSERT INTO SSUSRS (CodUsua, Descrip, Password, SData1, SData2) VALUES ('001', 'ADMINISTRADOR', '1234', REPLICATE('0', 76) + '1', REPLICATE('0', 193))
INSERT INTO SSUSRS (CodUsua, Descrip, Password, SData1, SData2) VALUES ('VEND01', 'VENDEDOR UNO', '5678', REPLICATE('0', 76) + '2', REPLICATE('0', 193))
GO

-- SolreRel's own table of branch connections. It is not created by the migration, which only adds
-- its option columns (TipoConex, Revision, precio1..3, redondeo, telegram_token, ...) with their
-- defaults, so it is created here with the columns that come before those.
CREATE TABLE sucursales (
    seq int IDENTITY(1,1) NOT NULL,
    sucursal varchar(60) NULL,
    servidor varchar(60) NULL,
    basededatos varchar(60) NULL,
    usuario varchar(30) NULL,
    clave varchar(60) NULL,
    ip varchar(20) NULL,
    local varchar(1) NULL,
    principal varchar(1) NULL,
    soloconsulta varchar(1) NULL,
    sivanova varchar(1) NULL,
    CONSTRAINT PK_sucursales PRIMARY KEY (seq)
)
GO
INSERT INTO sucursales (sucursal, servidor, basededatos, usuario, clave, ip, local, principal, soloconsulta, sivanova)
VALUES ('SUCURSAL UNO', '127.0.0.1,$(SOLREREL_SQL_PORT)', 'Sucursal1', 'sa', 'SolreRel.2024', '127.0.0.1', 'S', 'S', 'N', '0')
INSERT INTO sucursales (sucursal, servidor, basededatos, usuario, clave, ip, local, principal, soloconsulta, sivanova)
VALUES ('SUCURSAL DOS', '127.0.0.1,$(SOLREREL_SQL_PORT)', 'Sucursal2', 'sa', 'SolreRel.2024', '127.0.0.1', 'S', 'N', 'N', '0')
GO

-- 002's sync buffer (SyncherInc.IngOpSyncher writes it); no code creates it.
CREATE TABLE syncher_buffer (
    operacion varchar(10) NULL,
    clave varchar(100) NULL,
    data varchar(4000) NULL
)
GO
