// Stand-in for the maker's framework data layer (Bridator.Framework.Base.Acda_AccessoBase and
// Bridator.Framework.Base.Acda_Accesso): reads and writes the typed datasets' tables on MariaDB
// through MySqlConnector. Every logical database maps to DbConfig.NomeDbUnico when DbUnico is on;
// table names are the DataTable names.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Linq;
using Bridator.Framework.Base.Serv_DefBase;
using MySqlConnector;

namespace Bridator.Framework.Base.Acda_AccessoBase
{
    public class ComandiDB
    {
        /// <summary>Runs a SELECT; its rows come back in Tables[0].</summary>
        public DataSetBase EseguiAggregazione(string strDatabase, string strSQL)
        {
            var ds = new DataSetBase();
            using (var cn = Acda_Accesso.Db.Apri(strDatabase))
            using (var da = new MySqlDataAdapter(new MySqlCommand(strSQL, cn)))
                da.Fill(ds);
            return ds;
        }

        /// <summary>Runs a statement that returns no rows; gives the rows affected.</summary>
        public int EseguiCommand(string strDatabase, string strSQL)
        {
            using (var cn = Acda_Accesso.Db.Apri(strDatabase))
                return new MySqlCommand(strSQL, cn).ExecuteNonQuery();
        }
    }
}

namespace Bridator.Framework.Base.Acda_Accesso
{
    /// <summary>Database settings (Configuration.InitializeDbConfig reads them from DBCONFIG.XML).</summary>
    public class DbConfig
    {
        public enum enSupportedSql { SqlServer, SQLServer2000, SQLServerOleDb, JET, MySql, Oracle }

        /// <summary>The settings the data layer connects with.</summary>
        public static DbConfig Corrente { get; set; }

        public bool DbUnico { get; set; }
        public string NomeDbUnico { get; set; } = "";
        public enSupportedSql TipoSql { get; set; } = enSupportedSql.MySql;
        public string Server { get; set; } = "127.0.0.1";
        public int Porta { get; set; } = 3306;
        public string Utente { get; set; } = "";
        public string Password { get; set; } = "";
    }

    internal static class Db
    {
        /// <summary>Physical name of a logical database.</summary>
        internal static string Nome(string strDatabase)
        {
            DbConfig cfg = Cfg();
            return cfg.DbUnico || string.IsNullOrEmpty(strDatabase) ? cfg.NomeDbUnico : strDatabase;
        }

        private static DbConfig Cfg()
        {
            return DbConfig.Corrente ?? throw new InvalidOperationException("Configurazione database non inizializzata");
        }

        /// <summary>Opens a connection to the physical database of strDatabase (to none with bolSenzaDb).</summary>
        internal static MySqlConnection Apri(string strDatabase, bool bolSenzaDb = false)
        {
            DbConfig cfg = Cfg();
            var csb = new MySqlConnectionStringBuilder
            {
                Server = cfg.Server, Port = (uint)cfg.Porta, UserID = cfg.Utente, Password = cfg.Password,
                ConvertZeroDateTime = true
            };
            if (!bolSenzaDb) csb.Database = Nome(strDatabase);
            var cn = new MySqlConnection(csb.ConnectionString);
            cn.Open();
            return cn;
        }

        internal static string Q(string strName)
        {
            return "`" + strName.Replace("`", "``") + "`";
        }

        internal static string NomeDb(DataTable dt)
        {
            return (dt as DataTableBase)?.NomeDatabase ?? "";
        }

