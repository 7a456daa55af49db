/*
 * Runs the host VAT program's checks and elaboration against return 0001 of archive 001, on a
 * working folder and database reset for each test. The constructor resets the environment and
 * hooks two forms on the host menu, so that opening either one records its parameter list in
 * _forms instead of showing it. Dichiarazione sets the years, signs user 1 in, loads the messages
 * and database settings, reads the return and then builds the DoapTraIva under test. Each test
 * closes the Jaltevia log and then checks the recorded parameters and the log's lines.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Iva.Base.Serv_Persistenza;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3.Classes;
using RALNELIA.Iva.Base.Doap_TraIva;
using Xunit;

namespace CsTests
{
    /// <summary>Job 2: the host VAT program's calls on DoapTraIva with the open return 001/0001.</summary>
    public class HostCallTests : IDisposable
    {
        private readonly HostMenu _menu = new HostMenu();
        /// <summary>
        /// Keyed by form name; a key stays absent until the code opens that form, and a later
        /// opening replaces the earlier list.
        /// </summary>
        private readonly Dictionary<string, List<ClsNetParameter>> _forms = new Dictionary<string, List<ClsNetParameter>>();

        public HostCallTests()
        {
            Ambiente.Prepara();
            foreach (string f in new[] { "AziUtiImportJaltevia", "AziOpaExportIva2" })
                _menu.Forms[f] = p => _forms[f] = p;
        }

        public void Dispose()
        {
            // Removes the company 2 row that the second CompanyMissingOrFoundTwiceFails case
            // inserts; for the other tests this statement deletes nothing.
            Ambiente.Esegui("DELETE FROM T001Aziende WHERE PK_CodiceAzienda = @p0", 2);
            SHRGestioneUtenti.EndProgram("", null);
        }

        /// <summary>As the host: signed-in user, the return read from the database, messages and database settings.</summary>
        private DoapTraIva Dichiarazione()
        {
            CommonLibrary.Ambient.Anno_Corr = "2023";
            CommonLibrary.Ambient.Anno_Prec = "2022";
            Assert.True(SHRGestioneUtenti.Accesso_NumUtente("C:", 1, SHRGestioneUtenti.Procedure.Iva));
            var conf = new Configuration();
            conf.LoadMsgFromXml(@"C:\TRAIVA\2023\IVA-2023\MESSAGGI.XML");
            DbConfig db = Configuration.InitializeDbConfig(Path.Combine("C:" + Path.DirectorySeparatorChar, "TRAIVA"));
            var ds = new dsAnagraficaIva();
            var cond = new Conditions();
            // The first condition has an empty operator because it opens the clause; the second
            // joins with AND, so the query selects KeyDic 0001 in archive 001.
            cond.AddNewCondition("", ds._IVA_001.TableName, ds._IVA_001.KeyDicColumn.ColumnName, "=", "0001");
            cond.AddNewCondition("AND", ds._IVA_001.TableName, ds._IVA_001.Sys_NumArcColumn.ColumnName, "=", "001");
            ds = (dsAnagraficaIva)AcdaGenerico.FindByGerarchico(ds, ds._IVA_001.TableName, cond);
            return new DoapTraIva(ds, "001", null, true, true, 1, db, conf, _menu, 0);
        }

        /// <summary>
        /// Single throws when the field is missing or repeated, so a wrong parameter list fails the
        /// test instead of yielding a value.
        /// </summary>
        private static string Valore(List<ClsNetParameter> p, string campo) => Convert.ToString(p.Single(x => x.Campo == campo).Valore);

        private static string Log() => File.ReadAllText(Path.Combine("C:", "EVOL-STD", "IMPORT_JALTEVIA", "ImportJaltevia_001.Log"));

        [Fact]
        public void CompanyFoundOnceWithExportOnPassesAndElabStartOpensTheExportForIt()
        {
            DoapTraIva t = Dichiarazione();
            bool ok = false, elab = false;
            Assert.Empty(Ambiente.RispondiAiMessaggi(() => { ok = t.ControlliPreventivi(); elab = t.ElabStart(); }));
            // Closed before Log() reads the file.
            t.CloseLog_Jaltevia();

            Assert.True(ok);
            Assert.Equal("1", Valore(_forms["AziUtiImportJaltevia"], "NumAzienda"));
            Assert.True(elab && t.Eseguito);
            List<ClsNetParameter> p = _forms["AziOpaExportIva2"];
            Assert.Equal("1", Valore(p, "NumAzienda"));
            Assert.Equal("001", Valore(p, "NumArchivio"));
            Assert.Equal("2023", Valore(p, "AnnoProcedura"));
            Assert.Equal(@"C:\TRAIVA\2023\IVA-2023\", Valore(p, "PathProcedura"));
            string log = Log();
            Assert.Contains("ExtCercaCTB - Test una sola azienda OK", log);
            Assert.Contains("ImportCTBEseguito = True", log);
        }

        [Theory]
        [InlineData("DELETE FROM A001DatiAnagrafica WHERE PK_NumIdAna = @p1", "Azienda presente FALLITO")]
        [InlineData("INSERT INTO T001Aziende (PK_CodiceAzienda, T001_NumIdAna) VALUES (@p0, @p1)", "Test una sola azienda FALLITO")]
        public void CompanyMissingOrFoundTwiceFails(string sql, string riga)
        {
            // Both statements get @p0 = 2 and @p1 = 1. The first deletes registry row 1, so the
            // company is missing. The second adds company 2 on that same registry row, so the
            // company is found twice.
            Ambiente.Esegui(sql, 2, 1);
            DoapTraIva t = Dichiarazione();
            bool ok = true;
            Assert.Empty(Ambiente.RispondiAiMessaggi(() => ok = t.ControlliPreventivi()));
            t.CloseLog_Jaltevia();

            Assert.False(ok);
            // No form is opened when the checks fail.
            Assert.Empty(_menu.FormAperti);
            Assert.Contains("ExtCercaCTB - " + riga, Log());
        }
    }
}
