// Stand-in for the maker's framework query builder (Bridator.Framework.Base.Acda_Accesso.SQLHelper):
// builds the MySql text of a SELECT or DELETE on one main table, with values written as literals
// (single quotes doubled, backslashes doubled), for ComandiDB.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;

namespace Bridator.Framework.Base.Acda_Accesso
{
    public class SQLHelper
    {
        public enum _TipoComm { Select = 0 }

        /// <summary>Comparisons of a condition; all three names compare for equality.</summary>
        public enum TipoConfronto { UgualeA = 0, Equal = 0, AND = 0 }

        /// <summary>The columns of a SELECT.</summary>
        public class SelectColumns
        {
            private readonly List<Tuple<string, string, bool>> _colonne = new List<Tuple<string, string, bool>>();

            /// <summary>A column of the main table; with bolMax its MAX().</summary>
            public void AddColumnPrinc(string strColumn, bool bolMax = false)
            {
                _colonne.Add(Tuple.Create((string)null, strColumn, bolMax));
            }

            public void AddColumn(string strTable, string strColumn)
            {
                _colonne.Add(Tuple.Create(strTable, strColumn, false));
            }

            internal string Testo(string strPrinc)
            {
                return _colonne.Count == 0 ? "*" : string.Join(", ", _colonne.Select(c =>
                    (c.Item3 ? "MAX(" : "") + Db.Q(c.Item1 ?? strPrinc) + "." + Db.Q(c.Item2) + (c.Item3 ? ")" : "")));
            }
        }

        private readonly string _strTable;
        private readonly SelectColumns _cols;
        private readonly List<string> _joins = new List<string>();
        private readonly List<string> _orderBy = new List<string>();
        private string _strWhere = "";

        /// <summary>With Delete set, CreateSQL gives a DELETE of the main table's matching rows.</summary>
        public bool Delete { get; set; }

        public SQLHelper(_TipoComm tipo, string strTable, SelectColumns objColumns = null)
        {
            _strTable = strTable;
            _cols = objColumns ?? new SelectColumns();
        }

        /// <summary>Adds "op table.column = value" to the WHERE.</summary>
        public void AddConfCampoValore(string strOp, string strTable, string strColumn, TipoConfronto confronto, object value)
        {
            _strWhere += (_strWhere == "" ? "" : " " + Operatore(strOp)) + " " + Db.Q(strTable) + "." + Db.Q(strColumn) +
                (value == null || value == DBNull.Value ? " IS NULL" : " = " + Letterale(value));
        }

        /// <summary>Adds "op column = value" on the main table to the WHERE.</summary>
        public void AddConfCampoPrincValore(string strOp, string strColumn, TipoConfronto confronto, object value)
        {
            AddConfCampoValore(strOp, _strTable, strColumn, confronto, value);
        }

        /// <summary>Joins strTable on main.colPrinc = strTable.colJoin; gives the join's number.</summary>
        public int NewJoinStatement(string strTable, string strColPrinc, string strColJoin)
        {
            _joins.Add(" INNER JOIN " + Db.Q(strTable) + " ON " + Db.Q(_strTable) + "." + Db.Q(strColPrinc) + " = " + Db.Q(strTable) + "." + Db.Q(strColJoin));
            return _joins.Count - 1;
        }

        public void AddJoinOtherCondition(int intJoin, string strColPrinc, string strColJoin)
        {
            string strJoinTable = _joins[intJoin].Substring(" INNER JOIN ".Length).Split(new[] { " ON " }, StringSplitOptions.None)[0];
            _joins[intJoin] += " AND " + Db.Q(_strTable) + "." + Db.Q(strColPrinc) + " = " + strJoinTable + "." + Db.Q(strColJoin);
        }

        public void AddOrderByPrinc(string strColumn)
        {
            _orderBy.Add(Db.Q(_strTable) + "." + Db.Q(strColumn));
        }

        public string CreateSQL()
        {
            string strWhere = _strWhere == "" ? "" : " WHERE" + _strWhere;
            if (Delete)
                return "DELETE FROM " + Db.Q(_strTable) + strWhere;
            return "SELECT " + _cols.Testo(_strTable) + " FROM " + Db.Q(_strTable) + string.Concat(_joins) + strWhere +
                (_orderBy.Count > 0 ? " ORDER BY " + string.Join(", ", _orderBy) : "");
        }

        private static string Operatore(string strOp)
        {
            string op = (strOp ?? "").Trim().ToUpper();
            if (op != "AND" && op != "OR") throw new ArgumentException("Operatore non valido: " + strOp);
            return op;
        }

        private static string Letterale(object value)
        {
            switch (value)
            {
                case bool b: return b ? "1" : "0";
                case DateTime d: return "'" + d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                case string s: return "'" + s.Replace("\\", "\\\\").Replace("'", "''") + "'";
                case IFormattable f when !(value is Enum): return f.ToString(null, CultureInfo.InvariantCulture);
                default: return "'" + Convert.ToString(value, CultureInfo.InvariantCulture).Replace("\\", "\\\\").Replace("'", "''") + "'";
            }
        }
    }
}