        /// <summary>Puts " AND col = @p0 ..." of the conditions into the command; gives the text.</summary>
        internal static string Where(Conditions objConditions, MySqlCommand cmd)
        {
            string strWhere = "";
            string[] ops = { "", "AND", "OR" }, confronti = { "=", "<>", "!=", "<", ">", "<=", ">=", "LIKE", "NOT LIKE" };
            foreach (Condition c in objConditions ?? new Conditions())
            {
                string op = (c.Operatore ?? "").Trim().ToUpper(), conf = (c.Confronto ?? "").Trim().ToUpper();
                if (!ops.Contains(op) || !confronti.Contains(conf))
                    throw new ArgumentException("Condizione non valida: " + c.Operatore + " " + c.Confronto);
                if (strWhere == "") op = "";
                string p = "@p" + cmd.Parameters.Count;
                strWhere += " " + op + " " + (string.IsNullOrEmpty(c.Tabella) ? "" : Q(c.Tabella) + ".") + Q(c.Colonna) + " " + conf + " " + p;
                cmd.Parameters.AddWithValue(p, c.Valore ?? DBNull.Value);
            }
            return strWhere == "" ? "" : " WHERE" + strWhere;
        }

        /// <summary>Reads the command's rows into dt (values converted to its column types) as Unchanged rows.</summary>
        internal static List<DataRow> Carica(DataTable dt, MySqlCommand cmd)
        {
            var rows = new List<DataRow>();
            using (MySqlDataReader rd = cmd.ExecuteReader())
            {
                var map = new Dictionary<int, DataColumn>();
                for (int i = 0; i < rd.FieldCount; i++)
                    if (dt.Columns.Contains(rd.GetName(i))) map[i] = dt.Columns[rd.GetName(i)];
                dt.BeginLoadData();
                try
                {
                    while (rd.Read())
                    {
                        var values = new object[dt.Columns.Count];
                        foreach (KeyValuePair<int, DataColumn> kv in map)
                            values[kv.Value.Ordinal] = Converti(rd.GetValue(kv.Key), kv.Value.DataType);
                        rows.Add(dt.LoadDataRow(values, true));
                    }
                }
                finally { dt.EndLoadData(); }
            }
            return rows;
        }

        internal static object Converti(object value, Type type)
        {
            if (value == null || value == DBNull.Value) return DBNull.Value;
            if (type.IsInstanceOfType(value)) return value;
            if (type == typeof(string)) return value is bool b ? (b ? "X" : "") : Convert.ToString(value, CultureInfo.InvariantCulture);
            if (type == typeof(bool))
                return value is string s ? (s.Trim().ToUpper() == "X" || s.Trim() == "1" || s.Trim().ToLower() == "true") : Convert.ToDecimal(value) != 0;
            if (type == typeof(DateTime) && value is string sd)
                return sd.Trim() == "" ? (object)DBNull.Value : DateTime.Parse(sd, CultureInfo.InvariantCulture);
            if (value is string sn && sn.Trim() == "") return DBNull.Value;
            return Convert.ChangeType(value, type, CultureInfo.InvariantCulture);
        }

        private static readonly Dictionary<string, HashSet<string>> _colonne = new Dictionary<string, HashSet<string>>();

        /// <summary>Columns that the table has in the database (names in upper case).</summary>
        internal static HashSet<string> Colonne(MySqlConnection cn, MySqlTransaction tr, string strTable)
        {
            string key = cn.Database + "." + strTable;
            if (!_colonne.TryGetValue(key, out HashSet<string> set))
            {
                set = new HashSet<string>();
                var cmd = new MySqlCommand("SELECT COLUMN_NAME FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = @db AND TABLE_NAME = @t", cn, tr);
                cmd.Parameters.AddWithValue("@db", cn.Database);
                cmd.Parameters.AddWithValue("@t", strTable);
                using (MySqlDataReader rd = cmd.ExecuteReader())
                    while (rd.Read()) set.Add(rd.GetString(0).ToUpper());
                _colonne[key] = set;
            }
            return set;
        }
    }

