-- Stand-in for the ERP's database schema, as far as SolreRel uses it.
-- T-SQL, run through the SQL Server stand-in in each database: SolreRelPpal, Sucursal1, Sucursal2.
--
-- Each table holds ONLY the columns that SolreRel's own SQL reads or writes (ModulePrincipal,
-- SplashPreciosDs' views and triggers, the frm*.vb forms, and the TableAdapters' CommandText in
-- DsDatos*, DsDatosLocal* and CaltaVex*). Types are chosen for what that SQL does with them:
-- document kinds compared with numbers (TipoCxC=10) are int, flags are smallint.
--
-- Not here, because SolreRel's migration (SplashPreciosDs.EjecutarMigracion) creates or extends
-- them: DS_CONEX, DS_HISTORY, DS_Balanza_Conf, SolreRelMenu, DsPermisoMenu, SolreRelCon,
-- SolreRelMoneda, SolreRelTasas, SolreRelPlanillaImp, SolreRelDatosImp, DsAuditoria,
-- Ds_telegram_destinos, SAINSTA_10, SACOMP_10, SACOMP_11, the SATAXES columns Formato and
-- EsCorrel, the later SAPROD_10/SASERV_10 columns, its views (VW_ADM_SAACXC_DS, ...), triggers
-- and procedures. The tables at the end (SAPROD_10, SASERV_10, SAPROD_11, Ds_Precio_AuditTable)
-- are ones the migration expects to exist already and only alters or fills.

-- ---------------------------------------------------------------------------------------------
-- Company settings, users, levels
-- ---------------------------------------------------------------------------------------------
CREATE TABLE SACONF (
    CodSucu varchar(5) NOT NULL DEFAULT '00000',
    Descrip varchar(60) NULL,
    RIF varchar(15) NULL,
    NroSerial varchar(20) NULL,
    KeySerial varchar(40) NULL,
    IdVersion int NOT NULL DEFAULT 0,
    Factor decimal(28,4) NOT NULL DEFAULT 0,
    FactorM decimal(28,4) NOT NULL DEFAULT 0,
    UsaFactorM smallint NOT NULL DEFAULT 0,
    EsMoneda smallint NOT NULL DEFAULT 0,
    SimbFac varchar(5) NULL,
    MesCurso varchar(6) NULL,
    CorrelUNC smallint NOT NULL DEFAULT 0,
    ImpFleteV smallint NOT NULL DEFAULT 0,
    Imagen image NULL,
    CONSTRAINT PK_SACONF PRIMARY KEY (CodSucu)
)
GO
CREATE TABLE SSNIVL (
    CodNivl int NOT NULL,
    Descrip varchar(40) NULL,
    CONSTRAINT PK_SSNIVL PRIMARY KEY (CodNivl)
)
GO
-- A user's level is read from SData2 (character 193) and SData1 (character 77); frmLoginPermiso
-- compares Password as stored.
CREATE TABLE SSUSRS (
    CodUsua varchar(10) NOT NULL,
    Descrip varchar(40) NULL,
    Password varchar(20) NULL,
    SData1 varchar(255) NULL,
    SData2 varchar(255) NULL,
    CONSTRAINT PK_SSUSRS PRIMARY KEY (CodUsua)
)
GO
CREATE TABLE SACORRELSIS (
    FieldName varchar(20) NOT NULL,
    ValueInt int NOT NULL DEFAULT 0,
    LenCorrel int NOT NULL DEFAULT 8,
    CONSTRAINT PK_SACORRELSIS PRIMARY KEY (FieldName)
)
GO
-- Field and table registry of the ERP's user-defined field groups.
CREATE TABLE SATABL (
    tablename varchar(40) NULL,
    tablealias varchar(60) NULL
)
GO
CREATE TABLE SAFIEL (
    tablename varchar(40) NULL,
    fieldname varchar(40) NULL,
    fieldalias varchar(60) NULL,
    datatype varchar(20) NULL,
    selectable varchar(1) NULL,
    searchable varchar(1) NULL,
    sortable varchar(1) NULL,
    autosearch varchar(1) NULL,
    mandatory varchar(1) NULL
)
GO
CREATE TABLE SAAGRUPOS (
    CodTbl varchar(20) NOT NULL,
    NumGrp int NOT NULL,
    NombreGrp varchar(40) NULL,
    AliasGrp varchar(60) NULL,
    EsTrans smallint NOT NULL DEFAULT 0,
    NMeses int NOT NULL DEFAULT 0,
    NMovim int NOT NULL DEFAULT 0
)
GO
CREATE TABLE SAACAMPOS (
    CodTbl varchar(20) NOT NULL,
    NumGrp int NOT NULL,
    NombCpo varchar(40) NOT NULL,
    AliasCpo varchar(60) NULL,
    TipoCpo int NOT NULL DEFAULT 0,
    Longitud int NOT NULL DEFAULT 0,
    Requerido smallint NOT NULL DEFAULT 0,
    CBusqueda smallint NOT NULL DEFAULT 0
)
GO
CREATE TABLE SAAOPER (
    CodTbl varchar(20) NOT NULL,
    NumGrp int NOT NULL,
    NroOper int NOT NULL,
    PdtAReq smallint NOT NULL DEFAULT 0
)
GO
CREATE TABLE SFTITM (
    folderid varchar(10) NULL
)
GO
CREATE TABLE SAOPER (
    CodOper varchar(10) NOT NULL,
    Descrip varchar(60) NULL,
    Clase varchar(20) NULL,
    TipoOpe varchar(1) NULL,
    Rango varchar(20) NULL,
    Activo smallint NOT NULL DEFAULT 1,
    CONSTRAINT PK_SAOPER PRIMARY KEY (CodOper)
)
GO

