// The host VAT program's part, and no more: with a return open it hands it to the transfer, which
// checks the accounting company (ControlliPreventivi) and opens the accounting's export form
// through the host menu (ElabStart). Run from a working folder holding C:/TRAIVA (copy of setup/).
// Arguments: archive number and return key (default 001 0001).
using System;
using System.IO;
using Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Iva.Base.Serv_Persistenza;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3.Classes;
using RALNELIA.Iva.Base.Doap_TraIva;

namespace HostCall
{
    static class Program
    {
        static int Main(string[] args)
        {
            string strNumArc = args.Length > 0 ? args[0] : "001", strKeyDic = args.Length > 1 ? args[1] : "0001";
            CommonLibrary.Ambient.Anno_Corr = "2023";
            CommonLibrary.Ambient.Anno_Prec = "2022";

            // Sign-in, as the host did at its start (user 1 of UTENTI.XML).
            string strRoot = SHRGestioneUtenti.GetPathRootSetup("C:");
            if (!SHRGestioneUtenti.Accesso_NumUtente("C:", 1, SHRGestioneUtenti.Procedure.Iva))
            {
                Console.WriteLine("Accesso negato (manca C:/TRAIVA/UTENTI.XML nella cartella di lavoro?)");
                return 1;
            }

            // Messages and database settings as TraIva prepares them (_PrepareMessaggiXML, _PrepareDBConfig).
            CommonLibrary.Path.Prg = @"\" + strRoot + @"\" + CommonLibrary.Ambient.Anno_Corr + @"\IVA-" + CommonLibrary.Ambient.Anno_Corr;
            var objConf = new Configuration();
            objConf.LoadMsgFromXml(Path.Combine("C:" + CommonLibrary.Path.Prg, "MESSAGGI.XML"));
            DbConfig objDbConfig = Configuration.InitializeDbConfig(Path.Combine("C:" + Path.DirectorySeparatorChar, strRoot));
            System.Data.DataSet dsCodCampi = Utils.ReaddsCodCampi("C:" + CommonLibrary.Path.Prg + @"\CODCAMPI.XML", new[] { "Tabella", "NomeCampo" });

            // The open return: IVA_001 with its IVA_088.
            var ds = new dsAnagraficaIva();
            var objCondition = new Conditions();
            objCondition.AddNewCondition("", ds._IVA_001.TableName, ds._IVA_001.KeyDicColumn.ColumnName, "=", strKeyDic);
            objCondition.AddNewCondition("AND", ds._IVA_001.TableName, ds._IVA_001.Sys_NumArcColumn.ColumnName, "=", strNumArc);
            ds = (dsAnagraficaIva)AcdaGenerico.FindByGerarchico(ds, ds._IVA_001.TableName, objCondition);
            Console.WriteLine($"Dichiarazione {strNumArc}/{strKeyDic}: {ds._IVA_001.Rows.Count} riga IVA_001, {ds._IVA_088.Rows.Count} riga IVA_088");

            // The host menu opens the accounting's forms; here they only record the request.
            var objMenu = new HostMenu();
            objMenu.Forms["AziUtiImportJaltevia"] = p => { };
            objMenu.Forms["AziOpaExportIva2"] = p => { };

            // Authorised user, Jaltevia access on (import log), one form open, no window handle.
            var objTrasf = new DoapTraIva(ds, strNumArc, dsCodCampi, true, true, 1, objDbConfig, objConf, objMenu, 0);
            bool bolOk = objTrasf.ControlliPreventivi();
            Console.WriteLine("ControlliPreventivi: " + bolOk);
            if (bolOk)
                Console.WriteLine("ElabStart: " + objTrasf.ElabStart() + ", Eseguito: " + objTrasf.Eseguito);
            objTrasf.CloseLog_Jaltevia();

            foreach (string s in objMenu.FormAperti) Console.WriteLine("Form richiesta: " + s);
            string strLog = SHRGestioneUtenti.GetProg(SHRGestioneUtenti.Procedure.Iva, SHRGestioneUtenti.ProcedureAnno.Attuale, "").ArchiveDrive +
                @"\EVOL-STD\IMPORT_JALTEVIA\ImportJaltevia_" + SHRGestioneUtenti.User.Number.ToString().PadLeft(3, '0') + ".Log";
            Console.WriteLine("Log " + strLog + ":");
            if (File.Exists(strLog.Replace('\\', Path.DirectorySeparatorChar))) Console.Write(File.ReadAllText(strLog.Replace('\\', Path.DirectorySeparatorChar)));

            SHRGestioneUtenti.EndProgram(SHRGestioneUtenti.GetKeyProcedura(SHRGestioneUtenti.Procedure.Iva), null);
            return bolOk ? 0 : 2;
        }
    }
}