    /// <summary>Saves the changes of a dataset.</summary>
    public static class AcdaBase
    {
        /// <summary>
        /// Writes every added, changed and deleted row of every table (in OrdineAggiornamento
        /// order) in one transaction per database, then accepts the changes.
        /// </summary>
        public static DataSetBase ScriviDati(DataSetBase ds)
        {
            var cns = new Dictionary<string, MySqlConnection>();
            var trs = new Dictionary<string, MySqlTransaction>();
            try
            {
                foreach (DataTable dt in ds.Tables.Cast<DataTable>().OrderBy(t => (t as DataTableBase)?.OrdineAggiornamento ?? 0))
                {
                    DataRow[] rows = dt.Rows.Cast<DataRow>().Where(r => r.RowState == DataRowState.Added || r.RowState == DataRowState.Modified || r.RowState == DataRowState.Deleted).ToArray();
                    if (rows.Length == 0) continue;
                    string db = Db.Nome(Db.NomeDb(dt));
                    if (!cns.ContainsKey(db))
                    {
                        cns[db] = Db.Apri(db);
                        trs[db] = cns[db].BeginTransaction();
                    }
                    foreach (DataRow r in rows)
                        Scrivi(r, cns[db], trs[db]);
                }
                foreach (MySqlTransaction tr in trs.Values) tr.Commit();
            }
            finally
            {
                foreach (MySqlConnection cn in cns.Values) cn.Dispose();
            }
            ds.AcceptChanges();
            return ds;
        }

        private static void Scrivi(DataRow r, MySqlConnection cn, MySqlTransaction tr)
        {
            DataTable dt = r.Table;
            HashSet<string> inDb = Db.Colonne(cn, tr, dt.TableName);
            List<DataColumn> cols = dt.Columns.Cast<DataColumn>().Where(c => c.Expression == "" && inDb.Contains(c.ColumnName.ToUpper())).ToList();
            DataColumn[] key = dt.PrimaryKey.Length > 0 ? dt.PrimaryKey : cols.Where(c => c.ExtendedProperties.ContainsKey("PK")).ToArray();
            var cmd = new MySqlCommand("", cn, tr);
            Func<object, string> par = v => { string p = "@p" + cmd.Parameters.Count; cmd.Parameters.AddWithValue(p, v ?? DBNull.Value); return p; };
            if (r.RowState == DataRowState.Added)
            {
                List<DataColumn> ins = cols.Where(c => !c.AutoIncrement).ToList();
                cmd.CommandText = "INSERT INTO " + Db.Q(dt.TableName) + " (" + string.Join(", ", ins.Select(c => Db.Q(c.ColumnName))) +
                    ") VALUES (" + string.Join(", ", ins.Select(c => par(r[c]))) + ")";
                cmd.ExecuteNonQuery();
                DataColumn auto = cols.FirstOrDefault(c => c.AutoIncrement);
                if (auto != null && cmd.LastInsertedId > 0) r[auto] = Convert.ChangeType(cmd.LastInsertedId, auto.DataType);
                return;
            }
            if (key.Length == 0)
                throw new InvalidOperationException("Tabella " + dt.TableName + " senza chiave");
            if (r.RowState == DataRowState.Modified)
                cmd.CommandText = "UPDATE " + Db.Q(dt.TableName) + " SET " +
                    string.Join(", ", cols.Where(c => !c.AutoIncrement).Select(c => Db.Q(c.ColumnName) + " = " + par(r[c])));
            else
                cmd.CommandText = "DELETE FROM " + Db.Q(dt.TableName);
            cmd.CommandText += " WHERE " + string.Join(" AND ", key.Select(c => Db.Q(c.ColumnName) + " = " + par(r[c, DataRowVersion.Original])));
            cmd.ExecuteNonQuery();
        }
    }

    /// <summary>Fills the tables of a dataset from the database.</summary>
    public static class AcdaGenerico
    {
        /// <summary>Fills table strTable of ds with the rows that match the conditions.</summary>
        public static DataSetBase FindBySingola(DataSetBase ds, string strTable, Conditions objConditions)
        {
            Leggi(ds.Tables[strTable], objConditions);
            return ds;
        }