-- ---------------------------------------------------------------------------------------------
-- Taxes
-- ---------------------------------------------------------------------------------------------
CREATE TABLE SATAXES (
    CodTaxs varchar(5) NOT NULL,
    Descrip varchar(40) NULL,
    MtoTax decimal(28,4) NOT NULL DEFAULT 0,
    EsPorct smallint NOT NULL DEFAULT 1,
    CONSTRAINT PK_SATAXES PRIMARY KEY (CodTaxs)
)
GO
CREATE TABLE SARGORET (
    CodTaxs varchar(5) NOT NULL,
    NroUnico int NOT NULL,
    Monto decimal(28,4) NOT NULL DEFAULT 0
)
GO

-- ---------------------------------------------------------------------------------------------
-- Catalogue: instances (departments), products, services, stock
-- ---------------------------------------------------------------------------------------------
CREATE TABLE SAINSTA (
    CodInst int NOT NULL,
    Descrip varchar(40) NULL,
    InsPadre int NOT NULL DEFAULT 0,
    TipoIns smallint NOT NULL DEFAULT 0,
    Nivel int NOT NULL DEFAULT 1,
    Descto decimal(28,4) NOT NULL DEFAULT 0,
    DEsComp smallint NOT NULL DEFAULT 0,
    DEsSeri smallint NOT NULL DEFAULT 0,
    DEsLote smallint NOT NULL DEFAULT 0,
    DEsComi smallint NOT NULL DEFAULT 0,
    DEsCorrel smallint NOT NULL DEFAULT 0,
    DigitosC int NOT NULL DEFAULT 0,
    DEsTabla smallint NOT NULL DEFAULT 0,
    CONSTRAINT PK_SAINSTA PRIMARY KEY (CodInst)
)
GO
CREATE TABLE SAPROD (
    CodProd varchar(15) NOT NULL,
    Descrip varchar(60) NULL,
    Descrip2 varchar(60) NULL,
    Descrip3 varchar(60) NULL,
    CodInst int NOT NULL DEFAULT 0,
    Activo smallint NOT NULL DEFAULT 1,
    Refere varchar(15) NULL,
    Marca varchar(20) NULL,
    Unidad varchar(10) NULL,
    UndEmpaq varchar(10) NULL,
    CantEmpaq decimal(28,4) NOT NULL DEFAULT 0,
    EsEmpaque smallint NOT NULL DEFAULT 0,
    Precio1 decimal(28,4) NOT NULL DEFAULT 0,
    Precio2 decimal(28,4) NOT NULL DEFAULT 0,
    Precio3 decimal(28,4) NOT NULL DEFAULT 0,
    PrecioU decimal(28,4) NOT NULL DEFAULT 0,
    PrecioU2 decimal(28,4) NOT NULL DEFAULT 0,
    PrecioU3 decimal(28,4) NOT NULL DEFAULT 0,
    PrecioI1 decimal(28,4) NOT NULL DEFAULT 0,
    PrecioI2 decimal(28,4) NOT NULL DEFAULT 0,
    PrecioI3 decimal(28,4) NOT NULL DEFAULT 0,
    PrecioIU1 decimal(28,4) NOT NULL DEFAULT 0,
    PrecioIU2 decimal(28,4) NOT NULL DEFAULT 0,
    PrecioIU3 decimal(28,4) NOT NULL DEFAULT 0,
    CostAct decimal(28,4) NOT NULL DEFAULT 0,
    CostAnt decimal(28,4) NOT NULL DEFAULT 0,
    CostPro decimal(28,4) NOT NULL DEFAULT 0,
    Existen decimal(28,4) NOT NULL DEFAULT 0,
    ExUnidad decimal(28,4) NOT NULL DEFAULT 0,
    Minimo decimal(28,4) NOT NULL DEFAULT 0,
    Maximo decimal(28,4) NOT NULL DEFAULT 0,
    Pedido decimal(28,4) NOT NULL DEFAULT 0,
    Compro decimal(28,4) NOT NULL DEFAULT 0,
    EsExento smallint NOT NULL DEFAULT 0,
    EsImport smallint NOT NULL DEFAULT 0,
    EsPesa smallint NOT NULL DEFAULT 0,
    ExDecimal smallint NOT NULL DEFAULT 0,
    DEsComp smallint NOT NULL DEFAULT 0,
    DEsLote smallint NOT NULL DEFAULT 0,
    DEsSeri smallint NOT NULL DEFAULT 0,
    DEsVence smallint NOT NULL DEFAULT 0,
    Peso decimal(28,4) NOT NULL DEFAULT 0,
    Tara decimal(28,4) NOT NULL DEFAULT 0,
    Volumen decimal(28,4) NOT NULL DEFAULT 0,
    UndVol varchar(10) NULL,
    CONSTRAINT PK_SAPROD PRIMARY KEY (CodProd)
)
GO
-- Alternate product codes.
CREATE TABLE SAPART (
    CodAlte varchar(25) NOT NULL
)
GO
CREATE TABLE SASERV (
    CodServ varchar(15) NOT NULL,
    Descrip varchar(60) NULL,
    Descrip2 varchar(60) NULL,
    Descrip3 varchar(60) NULL,
    CodInst int NOT NULL DEFAULT 0,
    Clase varchar(20) NULL,
    Activo smallint NOT NULL DEFAULT 1,
    Unidad varchar(10) NULL,
    Precio1 decimal(28,4) NOT NULL DEFAULT 0,
    Precio2 decimal(28,4) NOT NULL DEFAULT 0,
    Precio3 decimal(28,4) NOT NULL DEFAULT 0,
    PrecioI1 decimal(28,4) NOT NULL DEFAULT 0,
    PrecioI2 decimal(28,4) NOT NULL DEFAULT 0,
    PrecioI3 decimal(28,4) NOT NULL DEFAULT 0,
    Costo decimal(28,4) NOT NULL DEFAULT 0,
    Comision decimal(28,4) NOT NULL DEFAULT 0,
    EsPorComi smallint NOT NULL DEFAULT 0,
    EsPorCost smallint NOT NULL DEFAULT 0,
    EsExento smallint NOT NULL DEFAULT 0,
    EsVenta smallint NOT NULL DEFAULT 1,
    EsCompra smallint NOT NULL DEFAULT 0,
    EsImport smallint NOT NULL DEFAULT 0,
    UsaServ smallint NOT NULL DEFAULT 0,
    CONSTRAINT PK_SASERV PRIMARY KEY (CodServ)
)
GO
CREATE TABLE SATAXPRD (
    CodProd varchar(15) NOT NULL,
    CodTaxs varchar(5) NOT NULL,
    Monto decimal(28,4) NOT NULL DEFAULT 0,
    EsPorct smallint NOT NULL DEFAULT 1,
    CONSTRAINT PK_SATAXPRD PRIMARY KEY (CodProd, CodTaxs)
)
GO
CREATE TABLE SATAXSRV (
    CodServ varchar(15) NOT NULL,
    CodTaxs varchar(5) NOT NULL,
    Monto decimal(28,4) NOT NULL DEFAULT 0,
    EsPorct smallint NOT NULL DEFAULT 1,
    CONSTRAINT PK_SATAXSRV PRIMARY KEY (CodServ, CodTaxs)
)
GO
CREATE TABLE SADEPO (
    CodUbic varchar(10) NOT NULL,
    Descrip varchar(40) NULL,
    Activo smallint NOT NULL DEFAULT 1,
    CONSTRAINT PK_SADEPO PRIMARY KEY (CodUbic)
)
GO
CREATE TABLE SAEXIS (
    CodProd varchar(15) NOT NULL,
    CodUbic varchar(10) NOT NULL,
    Existen decimal(28,4) NOT NULL DEFAULT 0,
    CONSTRAINT PK_SAEXIS PRIMARY KEY (CodProd, CodUbic)
)
GO
CREATE TABLE SALOTE (
    CodProd varchar(15) NOT NULL,
    NroLote varchar(20) NOT NULL,
    Cantidad decimal(28,4) NOT NULL DEFAULT 0,
    FechaV datetime NULL,
    Precio1 decimal(28,4) NOT NULL DEFAULT 0,
    Precio2 decimal(28,4) NOT NULL DEFAULT 0,
    Precio3 decimal(28,4) NOT NULL DEFAULT 0,
    PrecioU decimal(28,4) NOT NULL DEFAULT 0,
    PrecioU1 decimal(28,4) NOT NULL DEFAULT 0,
    PrecioU2 decimal(28,4) NOT NULL DEFAULT 0,
    PrecioU3 decimal(28,4) NOT NULL DEFAULT 0
)
GO
-- Price offers: SAOFER heads (Respon names the price, 1 to 3), SAITEO lines.
CREATE TABLE SAOFER (
    NumeroD varchar(20) NOT NULL,
    FechaV datetime NULL,
    Respon varchar(10) NULL,
    CONSTRAINT PK_SAOFER PRIMARY KEY (NumeroD)
)
GO
CREATE TABLE SAITEO (
    NumeroD varchar(20) NOT NULL,
    CodItem varchar(15) NOT NULL,
    TipoOfe int NOT NULL DEFAULT 0,
    Medida int NOT NULL DEFAULT 1,
    Monto decimal(28,4) NOT NULL DEFAULT 0
)
GO
-- Payment instruments with their exchange rate (Clase BS, USD or another currency).
CREATE TABLE SATARJ (
    CodTarj varchar(10) NOT NULL,
    Descrip varchar(40) NULL,
    Clase varchar(10) NULL,
    TipoIns int NOT NULL DEFAULT 0,
    Monto decimal(28,4) NOT NULL DEFAULT 0,
    Activo smallint NOT NULL DEFAULT 1,
    CONSTRAINT PK_SATARJ PRIMARY KEY (CodTarj)
)
GO
CREATE TABLE TaSpMultiCurrency (
    IdCurrency int NOT NULL,
    Factor decimal(28,4) NOT NULL DEFAULT 0,
    CONSTRAINT PK_TaSpMultiCurrency PRIMARY KEY (IdCurrency)
)
GO

