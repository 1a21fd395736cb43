-- Stand-in data: branch 1, database Sucursal1 (sucursales.seq 1 in SolreRelPpal).
-- T-SQL, run through the SQL Server stand-in in Sucursal1, after 20_erp_schema.sql and BEFORE
-- SolreRel's migration. Values are small and round so tests can check them:
--   exchange factor 40 (SACONF.Factor), IVA 16 %,
--   P001 ARROZ 1KG    cost 80  prices 120 / 110 / 100   USD 2.00 -> 3.00 / 2.75 / 2.50  stock 50
--   P002 HARINA 1KG   cost 40  prices  60 /  56 /  52   USD 1.00 -> 1.50 / 1.40 / 1.30  stock 100, exempt
--   P003 JAMON 1KG    cost 400 prices 600 / 560 / 520   USD 10   -> 15 / 14 / 13        stock 10
--   P004 (inactive), S001 ENTREGA A DOMICILIO (service) cost 40, prices 80, USD 1.00 -> 2.00
--   sales:     F0000001 cash 338.40 (2 x P001 + 1 x P002; IVA 38.40, IGTF 10.15),
--              F0000002 credit 696.00 (1 x P003), D0000001 return of 60.00 (1 x P002),
--              N0000001 delivery note 120.00 (2 x P002), E0000001 open ticket 139.20 (1 x P001)
--   stock limits (Minimo/Maximo): P001 10/60, P002 20/150, P003 5/15
--   users 001 (level 1, password 1234) and VEND01 (level 2, password 5678)
--   purchases: C0000001 invoice 928.00 (10 x P001 at 80 + IVA), OC000001 order 200.00 (5 x P002)
--   receivable F0000002 balance 696.00 (USD 17.40), payable C0000001 balance 928.00 (USD 23.20)

INSERT INTO SACONF (CodSucu, Descrip, RIF, NroSerial, KeySerial, IdVersion, Factor, FactorM, UsaFactorM, EsMoneda, SimbFac, MesCurso)
VALUES ('00000', 'SUCURSAL UNO C.A.', 'J-00000001-1', 'SR-SUC1-0001', 'KS-SUC1-0001', 9070300, 40.00, 40.00, 1, 1, '$', '202501')
GO
INSERT INTO SSNIVL (CodNivl, Descrip) VALUES (1, 'ADMINISTRADOR')
INSERT INTO SSNIVL (CodNivl, Descrip) VALUES (2, 'VENDEDOR')
INSERT INTO SSUSRS (CodUsua, Descrip, Password, SData1, SData2) VALUES ('001', 'ADMINISTRADOR', '1234', REPLICATE('0', 76) + '1', REPLICATE('0', 193))
INSERT INTO SSUSRS (CodUsua, Descrip, Password, SData1, SData2) VALUES ('VEND01', 'VENDEDOR UNO', '5678', REPLICATE('0', 76) + '2', REPLICATE('0', 193))
INSERT INTO SACORRELSIS (FieldName, ValueInt, LenCorrel) VALUES ('PrxOpIEsp', 0, 8)
GO
-- SAPROD has the PrecioI1..3 columns, and the ERP registers them, so SolreRel picks the variant of
-- SP_Ds_UpdateSaprodSaserv that writes them.
INSERT INTO SAFIEL (tablename, fieldname, fieldalias, datatype, selectable, searchable, sortable, autosearch, mandatory) VALUES ('SAPROD', 'PrecioI1', 'Precio I1', 'dtDouble', 'T', 'T', 'T', 'F', 'F')
INSERT INTO SAFIEL (tablename, fieldname, fieldalias, datatype, selectable, searchable, sortable, autosearch, mandatory) VALUES ('SAPROD', 'PrecioI2', 'Precio I2', 'dtDouble', 'T', 'T', 'T', 'F', 'F')
INSERT INTO SAFIEL (tablename, fieldname, fieldalias, datatype, selectable, searchable, sortable, autosearch, mandatory) VALUES ('SAPROD', 'PrecioI3', 'Precio I3', 'dtDouble', 'T', 'T', 'T', 'F', 'F')
GO

