' Stand-in for SQL Server Compact (System.Data.SqlServerCe), handing on to SQLite (Mono.Data.Sqlite): only the members the project calls or its designer files set.