-- ---------------------------------------------------------------------------------------------
-- Parties: customers, suppliers, sellers, service staff
-- ---------------------------------------------------------------------------------------------
CREATE TABLE SACLIE (
    CodClie varchar(15) NOT NULL,
    Descrip varchar(60) NULL,
    ID3 varchar(15) NULL,
    TipoCli int NOT NULL DEFAULT 0,
    EsMoneda smallint NOT NULL DEFAULT 0,
    CONSTRAINT PK_SACLIE PRIMARY KEY (CodClie)
)
GO
CREATE TABLE SAPROV (
    CodProv varchar(15) NOT NULL,
    Descrip varchar(60) NULL,
    ID3 varchar(15) NULL,
    Represent varchar(40) NULL,
    Direc1 varchar(60) NULL,
    Email varchar(60) NULL,
    TipoPrv int NOT NULL DEFAULT 0,
    TipoID int NOT NULL DEFAULT 0,
    EsReten smallint NOT NULL DEFAULT 0,
    EsMoneda smallint NOT NULL DEFAULT 0,
    Activo smallint NOT NULL DEFAULT 1,
    FechaE datetime NULL,
    Pais int NOT NULL DEFAULT 0,
    Estado int NOT NULL DEFAULT 0,
    Ciudad int NOT NULL DEFAULT 0,
    CONSTRAINT PK_SAPROV PRIMARY KEY (CodProv)
)
GO
CREATE TABLE SAVEND (
    CodVend varchar(10) NOT NULL,
    Descrip varchar(60) NULL,
    EsComiPV smallint NOT NULL DEFAULT 0,
    CONSTRAINT PK_SAVEND PRIMARY KEY (CodVend)
)
GO
-- Commission ranges of a seller.
CREATE TABLE SACVEN (
    CodVend varchar(10) NOT NULL,
    NroUnico int NOT NULL,
    TipoRgo int NOT NULL DEFAULT 0,
    Monto decimal(28,4) NOT NULL DEFAULT 0
)
GO
CREATE TABLE SAMECA (
    CodMeca varchar(10) NOT NULL,
    Descrip varchar(60) NULL,
    DEsComi smallint NOT NULL DEFAULT 0,
    Monto decimal(28,4) NOT NULL DEFAULT 0,
    CONSTRAINT PK_SAMECA PRIMARY KEY (CodMeca)
)
GO

