using System.Collections.Generic;
using System.Data;
using Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework.Base.Serv_DefBase;

namespace RALNELIA.Iva.Base.Doap_TraIva
{
    /// <summary>
    /// Keeps one dataset per section table for the whole run, so that every writer of a table
    /// works on the same rows and all of them are saved once at the end (colContainer). The stored
    /// rows of a return are read the first time a table is asked for while that return is current
    /// (DichCorr).
    /// </summary>
    public class DSContainer
    {
        /// <summary>The run's dataset of each table, by table name.</summary>
        public Dictionary<string, DataSetBase> colContainer = new Dictionary<string, DataSetBase>();
        /// <summary>Returns locked in this run, released at its end.</summary>
        public List<string> lstLockedDich = new List<string>();
        /// <summary>Key of the return the writers work on.</summary>
        public string DichCorr = "";

        private readonly HashSet<string> _hsLetti = new HashSet<string>();

        /// <summary>
        /// Returns the run's dataset of strTableName (objDs on the first call), after reading the
        /// current return's stored rows by objConditions once; drRows gets its rows matching
        /// strFilter, or null when none. With bolLeggiDb false the stored rows are not read (the
        /// caller has cleared them in the database), so the dataset only gathers new rows.
        /// </summary>
        public DataSetBase Load(DataSetBase objDs, string strTableName, Conditions objConditions, string strFilter, out DataRow[] drRows, bool bolLeggiDb = true)
        {
            DataSetBase dsRun;
            bool bolNuovo = !colContainer.TryGetValue(strTableName, out dsRun);
            if (bolNuovo) dsRun = objDs;

            if (bolLeggiDb && _hsLetti.Add(strTableName + "|" + DichCorr))
            {
                DataSetBase dsLetto = AcdaGenerico.FindBySingola(objDs, strTableName, objConditions);
                if (bolNuovo)
                    dsRun = dsLetto;
                else
                    dsRun.Tables[strTableName].Merge(dsLetto.Tables[strTableName], true);
            }
            colContainer[strTableName] = dsRun;

            drRows = dsRun.Tables[strTableName].Select(strFilter);
            if (drRows.Length == 0) drRows = null;
            return dsRun;
        }
    }
}
