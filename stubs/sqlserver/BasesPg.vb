' Stand-in for Microsoft SQL Server: the SQL Server databases as PostgreSQL databases
' p<port>_<name lowercased>, each set up with the stand-in's own objects and the compatibility SQL.

Public Module BasesPg
    Private ReadOnly candado As New Object

    Public Function NombrePg(nombre As String) As String
        Return "p" & Puerto & "_" & nombre.Trim("["c, "]"c).ToLowerInvariant()
    End Function

    Public Function Cadena(nombre As String) As String
        Return New NpgsqlConnectionStringBuilder(CadenaPg) With {.Database = NombrePg(nombre), .Pooling = False, .Enlist = False,
            .CommandTimeout = 0, .IncludeErrorDetail = True}.ConnectionString
    End Function

    Private Function Mantenimiento() As NpgsqlConnection
        Dim c As New NpgsqlConnection(New NpgsqlConnectionStringBuilder(CadenaPg) With {.Database = "postgres", .Pooling = False}.ConnectionString)
        c.Open()
        Return c
    End Function

    Public Function Existe(nombre As String) As Boolean
        Using c = Mantenimiento(), cm As New NpgsqlCommand("SELECT 1 FROM pg_database WHERE datname=@n", c)
            cm.Parameters.AddWithValue("n", NombrePg(nombre))
            Return cm.ExecuteScalar() IsNot Nothing
        End Using
    End Function

    Public Sub Asegurar(nombre As String)
        If Not Existe(nombre) Then Crear(nombre)
    End Sub

    ''' <summary>
    ''' Unlike SQL Server, which copies its model database into each new one, the new PostgreSQL
    ''' database starts from template0 and gets only Preparacion and the compat scripts of DirSql,
    ''' run in ordinal name order.
    ''' </summary>
    Public Sub Crear(nombre As String)
        SyncLock candado
            Using c = Mantenimiento()
                Using cm As New NpgsqlCommand($"CREATE DATABASE ""{NombrePg(nombre)}"" TEMPLATE template0 ENCODING 'UTF8'", c)
                    cm.ExecuteNonQuery()
                End Using
            End Using
            Using c As New NpgsqlConnection(Cadena(nombre))
                c.Open()
                Using cm As New NpgsqlCommand(Preparacion, c)
                    cm.ExecuteNonQuery()
                End Using
                If Directory.Exists(DirSql) Then
                    For Each f In Directory.GetFiles(DirSql, "*.sql").Where(Function(x) Path.GetFileName(x) = "00_compat.sql" OrElse Path.GetFileName(x).StartsWith("compat")).OrderBy(Function(x) x, StringComparer.Ordinal)
                        Using cm As New NpgsqlCommand(File.ReadAllText(f), c)
                            cm.ExecuteNonQuery()
                        End Using
                    Next
                End If
            End Using
        End SyncLock
    End Sub

    ''' <summary>The stand-in's own objects: the case-insensitive collation for text columns, the bit
    ''' domain, the text domain of variables (compared as text columns are), the spellings of names and the queue of AFTER triggers.</summary>
    Private Const Preparacion As String = "
CREATE COLLATION IF NOT EXISTS ci (provider = icu, locale = 'und-u-ks-level2', deterministic = false);
CREATE DOMAIN tbit AS smallint;
CREATE DOMAIN tci AS text COLLATE ci;
CREATE TABLE ss_nombres (clave text PRIMARY KEY, nombre text NOT NULL);
CREATE SEQUENCE ss_disparos;
CREATE FUNCTION ss_disparo() RETURNS trigger LANGUAGE plpgsql AS $$
DECLARE n bigint; activos text := coalesce(current_setting('ss.activos', true), '');
BEGIN
  IF position(',' || TG_ARGV[0] || ',' IN ',' || activos || ',') > 0 THEN RETURN NULL; END IF;
  n := nextval('ss_disparos');
  CREATE TEMP TABLE IF NOT EXISTS ss_cola(n bigint, nombre text, ins text, del text);
  IF TG_OP = 'INSERT' THEN
    EXECUTE format('CREATE TEMP TABLE ss_ins_%s AS SELECT * FROM ss_nuevas; CREATE TEMP TABLE ss_del_%s AS SELECT * FROM ss_nuevas WITH NO DATA', n, n);
  ELSE
    EXECUTE format('CREATE TEMP TABLE ss_ins_%s AS SELECT * FROM ss_nuevas; CREATE TEMP TABLE ss_del_%s AS SELECT * FROM ss_viejas', n, n);
  END IF;
  INSERT INTO ss_cola VALUES (n, TG_ARGV[0], 'ss_ins_' || n, 'ss_del_' || n);
  RETURN NULL;
END $$;
"
End Module
