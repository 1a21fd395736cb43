-- Stand-in data loaded AFTER SolreRel's migration, in the main database SolreRelPpal.
-- T-SQL, run through the SQL Server stand-in once SplashPreciosDs.EjecutarMigracion has created
-- SolreRel's own tables (tests/Entorno.vb after it runs the migration, or
-- `bash stubs/start.sh --after-migration`). Safe to run again.
--
-- DS_CONEX: the migration keeps the row of its built-in licence service address and removes every
-- row when that address is missing. So that address stays, switched off, and an active row
-- points at the web stand-in (stubs/web): BuscarUrlConex reads the active row, and the next
-- migration finds its address and leaves both rows alone.
-- $(SOLREREL_WEB_PORT) is replaced by the loader with the web stand-in's port.
UPDATE DS_CONEX SET Activo = 0 WHERE url <> 'http://127.0.0.1:$(SOLREREL_WEB_PORT)/'
IF NOT EXISTS (SELECT 1 FROM DS_CONEX WHERE url = 'http://127.0.0.1:$(SOLREREL_WEB_PORT)/')
    INSERT INTO DS_CONEX (url, Activo) VALUES ('http://127.0.0.1:$(SOLREREL_WEB_PORT)/', 1)
GO
