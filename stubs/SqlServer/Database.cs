// Stand-in for SQL Server (not the real product): the SQLite file that holds one database, made new
// at start from its schema (db/TpvNet.sql, db/Cocina.sql …), with the catalogue views the code's checks read.
using System;
using System.Collections.Generic;
using System.IO;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn
{
    public class Database
    {
        public readonly Options Options;
        /// <summary>The database's name, its schema file and its SQLite file.</summary>
        public readonly string Name, SchemaFile, DataFile;
        volatile HashSet<string> _textColumns = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
        volatile HashSet<string> _otherColumns = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
        volatile HashSet<string> _bitColumns = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
        public Database(Options o, string name, string schemaFile, string dataFile) { Options = o; Name = name; SchemaFile = schemaFile; DataFile = dataFile; }

        public string ConnectionString => new SqliteConnectionStringBuilder { DataSource = DataFile, Mode = SqliteOpenMode.ReadWriteCreate, Pooling = false, DefaultTimeout = 30 }.ToString();

        /// <summary>
        /// Catalogue views are named with an underscore (sys_objects) where SQL Server has a schema
        /// (sys.objects), every object is in schema 1 or dbo, and compatibility_level is fixed at
        /// 150 for every database, whereas SQL Server keeps a level for each database.
        /// </summary>
        static readonly string[] Views =
        {
            "CREATE VIEW sysobjects AS SELECT name, rowid AS id, CASE type WHEN 'table' THEN 'U' WHEN 'view' THEN 'V' WHEN 'trigger' THEN 'TR' ELSE 'K' END AS xtype, CASE type WHEN 'table' THEN 'U' WHEN 'view' THEN 'V' WHEN 'trigger' THEN 'TR' ELSE 'K' END AS type, 1 AS uid, 0 AS parent_obj FROM sqlite_master WHERE type IN ('table','view','trigger') AND name NOT LIKE 'sqlite_%'",
            "CREATE VIEW syscolumns AS SELECT m.rowid AS id, p.name AS name, p.cid + 1 AS colid, p.type AS type FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type IN ('table','view')",
            "CREATE VIEW sys_objects AS SELECT name, rowid AS object_id, CASE type WHEN 'table' THEN 'U' WHEN 'view' THEN 'V' WHEN 'trigger' THEN 'TR' ELSE 'K' END AS type, CASE type WHEN 'table' THEN 'USER_TABLE' WHEN 'view' THEN 'VIEW' ELSE 'SQL_TRIGGER' END AS type_desc, 1 AS schema_id FROM sqlite_master WHERE type IN ('table','view','trigger') AND name NOT LIKE 'sqlite_%'",
            "CREATE VIEW sys_tables AS SELECT name, rowid AS object_id, 'U' AS type, 1 AS schema_id FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite_%'",
            "CREATE VIEW sys_views AS SELECT name, rowid AS object_id, 'V' AS type, 1 AS schema_id FROM sqlite_master WHERE type = 'view'",
            "CREATE VIEW sys_columns AS SELECT m.rowid AS object_id, p.name AS name, p.cid + 1 AS column_id FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type IN ('table','view')",
            "CREATE VIEW sys_indexes AS SELECT m.tbl_name AS table_name, m.name AS name, m.rowid AS index_id, (SELECT rowid FROM sqlite_master t WHERE t.name = m.tbl_name AND t.type = 'table') AS object_id FROM sqlite_master m WHERE m.type = 'index'",
            "CREATE VIEW sys_databases AS SELECT column1 AS name, column2 AS database_id, 150 AS compatibility_level FROM (VALUES {dbs})",
            "CREATE VIEW INFORMATION_SCHEMA_TABLES AS SELECT '{db}' AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, name AS TABLE_NAME, CASE type WHEN 'view' THEN 'VIEW' ELSE 'BASE TABLE' END AS TABLE_TYPE FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite_%'",
            "CREATE VIEW INFORMATION_SCHEMA_COLUMNS AS SELECT '{db}' AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, m.name AS TABLE_NAME, p.name AS COLUMN_NAME, p.cid + 1 AS ORDINAL_POSITION, p.dflt_value AS COLUMN_DEFAULT, CASE WHEN p.\"notnull\" THEN 'NO' ELSE 'YES' END AS IS_NULLABLE, lower(CASE WHEN instr(p.type, '(') > 0 THEN substr(p.type, 1, instr(p.type, '(') - 1) ELSE p.type END) AS DATA_TYPE, CASE WHEN instr(p.type, '(') > 0 AND lower(p.type) LIKE '%char%' THEN CAST(substr(p.type, instr(p.type, '(') + 1) AS INTEGER) END AS CHARACTER_MAXIMUM_LENGTH, "
                + "CASE WHEN lower(p.type) LIKE 'decimal(%' OR lower(p.type) LIKE 'numeric(%' THEN CAST(substr(p.type, instr(p.type, '(') + 1) AS INTEGER) WHEN lower(p.type) IN ('decimal','numeric') THEN 18 WHEN lower(p.type) = 'int' THEN 10 WHEN lower(p.type) = 'bigint' THEN 19 WHEN lower(p.type) = 'smallint' THEN 5 WHEN lower(p.type) = 'tinyint' THEN 3 WHEN lower(p.type) = 'float' THEN 53 WHEN lower(p.type) = 'real' THEN 24 WHEN lower(p.type) = 'money' THEN 19 END AS NUMERIC_PRECISION, "
                + "CASE WHEN instr(p.type, ',') > 0 AND (lower(p.type) LIKE 'decimal(%' OR lower(p.type) LIKE 'numeric(%') THEN CAST(trim(substr(p.type, instr(p.type, ',') + 1), ' )') AS INTEGER) WHEN lower(p.type) IN ('decimal','numeric','int','bigint','smallint','tinyint') OR lower(p.type) LIKE 'decimal(%' OR lower(p.type) LIKE 'numeric(%' THEN 0 WHEN lower(p.type) = 'money' THEN 4 END AS NUMERIC_SCALE FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type IN ('table','view') AND m.name NOT LIKE 'sqlite_%'",
        };

        public void CreateNew()
        {
            Delete();
            using (var c = new SqliteConnection(ConnectionString))
            {
                c.Open();
                using (var cmd = c.CreateCommand()) { cmd.CommandText = "PRAGMA journal_mode=WAL"; cmd.ExecuteNonQuery(); }
                foreach (var v in Views)
                    using (var cmd = c.CreateCommand()) { cmd.CommandText = v.Replace("{db}", Name).Replace("{dbs}", DatabaseList()); cmd.ExecuteNonQuery(); }
            }
            RefreshSchema();
            if (SchemaFile != null)
            {
                int errors = 0;
                using (var e = new Engine(this, 1))
                {
                    foreach (var batch in Regex.Split(File.ReadAllText(SchemaFile), @"^\s*GO\s*$", RegexOptions.Multiline | RegexOptions.IgnoreCase))
                    {
                        if (batch.Trim().Length == 0) continue;
                        var w = new TokenWriter();
                        string err = e.RunBatch(w, batch, new Dictionary<string, Param>(StringComparer.OrdinalIgnoreCase), false);
                        if (err != null) { errors++; Console.Error.WriteLine("schema: " + err); }
                    }
                }
                if (errors > 0) Console.Error.WriteLine("schema: " + errors + " statements failed");
            }
        }

        /// <summary>The rows of sys.databases: master and the databases this server holds.</summary>
        string DatabaseList()
        {
            var names = new List<string> { "master" };
            foreach (var d in Options.Databases) names.Add(d.Name);
            var rows = new List<string>();
            // master gets id 1 and the held databases get 2, 3 and so on in list order, whereas
            // SQL Server gives master 1, tempdb 2, model 3 and msdb 4, and user databases higher
            // ids.
            for (int i = 0; i < names.Count; i++) rows.Add("('" + names[i].Replace("'", "''") + "', " + (i + 1) + ")");
            return string.Join(", ", rows);
        }

        public void Delete()
        {
            foreach (var f in new[] { DataFile, DataFile + "-wal", DataFile + "-shm" })
                try { if (File.Exists(f)) File.Delete(f); } catch { }
        }

        /// <summary>Which column names hold text, for '+' between strings.</summary>
        public void RefreshSchema()
        {
            var text = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
            var other = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
            var bit = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
            using (var c = new SqliteConnection(ConnectionString))
            {
                c.Open();
                using (var cmd = c.CreateCommand())
                {
                    cmd.CommandText = "SELECT p.name, p.type FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type = 'table'";
                    using (var r = cmd.ExecuteReader())
                        while (r.Read())
                        {
                            var ct = ColType.FromDeclared(r.IsDBNull(1) ? "" : r.GetString(1));
                            if (ct != null && ct.IsText) text.Add(r.GetString(0)); else other.Add(r.GetString(0));
                            if (ct != null && ct.Kind == Kind.Bit) bit.Add(r.GetString(0));
                        }
                }
            }
            _textColumns = text; _otherColumns = other; _bitColumns = bit;
        }

        /// <summary>
        /// Typing is by column name across all tables, so a name that is text in one table and
        /// another type in a second counts as not text anywhere, whereas SQL Server takes each
        /// column's type from its own table.
        /// </summary>
        public bool IsTextColumn(string name) => _textColumns.Contains(name) && !_otherColumns.Contains(name);
        public bool IsBitColumn(string name) => _bitColumns.Contains(name);
    }
}