-- ---------------------------------------------------------------------------------------------
-- Sales: SAFACT heads (TipoFac A invoice, B return, C delivery note, D its return), lines,
-- taxes and payment forms
-- ---------------------------------------------------------------------------------------------
CREATE TABLE SAFACT (
    NroUnico int IDENTITY(1,1) NOT NULL,
    CodSucu varchar(5) NOT NULL DEFAULT '00000',
    TipoFac varchar(1) NOT NULL,
    NumeroD varchar(20) NOT NULL,
    NumeroR varchar(20) NULL,
    NumeroF varchar(20) NULL,
    NumeroP varchar(20) NULL,
    NumeroC varchar(20) NULL,
    NumeroT varchar(20) NULL,
    NumeroZ varchar(20) NULL,
    NroCtrol varchar(20) NULL,
    OrdenC varchar(20) NULL,
    CodClie varchar(15) NULL,
    Descrip varchar(60) NULL,
    ID3 varchar(15) NULL,
    Direc1 varchar(60) NULL,
    Direc2 varchar(60) NULL,
    Direc3 varchar(60) NULL,
    ZipCode varchar(10) NULL,
    Telef varchar(30) NULL,
    CodVend varchar(10) NULL,
    CodOper varchar(10) NULL,
    CodUbic varchar(10) NULL,
    CodUsua varchar(10) NULL,
    CodEsta varchar(10) NULL,
    Signo int NOT NULL DEFAULT 1,
    Factor decimal(28,4) NOT NULL DEFAULT 0,
    FechaE datetime NULL,
    FechaI datetime NULL,
    FechaT datetime NULL,
    FechaV datetime NULL,
    FechaR datetime NULL,
    Monto decimal(28,4) NOT NULL DEFAULT 0,
    MtoTax decimal(28,4) NOT NULL DEFAULT 0,
    MtoTotal decimal(28,4) NOT NULL DEFAULT 0,
    TGravable decimal(28,4) NOT NULL DEFAULT 0,
    TGravable0 decimal(28,4) NOT NULL DEFAULT 0,
    TExento decimal(28,4) NOT NULL DEFAULT 0,
    TotalPrd decimal(28,4) NOT NULL DEFAULT 0,
    TotalSrv decimal(28,4) NOT NULL DEFAULT 0,
    CostoPrd decimal(28,4) NOT NULL DEFAULT 0,
    CostoSrv decimal(28,4) NOT NULL DEFAULT 0,
    Descto1 decimal(28,4) NOT NULL DEFAULT 0,
    Descto2 decimal(28,4) NOT NULL DEFAULT 0,
    DesctoP decimal(28,4) NOT NULL DEFAULT 0,
    Fletes decimal(28,4) NOT NULL DEFAULT 0,
    Contado decimal(28,4) NOT NULL DEFAULT 0,
    Credito decimal(28,4) NOT NULL DEFAULT 0,
    CancelI decimal(28,4) NOT NULL DEFAULT 0,
    CancelA decimal(28,4) NOT NULL DEFAULT 0,
    CancelE decimal(28,4) NOT NULL DEFAULT 0,
    CancelC decimal(28,4) NOT NULL DEFAULT 0,
    CancelT decimal(28,4) NOT NULL DEFAULT 0,
    CancelG decimal(28,4) NOT NULL DEFAULT 0,
    Cambio decimal(28,4) NOT NULL DEFAULT 0,
    RetenIVA decimal(28,4) NOT NULL DEFAULT 0,
    MtoExtra decimal(28,4) NOT NULL DEFAULT 0,
    MtoFinanc decimal(28,4) NOT NULL DEFAULT 0,
    MtoComiVta decimal(28,4) NOT NULL DEFAULT 0,
    MtoComiCob decimal(28,4) NOT NULL DEFAULT 0,
    MtoComiVtaD decimal(28,4) NOT NULL DEFAULT 0,
    MtoComiCobD decimal(28,4) NOT NULL DEFAULT 0,
    DetalChq varchar(40) NULL,
    NGiros int NOT NULL DEFAULT 0,
    NMeses int NOT NULL DEFAULT 0,
    TipoTraE varchar(10) NULL,
    Notas1 varchar(60) NULL,
    Notas2 varchar(60) NULL,
    Notas3 varchar(60) NULL,
    Notas4 varchar(60) NULL,
    Notas5 varchar(60) NULL,
    Notas6 varchar(60) NULL,
    Notas7 varchar(60) NULL,
    Notas8 varchar(60) NULL,
    Notas9 varchar(60) NULL,
    Notas10 varchar(60) NULL,
    CONSTRAINT PK_SAFACT PRIMARY KEY (CodSucu, TipoFac, NumeroD)
)
GO
CREATE TABLE SAITEMFAC (
    CodSucu varchar(5) NOT NULL DEFAULT '00000',
    TipoFac varchar(1) NOT NULL,
    NumeroD varchar(20) NOT NULL,
    NroLinea int NOT NULL,
    NroLineaC int NOT NULL DEFAULT 0,
    OTipo varchar(1) NULL,
    ONumero varchar(20) NULL,
    CodItem varchar(15) NULL,
    CodUbic varchar(10) NULL,
    CodVend varchar(10) NULL,
    CodMeca varchar(10) NULL,
    Descrip1 varchar(60) NULL,
    Descrip2 varchar(60) NULL,
    Descrip3 varchar(60) NULL,
    Descrip4 varchar(60) NULL,
    Descrip5 varchar(60) NULL,
    Descrip6 varchar(60) NULL,
    Descrip7 varchar(60) NULL,
    Descrip8 varchar(60) NULL,
    Descrip9 varchar(60) NULL,
    Descrip10 varchar(60) NULL,
    Signo int NOT NULL DEFAULT 1,
    Cantidad decimal(28,4) NOT NULL DEFAULT 0,
    CantidadA decimal(28,4) NOT NULL DEFAULT 0,
    CantMayor decimal(28,4) NOT NULL DEFAULT 0,
    Precio decimal(28,4) NOT NULL DEFAULT 0,
    PriceO decimal(28,4) NOT NULL DEFAULT 0,
    TotalItem decimal(28,4) NOT NULL DEFAULT 0,
    Costo decimal(28,4) NOT NULL DEFAULT 0,
    MtoTax decimal(28,4) NOT NULL DEFAULT 0,
    MtoTaxO decimal(28,4) NOT NULL DEFAULT 0,
    Descto decimal(28,4) NOT NULL DEFAULT 0,
    EsExento smallint NOT NULL DEFAULT 0,
    EsServ smallint NOT NULL DEFAULT 0,
    EsUnid smallint NOT NULL DEFAULT 0,
    DEsComp smallint NOT NULL DEFAULT 0,
    TipoPVP int NOT NULL DEFAULT 1,
    NroLote varchar(20) NULL,
    NroUnicoL int NOT NULL DEFAULT 0,
    FechaE datetime NULL,
    FechaL datetime NULL,
    FechaV datetime NULL,
    CONSTRAINT PK_SAITEMFAC PRIMARY KEY (CodSucu, TipoFac, NumeroD, NroLinea)
)
GO
CREATE TABLE SATAXVTA (
    CodSucu varchar(5) NOT NULL DEFAULT '00000',
    TipoFac varchar(1) NOT NULL,
    NumeroD varchar(20) NOT NULL,
    CodTaxs varchar(5) NOT NULL,
    TGravable decimal(28,4) NOT NULL DEFAULT 0,
    MtoTax decimal(28,4) NOT NULL DEFAULT 0,
    Monto decimal(28,4) NOT NULL DEFAULT 0,
    FechaE datetime NULL
)
GO
CREATE TABLE SATAXITF (
    CodSucu varchar(5) NOT NULL DEFAULT '00000',
    TipoFac varchar(1) NOT NULL,
    NumeroD varchar(20) NOT NULL,
    NroLinea int NOT NULL
)
GO
CREATE TABLE SAIPAVTA (
    TipoFac varchar(1) NOT NULL,
    NumeroD varchar(20) NOT NULL,
    CodPago varchar(10) NULL,
    Descrip varchar(40) NULL,
    Monto decimal(28,4) NOT NULL DEFAULT 0
)
GO
CREATE TABLE TaSpIPaVtaV2 (
    TipoFac varchar(1) NOT NULL,
    NumeroD varchar(20) NOT NULL,
    Descrip varchar(40) NULL,
    Monto decimal(28,4) NOT NULL DEFAULT 0,
    NroLote varchar(20) NULL,
    FechaE datetime NULL
)
GO

