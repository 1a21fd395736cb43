-- Stand-in data for SolreRel: the SQL Server databases the ERP would hold.
-- Run through the SQL Server stand-in against the "master" database (T-SQL).
--
--   SolreRelPpal  the main database, the one configuracion.ini names (users, SACONF, sucursales)
--   Sucursal1     branch 1: products, prices, stock, documents, receivables and payables
--   Sucursal2     branch 2: a smaller catalogue with another exchange factor
--
-- stubs/start.sh drops the PostgreSQL databases behind these names first, so a rerun starts
-- from nothing.
CREATE DATABASE SolreRelPpal
GO
CREATE DATABASE Sucursal1
GO
CREATE DATABASE Sucursal2
GO