INSERT INTO SATAXES (CodTaxs, Descrip, MtoTax, EsPorct) VALUES ('IVA', 'IMPUESTO AL VALOR AGREGADO', 16.00, 1)
INSERT INTO SATAXES (CodTaxs, Descrip, MtoTax, EsPorct) VALUES ('IGTF', 'IMPUESTO GRANDES TRANSACCIONES FINANC.', 3.00, 1)
GO

-- Instances: 1 VIVERES (products) with child 3 CHARCUTERIA, 2 SERVICIOS (services).
INSERT INTO SAINSTA (CodInst, Descrip, InsPadre, TipoIns, Nivel) VALUES (1, 'VIVERES', 0, 0, 1)
INSERT INTO SAINSTA (CodInst, Descrip, InsPadre, TipoIns, Nivel) VALUES (2, 'SERVICIOS', 0, 1, 1)
INSERT INTO SAINSTA (CodInst, Descrip, InsPadre, TipoIns, Nivel) VALUES (3, 'CHARCUTERIA', 1, 0, 2)
GO

INSERT INTO SADEPO (CodUbic, Descrip, Activo) VALUES ('01', 'DEPOSITO PRINCIPAL', 1)
INSERT INTO SADEPO (CodUbic, Descrip, Activo) VALUES ('02', 'DEPOSITO SECUNDARIO', 1)
GO