-- ---------------------------------------------------------------------------------------------
-- Purchases: SACOMP heads (TipoCom H invoice, I return, L order, J delivery note, ...), lines
-- ---------------------------------------------------------------------------------------------
CREATE TABLE SACOMP (
    NroUnico int IDENTITY(1,1) NOT NULL,
    CodSucu varchar(5) NOT NULL DEFAULT '00000',
    TipoCom varchar(1) NOT NULL,
    NumeroD varchar(20) NOT NULL,
    NumeroN varchar(20) NULL,
    NumeroR varchar(20) NULL,
    NroCtrol varchar(20) NULL,
    OrdenC varchar(20) NULL,
    CodProv varchar(15) NOT NULL,
    Descrip varchar(60) NULL,
    ID3 varchar(15) NULL,
    CodOper varchar(10) NULL,
    CodUsua varchar(10) NULL,
    Signo int NOT NULL DEFAULT 1,
    Factor decimal(28,4) NOT NULL DEFAULT 0,
    FechaE datetime NULL,
    FechaI datetime NULL,
    FechaT datetime NULL,
    FechaV datetime NULL,
    Monto decimal(28,4) NOT NULL DEFAULT 0,
    MtoTax decimal(28,4) NOT NULL DEFAULT 0,
    MtoTotal decimal(28,4) NOT NULL DEFAULT 0,
    TGravable decimal(28,4) NOT NULL DEFAULT 0,
    TGravable0 decimal(28,4) NOT NULL DEFAULT 0,
    TExento decimal(28,4) NOT NULL DEFAULT 0,
    Descto1 decimal(28,4) NOT NULL DEFAULT 0,
    Descto2 decimal(28,4) NOT NULL DEFAULT 0,
    DesctoP decimal(28,4) NOT NULL DEFAULT 0,
    Fletes decimal(28,4) NOT NULL DEFAULT 0,
    RetenIVA decimal(28,4) NOT NULL DEFAULT 0,
    EsLibroI smallint NOT NULL DEFAULT 1,
    TipoTraE varchar(10) NULL,
    Notas1 varchar(60) NULL,
    Notas2 varchar(60) NULL,
    Notas3 varchar(60) NULL,
    Notas4 varchar(60) NULL,
    Notas5 varchar(60) NULL,
    Notas6 varchar(60) NULL,
    Notas7 varchar(60) NULL,
    Notas8 varchar(60) NULL,
    Notas9 varchar(60) NULL,
    Notas10 varchar(60) NULL,
    CONSTRAINT PK_SACOMP PRIMARY KEY (NroUnico)
)
GO
CREATE TABLE SAITEMCOM (
    CodSucu varchar(5) NOT NULL DEFAULT '00000',
    TipoCom varchar(1) NOT NULL,
    NumeroD varchar(20) NOT NULL,
    CodProv varchar(15) NOT NULL,
    NroLinea int NOT NULL,
    CodItem varchar(15) NULL,
    CodUbic varchar(10) NULL,
    Descrip1 varchar(60) NULL,
    Cantidad decimal(28,4) NOT NULL DEFAULT 0,
    Costo decimal(28,4) NOT NULL DEFAULT 0,
    Precio decimal(28,4) NOT NULL DEFAULT 0,
    TotalItem decimal(28,4) NOT NULL DEFAULT 0,
    MtoTax decimal(28,4) NOT NULL DEFAULT 0,
    EsServ smallint NOT NULL DEFAULT 0,
    EsUnid smallint NOT NULL DEFAULT 0,
    Precio1 decimal(28,4) NOT NULL DEFAULT 0,
    Precio2 decimal(28,4) NOT NULL DEFAULT 0,
    Precio3 decimal(28,4) NOT NULL DEFAULT 0,
    FechaE datetime NULL,
    FechaV datetime NULL,
    CONSTRAINT PK_SAITEMCOM PRIMARY KEY (CodSucu, TipoCom, NumeroD, CodProv, NroLinea)
)
GO

