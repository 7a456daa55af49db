/*
 * Builds a named parameter collection with the company, procedure key, current year and archive
 * and program paths. It then opens the "AziOpaExportIva2" form modally with that collection and
 * the caller's window handle, and brings the host MDI window back to the front. Failures only show
 * a message box, and Eseguito is still set.
 */
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3.Classes;
using System;
using System.Windows.Forms;
using Bridator.Framework.Base.Pres_Utenti;

namespace RALNELIA.Iva.Base.Doap_TraIva
{
    public partial class DoapTraIva
    {

        public Boolean ElabStart()
        {
            // Nothing sets vRis to false, so the method always returns true.
            Boolean vRis = true;  //ritorno
                                  //Gestione Parametri             	
            dynamic vParametri = _clsNet.GetEmptyCollection;
            dynamic vParametro;

            // Each parameter is a fresh object from GetClsNetParameter, given a Campo name and a
            // Valore, then added to the collection.
            vParametro = _clsNet.GetClsNetParameter;
            vParametro.Campo = "NumAzienda";
            vParametro.Valore = _strAzienda;
            vParametri.Add(vParametro);

            vParametro = _clsNet.GetClsNetParameter;
            vParametro.Campo = "Procedura";
            vParametro.Valore = SHRGestioneUtenti.GetKeyProcedura(SHRGestioneUtenti.Procedure.DOAP, SHRGestioneUtenti.ProcedureAnno.No_Anno);
            vParametri.Add(vParametro);

            vParametro = _clsNet.GetClsNetParameter;
            vParametro.Campo = "AnnoProcedura";
            vParametro.Valore = CommonLibrary.Ambient.Anno_Corr;
            vParametri.Add(vParametro);

            vParametro = _clsNet.GetClsNetParameter;
            vParametro.Campo = "NumArchivio";
            vParametro.Valore = _strNumArcIva;
            vParametri.Add(vParametro);

            vParametro = _clsNet.GetClsNetParameter;
            vParametro.Campo = "LenArchivio";
            vParametro.Valore = _objProgram.CatLenght;
            vParametri.Add(vParametro);

            vParametro = _clsNet.GetClsNetParameter;
            vParametro.Campo = "PathProcedura";
            vParametro.Valore = _objProgram.Drive + _objProgram.CompletePath;

            // Ensures a trailing backslash, so "C:" + "\Apps\Iva" becomes "C:\Apps\Iva\", while a
            // path already ending in "\" is left unchanged.
            if (!vParametro.Valore.EndsWith("\\"))
            {
                vParametro.Valore += "\\";
            }

            vParametri.Add(vParametro);

            vParametro = _clsNet.GetClsNetParameter;
            vParametro.Campo = "DriveArchivi";
            vParametro.Valore = _objProgram.ArchiveDrive.Substring(0);
            vParametri.Add(vParametro);
            PrintLog_Jaltevia("AziOpaExportIva2 - Prima");
            CloseLog_Jaltevia();
            String vRetVal = "";
            // On failure vRetVal holds the message shown to the user, and execution continues.
            if (!Utils.ItalMenu_LoadModalForm(_clsNet, "AziOpaExportIva2", SHRGestioneUtenti.GetKeyProcedura(SHRGestioneUtenti.Procedure.AziSoc, SHRGestioneUtenti.ProcedureAnno.No_Anno), 1, vParametri, _FormHwnd, out vRetVal))
                MessageBox.Show(vRetVal);
            // Cleared so the second call starts from an empty message.
            vRetVal = "";
            if (!Utils.Italmenu_BringToFrontMdiVb6(_clsNet, out vRetVal))
                MessageBox.Show(vRetVal);
            PrintLog_Jaltevia("AziOpaExportIva2 - Dopo");

            // Set even when either call above failed.
            Eseguito = true;
            PrintLog_Jaltevia("ImportCTBEseguito = True");

            return vRis;
        }

    }

}