INSERT INTO SAPROD (CodProd, Descrip, CodInst, Activo, Refere, Marca, Unidad, CostAct, CostAnt, CostPro, Precio1, Precio2, Precio3, Existen, Minimo, Maximo, EsExento, EsPesa)
VALUES ('P001', 'ARROZ 1KG', 1, 1, 'REF-001', 'MARCA A', 'UND', 80.00, 80.00, 80.00, 120.00, 110.00, 100.00, 50, 10, 60, 0, 0)
INSERT INTO SAPROD (CodProd, Descrip, CodInst, Activo, Refere, Marca, Unidad, CostAct, CostAnt, CostPro, Precio1, Precio2, Precio3, Existen, Minimo, Maximo, EsExento, EsPesa)
VALUES ('P002', 'HARINA 1KG', 1, 1, 'REF-002', 'MARCA B', 'UND', 40.00, 40.00, 40.00, 60.00, 56.00, 52.00, 100, 20, 150, 1, 0)
INSERT INTO SAPROD (CodProd, Descrip, CodInst, Activo, Refere, Marca, Unidad, CostAct, CostAnt, CostPro, Precio1, Precio2, Precio3, Existen, Minimo, Maximo, EsExento, EsPesa)
VALUES ('P003', 'JAMON 1KG', 3, 1, 'REF-003', 'MARCA A', 'KG', 400.00, 400.00, 400.00, 600.00, 560.00, 520.00, 10, 5, 15, 0, 1)
INSERT INTO SAPROD (CodProd, Descrip, CodInst, Activo, Refere, Marca, Unidad, CostAct, CostAnt, CostPro, Precio1, Precio2, Precio3, Existen, Minimo, Maximo, EsExento, EsPesa)
VALUES ('P004', 'PRODUCTO INACTIVO', 1, 0, 'REF-004', 'MARCA B', 'UND', 40.00, 40.00, 40.00, 60.00, 60.00, 60.00, 0, 0, 0, 0, 0)
GO
INSERT INTO SAPROD_10 (CodProd, Dolar, Costodolar, Pvpdolar1, Pvpdolar2, Pvpdolar3, Fecha, CodUsua) VALUES ('P001', 40.00, 2.00, 3.00, 2.75, 2.50, '01/01/2025', '001')
INSERT INTO SAPROD_10 (CodProd, Dolar, Costodolar, Pvpdolar1, Pvpdolar2, Pvpdolar3, Fecha, CodUsua) VALUES ('P002', 40.00, 1.00, 1.50, 1.40, 1.30, '01/01/2025', '001')
INSERT INTO SAPROD_10 (CodProd, Dolar, Costodolar, Pvpdolar1, Pvpdolar2, Pvpdolar3, Fecha, CodUsua) VALUES ('P003', 40.00, 10.00, 15.00, 14.00, 13.00, '01/01/2025', '001')
INSERT INTO SAPROD_10 (CodProd, Dolar, Costodolar, Pvpdolar1, Pvpdolar2, Pvpdolar3, Fecha, CodUsua) VALUES ('P004', 40.00, 1.00, 1.50, 1.50, 1.50, '01/01/2025', '001')
INSERT INTO SAPROD_11 (CodProd, Comision) VALUES ('P001', 2.00)
GO
INSERT INTO SATAXPRD (CodProd, CodTaxs, Monto, EsPorct) VALUES ('P001', 'IVA', 16.00, 1)
INSERT INTO SATAXPRD (CodProd, CodTaxs, Monto, EsPorct) VALUES ('P003', 'IVA', 16.00, 1)
INSERT INTO SATAXPRD (CodProd, CodTaxs, Monto, EsPorct) VALUES ('P004', 'IVA', 16.00, 1)
GO
INSERT INTO SAEXIS (CodProd, CodUbic, Existen) VALUES ('P001', '01', 50)
INSERT INTO SAEXIS (CodProd, CodUbic, Existen) VALUES ('P002', '01', 100)
INSERT INTO SAEXIS (CodProd, CodUbic, Existen) VALUES ('P003', '01', 10)
INSERT INTO SALOTE (CodProd, NroLote, Cantidad, FechaV, Precio1, Precio2, Precio3) VALUES ('P003', 'L0001', 10, '2025-12-31 00:00:00', 600.00, 560.00, 520.00)
GO
INSERT INTO SASERV (CodServ, Descrip, CodInst, Clase, Activo, Unidad, Costo, Precio1, Precio2, Precio3, Comision, EsPorComi, EsExento, EsVenta, EsCompra)
VALUES ('S001', 'ENTREGA A DOMICILIO', 2, 'SERVICIO', 1, 'UND', 40.00, 80.00, 80.00, 80.00, 10.00, 1, 0, 1, 0)
INSERT INTO SASERV_10 (CodServ, Dolar, Costodolar, Pvpdolar1, Pvpdolar2, Pvpdolar3, Fecha, CodUsua) VALUES ('S001', 40.00, 1.00, 2.00, 2.00, 2.00, '01/01/2025', '001')
INSERT INTO SATAXSRV (CodServ, CodTaxs, Monto, EsPorct) VALUES ('S001', 'IVA', 16.00, 1)
GO

-- A price-1 offer on P001 that never expires.
INSERT INTO SAOFER (NumeroD, FechaV, Respon) VALUES ('OF000001', '2099-12-31 00:00:00', '1')
INSERT INTO SAITEO (NumeroD, CodItem, TipoOfe, Medida, Monto) VALUES ('OF000001', 'P001', 0, 1, 110.00)
GO
-- Payment instruments and the multi-currency rates, at factor 40 (EUR 43).
INSERT INTO SATARJ (CodTarj, Descrip, Clase, TipoIns, Monto, Activo) VALUES ('T01', 'BOLIVARES', 'BS', 0, 40.00, 1)
INSERT INTO SATARJ (CodTarj, Descrip, Clase, TipoIns, Monto, Activo) VALUES ('T02', 'DOLARES', 'USD', 0, 1.00, 1)
INSERT INTO SATARJ (CodTarj, Descrip, Clase, TipoIns, Monto, Activo) VALUES ('T03', 'EUROS', 'EUR', 0, 43.00, 1)
INSERT INTO TaSpMultiCurrency (IdCurrency, Factor) VALUES (1, 40.00)
INSERT INTO TaSpMultiCurrency (IdCurrency, Factor) VALUES (7, 40.00)
INSERT INTO TaSpMultiCurrency (IdCurrency, Factor) VALUES (17, 43.00)
GO

