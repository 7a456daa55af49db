// Stand-in for the maker's framework Bridator.Framework.Base.Serv_DefBase: the base of the
// typed rows. The getters read the cell named by columnName (the field argument may be the
// cell or its column); the setters write that cell and leave the value in the field argument.
using System;
using System.Data;

namespace Bridator.Framework.Base.Serv_DefBase
{
    public class DataRowBase : DataRow
    {
        /// <summary>True once a field of the row has been changed.</summary>
        public bool AreaUpd { get; set; }

        protected internal DataRowBase(DataRowBuilder builder) : base(builder) { }

        private object Cell(string columnName)
        {
            return this[columnName];
        }

        public void SetField<T>(ref object field, T value, string columnName)
        {
            object newValue = value;
            DataSetBase ds = Table?.DataSet as DataSetBase;
            if (newValue is string s && (ds == null || ds.UcaseString))
                newValue = s.ToUpper();
            if (newValue == null)
                newValue = DBNull.Value;
            if (!Equals(this[columnName], newValue))
            {
                this[columnName] = newValue;
                AreaUpd = true;
            }
            field = newValue;
        }

        public string GetFieldString<T>(ref T field, string columnName)
        {
            object cell = Cell(columnName);
            return cell == DBNull.Value ? "" : Convert.ToString(cell);
        }

        public short GetFieldShort<T>(ref T field, string columnName)
        {
            object cell = Cell(columnName);
            return cell == DBNull.Value ? (short)0 : Convert.ToInt16(cell);
        }

        public int GetFieldInt<T>(ref T field, string columnName)
        {
            object cell = Cell(columnName);
            return cell == DBNull.Value ? 0 : Convert.ToInt32(cell);
        }

        public decimal GetFieldDec<T>(ref T field, string columnName, bool bolNegative = false)
        {
            object cell = Cell(columnName);
            decimal value = cell == DBNull.Value ? 0m : Convert.ToDecimal(cell);
            return bolNegative ? -value : value;
        }

        public long GetFieldlong<T>(ref T field, string columnName, bool bolNegative = false)
        {
            object cell = Cell(columnName);
            long value = cell == DBNull.Value ? 0L : Convert.ToInt64(cell);
            return bolNegative ? -value : value;
        }
    }
}