        /// <summary>
        /// Fills table strTable by the conditions, then the tables that hang from it: those of
        /// the dataset's relations, or else every other table whose first "PK" column holds the
        /// parent's first "PK" column (with the same Sys_NumArc).
        /// </summary>
        public static DataSetBase FindByGerarchico(DataSetBase ds, string strTable, Conditions objConditions)
        {
            LeggiFigli(ds, ds.Tables[strTable], Leggi(ds.Tables[strTable], objConditions));
            return ds;
        }

        private static void LeggiFigli(DataSet ds, DataTable dtPadre, List<DataRow> padri)
        {
            var figli = new List<Tuple<DataTable, DataColumn[], DataColumn[]>>();
            foreach (DataRelation rel in dtPadre.ChildRelations)
                figli.Add(Tuple.Create(rel.ChildTable, rel.ParentColumns, rel.ChildColumns));
            if (dtPadre.ChildRelations.Count == 0)
            {
                Func<DataTable, DataColumn> pk = t => t.Columns.Cast<DataColumn>().FirstOrDefault(c => c.ExtendedProperties.ContainsKey("PK"));
                foreach (DataTable dt in ds.Tables)
                {
                    if (dt == dtPadre || pk(dt) == null || pk(dtPadre) == null) continue;
                    bool arc = dt.Columns.Contains("Sys_NumArc") && dtPadre.Columns.Contains("Sys_NumArc");
                    figli.Add(Tuple.Create(dt, arc ? new[] { pk(dtPadre), dtPadre.Columns["Sys_NumArc"] } : new[] { pk(dtPadre) },
                        arc ? new[] { pk(dt), dt.Columns["Sys_NumArc"] } : new[] { pk(dt) }));
                }
            }
            foreach (Tuple<DataTable, DataColumn[], DataColumn[]> f in figli)
            {
                var letti = new List<DataRow>();
                foreach (DataRow padre in padri)
                {
                    var cond = new Conditions();
                    for (int i = 0; i < f.Item2.Length; i++)
                        cond.AddNewCondition("AND", f.Item1.TableName, f.Item3[i].ColumnName, "=", padre[f.Item2[i]]);
                    letti.AddRange(Leggi(f.Item1, cond));
                }
                if (dtPadre.ChildRelations.Count > 0) LeggiFigli(ds, f.Item1, letti);
            }
        }

        private static List<DataRow> Leggi(DataTable dt, Conditions objConditions)
        {
            using (MySqlConnection cn = Db.Apri(Db.NomeDb(dt)))
            {
                var cmd = new MySqlCommand("", cn);
                cmd.CommandText = "SELECT * FROM " + Db.Q(dt.TableName) + Db.Where(objConditions, cmd);
                return Db.Carica(dt, cmd);
            }
        }
    }

    /// <summary>Looks up databases and tables in information_schema.</summary>
    public static class AcdaDataBase
    {
        public static bool ExistTable(string strTable, string strDatabase)
        {
            return Conta("SELECT COUNT(*) FROM information_schema.TABLES WHERE TABLE_SCHEMA = @db AND TABLE_NAME = @t", Db.Nome(strDatabase), strTable) > 0;
        }

        public static bool ExistDataBase(string strDatabase)
        {
            return Conta("SELECT COUNT(*) FROM information_schema.SCHEMATA WHERE SCHEMA_NAME = @db", Db.Nome(strDatabase), "") > 0;
        }

        private static long Conta(string strSQL, string strDb, string strTable)
        {
            using (MySqlConnection cn = Db.Apri("", true))
            {
                var cmd = new MySqlCommand(strSQL, cn);
                cmd.Parameters.AddWithValue("@db", strDb);
                cmd.Parameters.AddWithValue("@t", strTable);
                return Convert.ToInt64(cmd.ExecuteScalar());
            }
        }
    }
}
