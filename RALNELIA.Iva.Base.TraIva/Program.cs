/*
 * Sets fixed current and previous years on the shared ambient, runs DoapTraIva.TraIva with the
 * process arguments, then closes the user session under the MoveDataIVA procedure key; any
 * exception is shown instead of propagating.
 */
using RALNELIA.Framework.CS.Base.Serv_Utility;
using RALNELIA.Iva.Base.Doap_TraIva;
using Bridator.Framework.Base.Pres_Utenti;
using System;

namespace RALNELIA.Iva.Base.TraIva
{
    class Program
    {
        static void Main(string[] args)
        {
            try
            {
              
                CommonLibrary.Ambient.Anno_Corr = "2023";
                CommonLibrary.Ambient.Anno_Prec = "2022";

                DoapTraIva Trasfe = new DoapTraIva();
                // Environment.GetCommandLineArgs includes the executable path as its first
                // element, unlike args.
                Trasfe.TraIva(Environment.GetCommandLineArgs());

                // EndProgram runs only when a user-management interface has been set.
                if (SHRGestioneUtenti.UtentiInterface != null)
                    SHRGestioneUtenti.EndProgram(SHRGestioneUtenti.GetKeyProcedura(SHRGestioneUtenti.Procedure.MoveDataIVA, SHRGestioneUtenti.ProcedureAnno.Selected), null);
            }
            catch (System.Exception ex)
            {
                RALNELIA.Framework.CS.Base.Serv_Utility.Utils.ShowException(ex);
            }
        }
    }
}
