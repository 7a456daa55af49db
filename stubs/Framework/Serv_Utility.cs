// Stand-in for the maker's framework RALNELIA.Framework.CS.Base.Serv_Utility (the years that the
// start program sets, kept in Serv_Utility_v3's CommonLibrary, and the error box) and
// Bridator.Framework.Base.Serv_Utility (dataset merge).
using System;
using System.Windows.Forms;
using Bridator.Framework.Base.Serv_DefBase;
using V3 = RALNELIA.Framework.CS.Base.Serv_Utility_v3;

namespace RALNELIA.Framework.CS.Base.Serv_Utility
{
    public static class CommonLibrary
    {
        /// <summary>Same storage as Serv_Utility_v3.CommonLibrary.Ambient.</summary>
        public static class Ambient
        {
            public static string Anno_Corr { get => V3.CommonLibrary.Ambient.Anno_Corr; set => V3.CommonLibrary.Ambient.Anno_Corr = value; }
            public static string Anno_Prec { get => V3.CommonLibrary.Ambient.Anno_Prec; set => V3.CommonLibrary.Ambient.Anno_Prec = value; }
        }
    }

    public static class Utils
    {
        /// <summary>Writes the error to the error output and shows it in a message box.</summary>
        public static void ShowException(Exception ex)
        {
            Console.Error.WriteLine(ex);
            MessageBox.Show(ex.Message, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error);
        }
    }
}

namespace Bridator.Framework.Base.Serv_Utility
{
    public static class GestioneDataSet
    {
        /// <summary>Merges the rows of src into target (matched by key) and gives target (src when target is null).</summary>
        public static DataSetBase EseguiMerge(DataSetBase target, DataSetBase src)
        {
            if (target == null) return src;
            if (src != null && !ReferenceEquals(target, src)) target.Merge(src);
            return target;
        }
    }
}