-- ---------------------------------------------------------------------------------------------
-- Inventory operations (adjustments, transfers): heads and lines
-- ---------------------------------------------------------------------------------------------
CREATE TABLE SAOPEI (
    CodSucu varchar(5) NOT NULL DEFAULT '00000',
    TipoOpI varchar(1) NOT NULL,
    NumeroD varchar(20) NOT NULL,
    CodEsta varchar(10) NULL,
    CodUsua varchar(10) NULL,
    CodUbic varchar(10) NULL,
    Signo int NOT NULL DEFAULT 1,
    FechaT datetime NULL,
    FechaE datetime NULL,
    Autori varchar(40) NULL,
    Respon varchar(40) NULL,
    Monto decimal(28,4) NOT NULL DEFAULT 0,
    CONSTRAINT PK_SAOPEI PRIMARY KEY (CodSucu, TipoOpI, NumeroD)
)
GO
CREATE TABLE SAITEMOPI (
    CodSucu varchar(5) NOT NULL DEFAULT '00000',
    TipoOpI varchar(1) NOT NULL,
    NumeroD varchar(20) NOT NULL,
    NroLinea int NOT NULL,
    CodItem varchar(15) NULL,
    CodUbic varchar(10) NULL,
    Descrip1 varchar(60) NULL,
    Cantidad decimal(28,4) NOT NULL DEFAULT 0,
    ExistAnt decimal(28,4) NOT NULL DEFAULT 0,
    Costo decimal(28,4) NOT NULL DEFAULT 0,
    TotalItem decimal(28,4) NOT NULL DEFAULT 0,
    EsUnid smallint NOT NULL DEFAULT 0,
    FechaE datetime NULL,
    FechaL datetime NULL,
    CONSTRAINT PK_SAITEMOPI PRIMARY KEY (CodSucu, TipoOpI, NumeroD, NroLinea)
)
GO

