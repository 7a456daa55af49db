// Stand-in for the maker's framework Bridator.Framework.Base.Serv_DefBase: the base of the
// typed tables, carrying the settings that the data layer reads.
using System;
using System.Data;

namespace Bridator.Framework.Base.Serv_DefBase
{
    [Serializable]
    public class DataTableBase : DataTable
    {
        /// <summary>Logical database of the table.</summary>
        public string NomeDatabase { get; set; } = "";
        public string YearForDbUnico { get; set; } = "";
        public string Schema { get; set; } = "";
        /// <summary>Order in which the data layer saves the tables of a dataset.</summary>
        public int OrdineAggiornamento { get; set; }
        public string ProgramNs { get; set; } = "";

        public DataTableBase() { }

        public DataTableBase(string tableName) : base(tableName) { }
    }
}