INSERT INTO SACLIE (CodClie, Descrip, ID3, TipoCli, EsMoneda) VALUES ('C001', 'COMERCIAL UNO C.A.', 'J-11111111-1', 0, 0)
INSERT INTO SACLIE (CodClie, Descrip, ID3, TipoCli, EsMoneda) VALUES ('C002', 'MARIA PEREZ', 'V-22222222', 1, 0)
INSERT INTO SAPROV (CodProv, Descrip, ID3, Represent, Direc1, Email, TipoPrv, TipoID, EsReten, EsMoneda, Activo, FechaE)
VALUES ('PR01', 'DISTRIBUIDORA UNO C.A.', 'J-33333333-3', 'PEDRO GOMEZ', 'CARACAS', 'compras@distribuidora.example', 0, 1, 0, 0, 1, '2024-01-02 00:00:00')
INSERT INTO SAVEND (CodVend, Descrip, EsComiPV) VALUES ('V01', 'VENDEDOR UNO', 0)
INSERT INTO SAMECA (CodMeca, Descrip, DEsComi, Monto) VALUES ('M01', 'SERVIDOR UNO', 1, 5.00)
GO

-- Sales ------------------------------------------------------------------------------------
-- F0000001: cash invoice, 2 x P001 at 120 (taxed) + 1 x P002 at 60 (exempt).
INSERT INTO SAFACT (CodSucu, TipoFac, NumeroD, NroCtrol, CodClie, Descrip, ID3, CodVend, CodUbic, CodUsua, CodEsta, Signo, Factor, FechaE, FechaI, FechaT, FechaV,
    Monto, MtoTax, MtoTotal, TGravable, TExento, TotalPrd, CostoPrd, Contado, CancelE, Credito, MtoComiVta)
VALUES ('00000', 'A', 'F0000001', '00-0000001', 'C001', 'COMERCIAL UNO C.A.', 'J-11111111-1', 'V01', '01', '001', 'CAJA01', 1, 40.00,
    '2025-01-15 10:30:00', '2025-01-15 10:30:00', '2025-01-15 10:30:00', '2025-01-15 10:30:00',
    300.00, 38.40, 338.40, 240.00, 60.00, 300.00, 200.00, 338.40, 338.40, 0, 6.00)
INSERT INTO SAITEMFAC (CodSucu, TipoFac, NumeroD, NroLinea, CodItem, CodUbic, CodVend, Descrip1, Signo, Cantidad, Precio, PriceO, TotalItem, Costo, MtoTax, EsExento, EsServ, FechaE)
VALUES ('00000', 'A', 'F0000001', 1, 'P001', '01', 'V01', 'ARROZ 1KG', 1, 2, 120.00, 120.00, 240.00, 80.00, 38.40, 0, 0, '2025-01-15 10:30:00')
INSERT INTO SAITEMFAC (CodSucu, TipoFac, NumeroD, NroLinea, CodItem, CodUbic, CodVend, Descrip1, Signo, Cantidad, Precio, PriceO, TotalItem, Costo, MtoTax, EsExento, EsServ, FechaE)
VALUES ('00000', 'A', 'F0000001', 2, 'P002', '01', 'V01', 'HARINA 1KG', 1, 1, 60.00, 60.00, 60.00, 40.00, 0, 1, 0, '2025-01-15 10:30:00')
INSERT INTO SATAXVTA (TipoFac, NumeroD, CodTaxs, TGravable, MtoTax, Monto, FechaE) VALUES ('A', 'F0000001', 'IVA', 240.00, 16.00, 38.40, '2025-01-15 10:30:00')
-- IGTF 3 % on the payment: 338.40 -> 10.15.
INSERT INTO SATAXVTA (TipoFac, NumeroD, CodTaxs, TGravable, MtoTax, Monto, FechaE) VALUES ('A', 'F0000001', 'IGTF', 338.40, 3.00, 10.15, '2025-01-15 10:30:00')
INSERT INTO SAIPAVTA (TipoFac, NumeroD, CodPago, Descrip, Monto) VALUES ('A', 'F0000001', '01', 'EFECTIVO', 338.40)
INSERT INTO TaSpIPaVtaV2 (TipoFac, NumeroD, Descrip, Monto, NroLote, FechaE) VALUES ('A', 'F0000001', 'EFECTIVO', 338.40, '', '2025-01-15 10:30:00')
GO
-- F0000002: credit invoice, 1 x P003 at 600 (taxed).
INSERT INTO SAFACT (CodSucu, TipoFac, NumeroD, NroCtrol, CodClie, Descrip, ID3, CodVend, CodUbic, CodUsua, CodEsta, Signo, Factor, FechaE, FechaI, FechaT, FechaV,
    Monto, MtoTax, MtoTotal, TGravable, TExento, TotalPrd, CostoPrd, Contado, Credito, MtoComiVta)
