/*
 * Decides whether to search for the CTB declaration by running a chain of checks, then returns the
 * result of _ExtCercaCTB or an empty string. Each check runs only if every earlier one passed, and
 * each logs OK or FALLITO. The order is: network object, automatic-link parameter, tax code,
 * program access, program folder, user enablement, accounting database.
 */
using System;
using System.Windows.Forms;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using RALNELIA.Iva.Base.Serv_PerSysTracont;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Framework.Base.Acda_AccessoBase;
using Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework.Base.Serv_Utility;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Iva.Base.Serv_Persistenza;

namespace RALNELIA.Iva.Base.Doap_TraIva
{
    public partial class DoapTraIva
    {
        private string _ExtCercaDichCTB()
        {
            string str = "";
            var bResult = true;

            PrintLog_Jaltevia("ExtCercaDichCTB - Start");

            //verifica presenza di pcon "ITALMENU"
            if (bResult)
            {
                // A null _clsNet returns an empty string at once, so neither the result line nor
                // the END line is logged.
                if (_clsNet == null)
                    return "";
                bResult = (_clsNet == null) ? false : true;
                PrintLog_Jaltevia("ExtCercaDichCTB - Italmenu " + (bResult ? "OK" : "FALLITO"));
            }

            //controllo se il parametro di collegamento autom è attivo
            if (bResult)
            {
                bResult = _GetTabParamOK(false);
                PrintLog_Jaltevia("ExtCercaDichCTB - Collegamento automatico " + (bResult ? "OK" : "FALLITO"));
            }

            //verifica codice fiscale attivo
            if (bResult)
            {
                bResult = _drAnagragraficaIva.KeyCodFis.Trim().Length > 0;
                PrintLog_Jaltevia("ExtCercaDichCTB - Codice fiscale presente " + (bResult ? "OK" : "FALLITO"));
            }

            //verifica accesso a procedura per cui la chiama
            var sesProg = SHRGestioneUtenti.GetProg(SHRGestioneUtenti.Procedure.DichiarazioneCTB, 0, "");
            // sesProg is fetched even when an earlier check failed, and the next two checks both
            // rely on it.
            if (bResult)
            {
                // Passes for a visible, non-root, non-external program, or for an external one
                // when _shrFormCount is above 2. For example, an external program with
                // _shrFormCount of 2 fails.
                bResult = (sesProg.Show && !sesProg.PathRoot && !sesProg.External) || (sesProg.External && _shrFormCount > 2);

                PrintLog_Jaltevia("ExtCercaDichCTB - Procedura presente 1 " + (bResult ? "OK" : "FALLITO"));
            }

            if (bResult)
            {
                // Drive and CompletePath are joined directly, with no separator added.
                string sDirCTB = sesProg.Drive + sesProg.CompletePath;
                bResult = Utils.QppDirExist(sDirCTB);

                PrintLog_Jaltevia("ExtCercaDichCTB - Procedura presente 2 " + (bResult ? "OK" : "FALLITO"));
            }

            //verifica se utente abilitato alla ctb
            if (bResult)
            {
                bResult = SHRGestioneUtenti.ProgUtenteAbilitato(SHRGestioneUtenti.Procedure.DichiarazioneCTB, 0, false);

                PrintLog_Jaltevia("ExtCercaDichCTB - Utente abilitato " + (bResult ? "OK" : "FALLITO"));
            }

            //verifica se database tab è attivo
            if (bResult)
            {
                // With a single database, the check looks for table T001Aziende inside it;
                // otherwise it requires the ITCONTABTAB database.
                bResult = _objDbConfig.DbUnico ? AcdaDataBase.ExistTable("T001Aziende", _objDbConfig.NomeDbUnico) : AcdaDataBase.ExistDataBase("ITCONTABTAB");
                PrintLog_Jaltevia("ExtCercaDichCTB - Presenza database contabilita " + (bResult ? "OK" : "FALLITO"));
            }

            // If any check failed, str keeps its initial empty value.
            if (bResult)
                str = _ExtCercaCTB();

            PrintLog_Jaltevia("ExtCercaDichCTB - END " + str);
            return str;
        }
    }
}