-- ---------------------------------------------------------------------------------------------
-- Receivables and payables (TipoCxC/TipoCxP: 10 invoice, 20 debit note, 31 credit note,
-- 41 payment, 81/82 VAT withholding, ...), their payments and taxes
-- ---------------------------------------------------------------------------------------------
CREATE TABLE SAACXC (
    NroUnico int IDENTITY(1,1) NOT NULL,
    CodSucu varchar(5) NOT NULL DEFAULT '00000',
    CodClie varchar(15) NOT NULL,
    TipoCxC varchar(2) NOT NULL,
    NumeroD varchar(20) NULL,
    NumeroN varchar(20) NULL,
    NumeroT varchar(20) NULL,
    NroCtrol varchar(20) NULL,
    Document varchar(60) NULL,
    CodVend varchar(10) NULL,
    CodOper varchar(10) NULL,
    CodUsua varchar(10) NULL,
    CodEsta varchar(10) NULL,
    Factor decimal(28,4) NOT NULL DEFAULT 0,
    FechaE datetime NULL,
    FechaI datetime NULL,
    FechaT datetime NULL,
    FechaV datetime NULL,
    FechaR datetime NULL,
    Monto decimal(28,4) NOT NULL DEFAULT 0,
    MontoNeto decimal(28,4) NOT NULL DEFAULT 0,
    MontoMEx decimal(28,4) NOT NULL DEFAULT 0,
    MtoTax decimal(28,4) NOT NULL DEFAULT 0,
    OrgTax decimal(28,4) NOT NULL DEFAULT 0,
    BaseImpo decimal(28,4) NOT NULL DEFAULT 0,
    TExento decimal(28,4) NOT NULL DEFAULT 0,
    RetenIVA decimal(28,4) NOT NULL DEFAULT 0,
    Saldo decimal(28,4) NOT NULL DEFAULT 0,
    SaldoMEx decimal(28,4) NOT NULL DEFAULT 0,
    SaldoOrg decimal(28,4) NOT NULL DEFAULT 0,
    EsReten smallint NOT NULL DEFAULT 0,
    EsLibroI smallint NOT NULL DEFAULT 0,
    FromTran smallint NOT NULL DEFAULT 0,
    TipoTraE varchar(10) NULL,
    Notas1 varchar(60) NULL,
    Notas2 varchar(60) NULL,
    Notas3 varchar(60) NULL,
    Notas4 varchar(60) NULL,
    Notas5 varchar(60) NULL,
    Notas6 varchar(60) NULL,
    Notas7 varchar(60) NULL,
    Notas8 varchar(60) NULL,
    Notas9 varchar(60) NULL,
    Notas10 varchar(60) NULL,
    CONSTRAINT PK_SAACXC PRIMARY KEY (NroUnico)
)
GO
CREATE TABLE SAPAGCXC (
    NroPpal int NOT NULL,
    NumeroD varchar(20) NULL,
    CodRete varchar(5) NULL,
    Descrip varchar(60) NULL
)
GO
CREATE TABLE SATAXCXC (
    NroPpal int NOT NULL,
    CodSucu varchar(5) NOT NULL DEFAULT '00000',
    CodTaxs varchar(5) NOT NULL,
    TGravable decimal(28,4) NOT NULL DEFAULT 0,
    MtoTax decimal(28,4) NOT NULL DEFAULT 0,
    Monto decimal(28,4) NOT NULL DEFAULT 0
)
GO
CREATE TABLE SAACXP (
    NroUnico int IDENTITY(1,1) NOT NULL,
    CodProv varchar(15) NOT NULL,
    TipoCxP varchar(2) NOT NULL,
    NumeroD varchar(20) NULL,
    NumeroN varchar(20) NULL,
    NroCtrol varchar(20) NULL,
    Document varchar(60) NULL,
    CodOper varchar(10) NULL,
    CodUsua varchar(10) NULL,
    Factor decimal(28,4) NOT NULL DEFAULT 0,
    FechaE datetime NULL,
    FechaI datetime NULL,
    FechaV datetime NULL,
    Monto decimal(28,4) NOT NULL DEFAULT 0,
    MontoNeto decimal(28,4) NOT NULL DEFAULT 0,
    MontoMEx decimal(28,4) NOT NULL DEFAULT 0,
    MtoTax decimal(28,4) NOT NULL DEFAULT 0,
    BaseImpo decimal(28,4) NOT NULL DEFAULT 0,
    TExento decimal(28,4) NOT NULL DEFAULT 0,
    RetenIVA decimal(28,4) NOT NULL DEFAULT 0,
    Saldo decimal(28,4) NOT NULL DEFAULT 0,
    SaldoMEx decimal(28,4) NOT NULL DEFAULT 0,
    EsReten smallint NOT NULL DEFAULT 0,
    EsUnPago smallint NOT NULL DEFAULT 0,
    EsLibroI smallint NOT NULL DEFAULT 0,
    FromTran smallint NOT NULL DEFAULT 0,
    TipoTraE varchar(10) NULL,
    Notas1 varchar(60) NULL,
    Notas2 varchar(60) NULL,
    Notas3 varchar(60) NULL,
    Notas4 varchar(60) NULL,
    Notas5 varchar(60) NULL,
    Notas6 varchar(60) NULL,
    Notas7 varchar(60) NULL,
    Notas8 varchar(60) NULL,
    Notas9 varchar(60) NULL,
    Notas10 varchar(60) NULL,
    CONSTRAINT PK_SAACXP PRIMARY KEY (NroUnico)
)
GO
CREATE TABLE SAPAGCXP (
    NroPpal int NOT NULL,
    NroRegi int NULL,
    CodRete varchar(5) NULL,
    CodOper varchar(10) NULL,
    Descrip varchar(60) NULL,
    EsReten smallint NOT NULL DEFAULT 0,
    Monto decimal(28,4) NOT NULL DEFAULT 0,
    BaseReten decimal(28,4) NOT NULL DEFAULT 0,
    Sustraendo decimal(28,4) NOT NULL DEFAULT 0
)
GO
CREATE TABLE SATAXCXP (
    NroPpal int NOT NULL,
    MtoTax decimal(28,4) NOT NULL DEFAULT 0
)
GO