VALUES ('00000', 'A', 'F0000002', '00-0000002', 'C002', 'MARIA PEREZ', 'V-22222222', 'V01', '01', '001', 'CAJA01', 1, 40.00,
    '2025-01-20 15:00:00', '2025-01-20 15:00:00', '2025-01-20 15:00:00', '2025-02-19 00:00:00',
    600.00, 96.00, 696.00, 600.00, 0, 600.00, 400.00, 0, 696.00, 12.00)
INSERT INTO SAITEMFAC (CodSucu, TipoFac, NumeroD, NroLinea, CodItem, CodUbic, CodVend, Descrip1, Signo, Cantidad, Precio, PriceO, TotalItem, Costo, MtoTax, EsExento, EsServ, FechaE)
VALUES ('00000', 'A', 'F0000002', 1, 'P003', '01', 'V01', 'JAMON 1KG', 1, 1, 600.00, 600.00, 600.00, 400.00, 96.00, 0, 0, '2025-01-20 15:00:00')
INSERT INTO SATAXVTA (TipoFac, NumeroD, CodTaxs, TGravable, MtoTax, Monto, FechaE) VALUES ('A', 'F0000002', 'IVA', 600.00, 16.00, 96.00, '2025-01-20 15:00:00')
INSERT INTO SAIPAVTA (TipoFac, NumeroD, CodPago, Descrip, Monto) VALUES ('A', 'F0000002', '99', 'CREDITO', 696.00)
INSERT INTO TaSpIPaVtaV2 (TipoFac, NumeroD, Descrip, Monto, NroLote, FechaE) VALUES ('A', 'F0000002', 'CREDITO', 696.00, '', '2025-01-20 15:00:00')
GO
-- D0000001: return of 1 x P002 from F0000001.
INSERT INTO SAFACT (CodSucu, TipoFac, NumeroD, NumeroR, NroCtrol, CodClie, Descrip, ID3, CodVend, CodUbic, CodUsua, CodEsta, Signo, Factor, FechaE, FechaI, FechaT, FechaV,
    Monto, MtoTax, MtoTotal, TGravable, TExento, TotalPrd, CostoPrd, Contado, Credito)
VALUES ('00000', 'B', 'D0000001', 'F0000001', '00-0000003', 'C001', 'COMERCIAL UNO C.A.', 'J-11111111-1', 'V01', '01', '001', 'CAJA01', -1, 40.00,
    '2025-01-16 09:00:00', '2025-01-16 09:00:00', '2025-01-16 09:00:00', '2025-01-16 09:00:00',
    60.00, 0, 60.00, 0, 60.00, 60.00, 40.00, 60.00, 0)
