// Stand-in for the maker's framework Bridator.Framework.Base.Serv_DefBase: the filter that the
// data layer turns into a WHERE clause with parameters.
using System.Collections.Generic;

namespace Bridator.Framework.Base.Serv_DefBase
{
    public class Condition
    {
        public string Operatore, Tabella, Colonna, Confronto;
        public object Valore;
    }

    public class Conditions : List<Condition>
    {
        /// <summary>Adds "op table.column comparator value", e.g. ("AND", "IVA_019", "Sys_NumArc", " = ", 1).</summary>
        public void AddNewCondition(string strOperatore, string strTabella, string strColonna, string strConfronto, object objValore)
        {
            Add(new Condition { Operatore = strOperatore, Tabella = strTabella, Colonna = strColonna, Confronto = strConfronto, Valore = objValore });
        }
    }
}
