-- Stand-in data loaded AFTER SolreRel's migration, in the branch database Sucursal1.
-- T-SQL, run through the SQL Server stand-in once SplashPreciosDs.EjecutarMigracion has created
-- SolreRel's own branch tables (see 90_after_migration.sql). Safe to run again.

-- One Telegram destination for the rate notice (TelegramHelper.NotificarCambioDolar).
IF NOT EXISTS (SELECT 1 FROM Ds_telegram_destinos WHERE chat_id = '1001')
    INSERT INTO Ds_telegram_destinos (chat_id, nombre, activo) VALUES ('1001', 'CANAL PRECIOS', 1)
GO
-- One earlier day of the rate history (frmHistorialFactor): USD 40, EUR 43.
IF NOT EXISTS (SELECT 1 FROM SolreRelTasas WHERE Fecha = '2025-01-15 08:00:00')
    INSERT INTO SolreRelTasas (Usd, Eur, Fecha) VALUES (40.0000, 43.0000, '2025-01-15 08:00:00')
GO