INSERT INTO SAITEMFAC (CodSucu, TipoFac, NumeroD, NroLinea, CodItem, CodUbic, CodVend, Descrip1, Signo, Cantidad, Precio, PriceO, TotalItem, Costo, MtoTax, EsExento, EsServ, FechaE)
VALUES ('00000', 'B', 'D0000001', 1, 'P002', '01', 'V01', 'HARINA 1KG', -1, 1, 60.00, 60.00, 60.00, 40.00, 0, 1, 0, '2025-01-16 09:00:00')
GO
-- N0000001: delivery note, 2 x P002 at 60.
INSERT INTO SAFACT (CodSucu, TipoFac, NumeroD, NroCtrol, CodClie, Descrip, ID3, CodVend, CodUbic, CodUsua, CodEsta, Signo, Factor, FechaE, FechaI, FechaT, FechaV,
    Monto, MtoTax, MtoTotal, TGravable, TExento, TotalPrd, CostoPrd, Contado, Credito)
VALUES ('00000', 'C', 'N0000001', '', 'C001', 'COMERCIAL UNO C.A.', 'J-11111111-1', 'V01', '01', '001', 'CAJA01', 1, 40.00,
    '2025-01-18 11:00:00', '2025-01-18 11:00:00', '2025-01-18 11:00:00', '2025-01-18 11:00:00',
    120.00, 0, 120.00, 0, 120.00, 120.00, 80.00, 120.00, 0)
INSERT INTO SAITEMFAC (CodSucu, TipoFac, NumeroD, NroLinea, CodItem, CodUbic, CodVend, Descrip1, Signo, Cantidad, Precio, PriceO, TotalItem, Costo, MtoTax, EsExento, EsServ, FechaE)
VALUES ('00000', 'C', 'N0000001', 1, 'P002', '01', 'V01', 'HARINA 1KG', 1, 2, 60.00, 60.00, 120.00, 40.00, 0, 1, 0, '2025-01-18 11:00:00')
INSERT INTO TaSpIPaVtaV2 (TipoFac, NumeroD, Descrip, Monto, NroLote, FechaE) VALUES ('C', 'N0000001', 'EFECTIVO', 120.00, '', '2025-01-18 11:00:00')
GO
-- E0000001: an open ticket (TipoFac S, frmReporteFichasAbiertas), 1 x P001 at 120 (taxed).
INSERT INTO SAFACT (CodSucu, TipoFac, NumeroD, CodClie, Descrip, ID3, CodVend, CodUbic, CodUsua, CodEsta, Signo, Factor, FechaE, FechaI, FechaT, FechaV,
    Monto, MtoTax, MtoTotal, TGravable, TExento, TotalPrd, CostoPrd)
VALUES ('00000', 'S', 'E0000001', 'C002', 'MARIA PEREZ', 'V-22222222', 'V01', '01', '001', 'CAJA01', 1, 40.00,
    '2025-01-21 16:00:00', '2025-01-21 16:00:00', '2025-01-21 16:00:00', '2025-01-21 16:00:00',
    120.00, 19.20, 139.20, 120.00, 0, 120.00, 80.00)
INSERT INTO SAITEMFAC (CodSucu, TipoFac, NumeroD, NroLinea, CodItem, CodUbic, CodVend, Descrip1, Signo, Cantidad, Precio, PriceO, TotalItem, Costo, MtoTax, EsExento, EsServ, FechaE)
VALUES ('00000', 'S', 'E0000001', 1, 'P001', '01', 'V01', 'ARROZ 1KG', 1, 1, 120.00, 120.00, 120.00, 80.00, 19.20, 0, 0, '2025-01-21 16:00:00')
GO
-- The receivable of F0000002 (NroUnico 1) and its tax.
INSERT INTO SAACXC (CodSucu, CodClie, TipoCxC, NumeroD, NroCtrol, Document, CodVend, CodUsua, CodEsta, Factor, FechaE, FechaI, FechaT, FechaV,
    Monto, MontoNeto, MtoTax, BaseImpo, Saldo, MontoMEx, SaldoMEx, EsLibroI)
VALUES ('00000', 'C002', '10', 'F0000002', '00-0000002', 'FACTURA F0000002', 'V01', '001', 'CAJA01', 40.00,
    '2025-01-20 15:00:00', '2025-01-20 15:00:00', '2025-01-20 15:00:00', '2025-02-19 00:00:00',
    696.00, 600.00, 96.00, 600.00, 696.00, 17.40, 17.40, 1)
