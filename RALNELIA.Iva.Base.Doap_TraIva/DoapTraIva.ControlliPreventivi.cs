/*
 * Runs the checks that must pass before the VAT dossier is processed, and returns true only when
 * every check passes. It needs both data rows to be present, a company code found, an authorised
 * user and a passing company check. When import access is enabled, it first opens the import form
 * for that company and then brings the main window back to the front. The print-ready and
 * downloaded flags then decide whether to proceed, to ask the user, or to block with a message.
 */
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using RALNELIA.Iva.Base.Serv_PerSysTracont;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Iva.Base.Serv_Persistenza;
using SHRGestioneUtenti = Bridator.Framework.Base.Pres_Utenti.SHRGestioneUtenti;
using System;
using System.Windows.Forms;

namespace RALNELIA.Iva.Base.Doap_TraIva
{
    public partial class DoapTraIva
    {
        public bool ControlliPreventivi()
        {
            // Stays false unless a branch below sets it, so every early exit or failed check
            // yields false.
            bool funzione = false;

            // Both rows are read at the end for the print-ready and downloaded flags, so missing
            // either one stops the checks before any lookup.
            if (_drAnagragraficaIva == null || _drQuadriCompilatiIva == null)
                return false;

            _strAzienda = _ExtCercaDichCTB();

            PrintLog_Jaltevia($"Azienda={_strAzienda}");

            // A company code made only of spaces counts as not found, and the method returns false
            // without asking anything.
            if (!string.IsNullOrEmpty(_strAzienda.Trim()))
            {
                PrintLog_Jaltevia("Azienda trovata");

                if (_bolUtenteAutorizzato)
                {
                    PrintLog_Jaltevia("Autorizzazione elabora OK");

                    #region Accesso Jaltevia

                    // The import runs only when this flag is set. Its failures are shown to the
                    // user but do not stop the checks that follow.
                    if (_bolAccessoJaltevia)
                    {
                        // The modal form gets the company number and the current procedure year
                        // from the shared ambient settings.
                        var clsParameter = _clsNet.GetEmptyCollection();

                        var clsParameterTemp = _clsNet.GetClsNetParameter();
                        clsParameterTemp.Campo = "NumAzienda";
                        clsParameterTemp.Valore = _strAzienda;
                        clsParameter.Add(clsParameterTemp);

                        clsParameterTemp = _clsNet.GetClsNetParameter();
                        clsParameterTemp.Campo = "AnnoProcedura";
                        clsParameterTemp.Valore = RALNELIA.Framework.CS.Base.Serv_Utility_v3.CommonLibrary.Ambient.Anno_Corr;
                        clsParameter.Add(clsParameterTemp);

                        PrintLog_Jaltevia("AziUtiImportJaltevia - Prima");
                        CloseLog_Jaltevia();

                        string strTemp = "";

                        if (!Utils.ItalMenu_LoadModalForm(
                            _clsNet,
                            "AziUtiImportJaltevia",
                            SHRGestioneUtenti.GetKeyProcedura(SHRGestioneUtenti.Procedure.DossierTraIva, default(SHRGestioneUtenti.ProcedureAnno)),
                            1,
                            clsParameter,
                            _FormHwnd,
                            out strTemp))

                            MessageBox.Show(strTemp);

                        // Cleared so that a message left from the previous call is not shown
                        // again.
                        strTemp = "";

                        // Runs whether or not the import form opened successfully.
                        if (!Utils.Italmenu_BringToFrontMdiVb6(
                            _clsNet,
                            out strTemp))

                            MessageBox.Show(strTemp);

                        PrintLog_Jaltevia("AziUtiImportJaltevia - Dopo");
                    }

                    #endregion

                    PrintLog_Jaltevia("ControlloAziendaCTB - Prima");

                    if (_ControlloAziendaCTB(_strAzienda))
                    {
                        PrintLog_Jaltevia("ControlloAziendaCTB - Dopo");

                        // With PronSta "X" and ScaForn not "X", the user is asked and their Yes
                        // decides. With both set to "X", a message is shown and the result stays
                        // false. If PronSta is not "X", the result is true whatever ScaForn holds.
                        if (_drQuadriCompilatiIva.PronSta == "X" && _drAnagragraficaIva.ScaForn != "X")
                        {
                            PrintLog_Jaltevia("Pronta per stampa e non scaricata");

                            funzione = MessageBox.Show(_objConf.GetStringa("2152"), "",
                                MessageBoxButtons.YesNo) == DialogResult.Yes;
                        }
                        else
                        {
                            if (_drQuadriCompilatiIva.PronSta == "X" && _drAnagragraficaIva.ScaForn == "X")
                            {
                                PrintLog_Jaltevia("Non pronta per stampa e scaricata");

                                MessageBox.Show(_objConf.GetStringa("2154"));
                            }
                            else
                            {
                                PrintLog_Jaltevia("Non pronta per stampa");

                                funzione = true;
                            }
                        }
                    }
                }
                else
                    PrintLog_Jaltevia("NoCheckAutorizza = True");
            }

            return funzione;
        }
    }
}