-- ---------------------------------------------------------------------------------------------
-- The ERP's instance tree: every instance with its level (HLevel) and its path of five-digit
-- codes (OrderByField), '00001' for a top instance 1 and '0000100003' for its child 3. This is
-- the same definition SolreRel's migration writes when the view is missing.
-- ---------------------------------------------------------------------------------------------
CREATE VIEW VW_ADM_INSTANCIAS AS
WITH CategReports(TipoIns, Descrip, CodInst, HLevel, Sort, OrderByField) AS (
    SELECT e.TipoIns, e.Descrip, e.CodInst, 1, CONVERT(varchar(255), e.Descrip),
           CAST(RIGHT(REPLICATE('0', 5) + CONVERT(VARCHAR(5), e.CodInst), 5) AS VARCHAR(MAX))
      FROM dbo.SAINSTA AS e WHERE e.InsPadre = 0
    UNION ALL
    SELECT e.TipoIns, e.Descrip, e.CodInst, HLevel + 1, CONVERT(varchar(255), RTRIM(Sort) + '   ' + e.Descrip),
           OrderByField + CAST(RIGHT(REPLICATE('0', 5) + CONVERT(VARCHAR(5), e.CodInst), 5) AS VARCHAR(MAX))
      FROM dbo.SAINSTA AS e JOIN CategReports AS d ON e.InsPadre = d.CodInst)
SELECT C.TIPOINS, C.CODINST, C.DESCRIP, C.SORT, C.HLEVEL, C.ORDERBYFIELD, I.INSPADRE, I.Descto, I.DEsComp,
       I.DEsSeri, I.DEsLote, I.DEsComi, I.DEsCorrel, I.DigitosC, I.Nivel, I.DEsTabla
  FROM CategReports C WITH (NOLOCK) INNER JOIN SAINSTA I ON (I.CODINST = C.CODINST)
GO

-- ---------------------------------------------------------------------------------------------
-- Tables SolreRel's migration expects to exist and only alters or fills
-- ---------------------------------------------------------------------------------------------
-- Field group 10 of SAPROD and SASERV: dollar prices. These are the columns frmConfigurarConexion
-- creates; the migration adds PvpdolarU1-3, PrecioOferta1-3, CostoDolarUni, UtilDolarUni and
-- FechaUpdate.
CREATE TABLE SAPROD_10 (
    CodProd varchar(15) NOT NULL,
    Dolar decimal(28,5) NOT NULL DEFAULT 0,
    Pvpdolar1 decimal(28,5) NOT NULL DEFAULT 0,
    Pvpdolar2 decimal(28,5) NOT NULL DEFAULT 0,
    Pvpdolar3 decimal(28,5) NOT NULL DEFAULT 0,
    Costodolar decimal(28,5) NOT NULL DEFAULT 0,
    Fecha varchar(50) NOT NULL DEFAULT '01/01/2020',
    CodUsua varchar(50) NOT NULL DEFAULT 'SAINT',
    CONSTRAINT SAPROD_10_IX0 PRIMARY KEY (CodProd)
)
GO
CREATE TABLE SASERV_10 (
    CodServ varchar(15) NOT NULL,
    Dolar decimal(28,5) NULL,
    Pvpdolar1 decimal(28,5) NULL,
    Pvpdolar2 decimal(28,5) NULL,
    Pvpdolar3 decimal(28,5) NULL,
    Costodolar decimal(28,5) NULL,
    Fecha varchar(50) NULL,
    CodUsua varchar(50) NULL,
    CONSTRAINT SASERV_10_IX0 PRIMARY KEY (CodServ)
)
GO
-- Field group 11 of SAPROD: the seller's commission per product (ModulePrincipal.BuscarComision).
CREATE TABLE SAPROD_11 (
    CodProd varchar(15) NOT NULL,
    Comision decimal(28,4) NULL,
    CONSTRAINT PK_SAPROD_11 PRIMARY KEY (CodProd)
)
GO
-- Price audit rows (ModulePrincipal.InsertAuditTable, read by frmReporteAuditoria).
CREATE TABLE Ds_Precio_AuditTable (
    NroUnico int IDENTITY(1,1) NOT NULL,
    Type varchar(10) NULL,
    TableName varchar(40) NULL,
    FieldName varchar(40) NULL,
    OldValue varchar(100) NULL,
    NewValue varchar(100) NULL,
    CodUsua varchar(20) NULL,
    Descrip varchar(200) NULL,
    UpdateDate datetime NOT NULL DEFAULT GETDATE(),
    CONSTRAINT PK_Ds_Precio_AuditTable PRIMARY KEY (NroUnico)
)
GO