INSERT INTO SATAXCXC (NroPpal, CodSucu, CodTaxs, TGravable, MtoTax, Monto) VALUES (1, '00000', 'IVA', 600.00, 16.00, 96.00)
GO

-- Purchases --------------------------------------------------------------------------------
-- C0000001: purchase invoice, 10 x P001 at 80 (taxed), and its payable (NroUnico 1).
INSERT INTO SACOMP (CodSucu, TipoCom, NumeroD, NroCtrol, CodProv, Descrip, ID3, CodUsua, Signo, Factor, FechaE, FechaI, FechaT, FechaV,
    Monto, MtoTax, MtoTotal, TGravable, TExento, EsLibroI)
VALUES ('00000', 'H', 'C0000001', '00-0001001', 'PR01', 'DISTRIBUIDORA UNO C.A.', 'J-33333333-3', '001', 1, 40.00,
    '2025-01-10 08:00:00', '2025-01-10 08:00:00', '2025-01-10 08:00:00', '2025-02-09 00:00:00',
    800.00, 128.00, 928.00, 800.00, 0, 1)
INSERT INTO SAITEMCOM (CodSucu, TipoCom, NumeroD, CodProv, NroLinea, CodItem, CodUbic, Descrip1, Cantidad, Costo, Precio, TotalItem, MtoTax, EsServ, FechaE)
VALUES ('00000', 'H', 'C0000001', 'PR01', 1, 'P001', '01', 'ARROZ 1KG', 10, 80.00, 120.00, 800.00, 128.00, 0, '2025-01-10 08:00:00')
INSERT INTO SAACXP (CodProv, TipoCxP, NumeroD, NroCtrol, Document, CodUsua, Factor, FechaE, FechaI, FechaV,
    Monto, MontoNeto, MtoTax, BaseImpo, Saldo, MontoMEx, SaldoMEx, EsLibroI)
VALUES ('PR01', '10', 'C0000001', '00-0001001', 'FACTURA C0000001', '001', 40.00, '2025-01-10 08:00:00', '2025-01-10 08:00:00', '2025-02-09 00:00:00',
    928.00, 800.00, 128.00, 800.00, 928.00, 23.20, 23.20, 1)
INSERT INTO SATAXCXP (NroPpal, MtoTax) VALUES (1, 128.00)
GO
-- OC000001: purchase order still pending, 5 x P002 at 40 (exempt).
INSERT INTO SACOMP (CodSucu, TipoCom, NumeroD, CodProv, Descrip, ID3, CodUsua, Signo, Factor, FechaE, FechaI, FechaT, FechaV,
    Monto, MtoTax, MtoTotal, TGravable, TExento, EsLibroI)
VALUES ('00000', 'L', 'OC000001', 'PR01', 'DISTRIBUIDORA UNO C.A.', 'J-33333333-3', '001', 1, 40.00,
    '2025-01-22 08:00:00', '2025-01-22 08:00:00', '2025-01-22 08:00:00', '2025-01-29 00:00:00',
    200.00, 0, 200.00, 0, 200.00, 0)
INSERT INTO SAITEMCOM (CodSucu, TipoCom, NumeroD, CodProv, NroLinea, CodItem, CodUbic, Descrip1, Cantidad, Costo, Precio, TotalItem, MtoTax, EsServ, FechaE)
VALUES ('00000', 'L', 'OC000001', 'PR01', 1, 'P002', '01', 'HARINA 1KG', 5, 40.00, 60.00, 200.00, 0, 0, '2025-01-22 08:00:00')
GO

-- One earlier price change in the audit table (frmReporteAuditoria).
INSERT INTO Ds_Precio_AuditTable (Type, TableName, FieldName, OldValue, NewValue, CodUsua, Descrip, UpdateDate)
VALUES ('U', 'SAPROD', 'Precio1', '100.00', '120.00', '001', 'P001 ARROZ 1KG', '2025-01-14 09:00:00')
GO
