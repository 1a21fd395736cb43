-- Stand-in data: branch 2, database Sucursal2 (sucursales.seq 2 in SolreRelPpal).
-- T-SQL, run through the SQL Server stand-in in Sucursal2, after 20_erp_schema.sql and BEFORE
-- SolreRel's migration. A smaller catalogue at another exchange factor, no documents:
--   exchange factor 38.50, IVA 16 %,
--   P001 ARROZ 1KG   cost 77.00  prices 115.50 / 105.88 / 96.25  USD 2.00 -> 3.00 / 2.75 / 2.50  stock 20
--   P002 HARINA 1KG  cost 38.50  prices  57.75 /  53.90 / 50.05  USD 1.00 -> 1.50 / 1.40 / 1.30  stock 30, exempt

INSERT INTO SACONF (CodSucu, Descrip, RIF, NroSerial, KeySerial, IdVersion, Factor, FactorM, UsaFactorM, EsMoneda, SimbFac, MesCurso)
VALUES ('00000', 'SUCURSAL DOS C.A.', 'J-00000002-2', 'SR-SUC2-0001', 'KS-SUC2-0001', 9070300, 38.50, 38.50, 1, 1, '$', '202501')
GO
INSERT INTO SSNIVL (CodNivl, Descrip) VALUES (1, 'ADMINISTRADOR')
INSERT INTO SSNIVL (CodNivl, Descrip) VALUES (2, 'VENDEDOR')
INSERT INTO SSUSRS (CodUsua, Descrip, Password, SData1, SData2) VALUES ('001', 'ADMINISTRADOR', '1234', REPLICATE('0', 76) + '1', REPLICATE('0', 193))
INSERT INTO SSUSRS (CodUsua, Descrip, Password, SData1, SData2) VALUES ('VEND01', 'VENDEDOR UNO', '5678', REPLICATE('0', 76) + '2', REPLICATE('0', 193))
INSERT INTO SACORRELSIS (FieldName, ValueInt, LenCorrel) VALUES ('PrxOpIEsp', 0, 8)
GO
INSERT INTO SATAXES (CodTaxs, Descrip, MtoTax, EsPorct) VALUES ('IVA', 'IMPUESTO AL VALOR AGREGADO', 16.00, 1)
INSERT INTO SAINSTA (CodInst, Descrip, InsPadre, TipoIns, Nivel) VALUES (1, 'VIVERES', 0, 0, 1)
INSERT INTO SAINSTA (CodInst, Descrip, InsPadre, TipoIns, Nivel) VALUES (2, 'SERVICIOS', 0, 1, 1)
INSERT INTO SADEPO (CodUbic, Descrip, Activo) VALUES ('01', 'DEPOSITO PRINCIPAL', 1)
GO
INSERT INTO SAPROD (CodProd, Descrip, CodInst, Activo, Refere, Marca, Unidad, CostAct, CostAnt, CostPro, Precio1, Precio2, Precio3, Existen, EsExento)
VALUES ('P001', 'ARROZ 1KG', 1, 1, 'REF-001', 'MARCA A', 'UND', 77.00, 77.00, 77.00, 115.50, 105.88, 96.25, 20, 0)
INSERT INTO SAPROD (CodProd, Descrip, CodInst, Activo, Refere, Marca, Unidad, CostAct, CostAnt, CostPro, Precio1, Precio2, Precio3, Existen, EsExento)
VALUES ('P002', 'HARINA 1KG', 1, 1, 'REF-002', 'MARCA B', 'UND', 38.50, 38.50, 38.50, 57.75, 53.90, 50.05, 30, 1)
INSERT INTO SAPROD_10 (CodProd, Dolar, Costodolar, Pvpdolar1, Pvpdolar2, Pvpdolar3, Fecha, CodUsua) VALUES ('P001', 38.50, 2.00, 3.00, 2.75, 2.50, '01/01/2025', '001')
INSERT INTO SAPROD_10 (CodProd, Dolar, Costodolar, Pvpdolar1, Pvpdolar2, Pvpdolar3, Fecha, CodUsua) VALUES ('P002', 38.50, 1.00, 1.50, 1.40, 1.30, '01/01/2025', '001')
INSERT INTO SATAXPRD (CodProd, CodTaxs, Monto, EsPorct) VALUES ('P001', 'IVA', 16.00, 1)
INSERT INTO SAEXIS (CodProd, CodUbic, Existen) VALUES ('P001', '01', 20)
INSERT INTO SAEXIS (CodProd, CodUbic, Existen) VALUES ('P002', '01', 30)
GO
INSERT INTO SATARJ (CodTarj, Descrip, Clase, TipoIns, Monto, Activo) VALUES ('T01', 'BOLIVARES', 'BS', 0, 38.50, 1)
INSERT INTO SATARJ (CodTarj, Descrip, Clase, TipoIns, Monto, Activo) VALUES ('T02', 'DOLARES', 'USD', 0, 1.00, 1)
INSERT INTO TaSpMultiCurrency (IdCurrency, Factor) VALUES (1, 38.50)
INSERT INTO TaSpMultiCurrency (IdCurrency, Factor) VALUES (7, 38.50)
INSERT INTO TaSpMultiCurrency (IdCurrency, Factor) VALUES (17, 41.00)
GO
