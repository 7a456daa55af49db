/*
 * Checks the command-line import of the sample export files into the VAT archive by reading the
 * results from the database and the log files. ImportazioneCampione runs one import as user 1 with
 * the logs printed and keeps copies of eleven tables and four text files. xUnit builds it once for
 * the class, so the tests that read those copies are unaffected by the other tests. Each of those
 * resets the environment with Ambiente.Prepara, alters an input file or the database, runs Importa
 * and reads the database afresh through Leggi.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Linq;
using System.Text;
using Bridator.Framework.Base.Pres_Utenti;
using MySqlConnector;
using RALNELIA.Framework.CS.Base.Serv_Utility;
using RALNELIA.Iva.Base.Doap_TraIva;
using RALNELIA.Iva.Base.Serv_PerSysTracont;
using Xunit;

namespace CsTests
{
    /// <summary>One import of samples/EXPORT as user 1 with the logs printed, read back once for the tests that share it.</summary>
    public class ImportazioneCampione
    {
        public readonly List<string> Messaggi;
        public readonly Dictionary<string, DataTable> Tabelle = new Dictionary<string, DataTable>();
        public readonly Dictionary<string, string> Testi = new Dictionary<string, string>();

        public ImportazioneCampione()
        {
            Ambiente.Prepara();
            // Same as Sample except that argument 7 is 1, which also prints the logs under STAMPE;
            // argument 9 is the user number.
            Messaggi = ImportTests.Importa("C", "C", @"D\EXPORT", "001", "0", "0", "1", "1", "1");
            foreach (string t in "001 088 010 011 016 018 019 023 024 053 055".Split(' '))
                Tabelle[t] = Ambiente.Leggi("SELECT * FROM IVA_" + t);
            // Testo returns null for a missing file, so a missing log is stored as null rather
            // than failing here.
            foreach (string f in new[] { @"ARCHIVI/LOG/IMPOR001.TXT", @"ARCHIVI/LOG/IMPANT001.TXT", "STAMPE/IMPOR001.TXT", "STAMPE/IMPANT001.TXT" })
                Testi[f] = ImportTests.Testo(f);
        }
    }

    public class ImportTests : IClassFixture<ImportazioneCampione>
    {
        private readonly ImportazioneCampione _campione;
        public ImportTests(ImportazioneCampione campione) { _campione = campione; }

        /// <summary>Runs the import as Program.Main does (args[0] the executable), answering its message boxes.</summary>
        internal static List<string> Importa(params string[] args)
        {
            CommonLibrary.Ambient.Anno_Corr = "2023";
            CommonLibrary.Ambient.Anno_Prec = "2022";
            // The executable name is put first so that args[0] matches what Program.Main passes
            // and the real arguments keep positions 1 to 9.
            try { return Ambiente.RispondiAiMessaggi(() => new DoapTraIva().TraIva(new[] { "TraIva.exe" }.Concat(args).ToArray())); }
            finally
            {
                // Placed in finally so it also runs when the import throws; it is skipped when no
                // user interface was set up.
                if (SHRGestioneUtenti.UtentiInterface != null)
                    SHRGestioneUtenti.EndProgram(SHRGestioneUtenti.GetKeyProcedura(SHRGestioneUtenti.Procedure.MoveDataIVA, SHRGestioneUtenti.ProcedureAnno.Selected), null);
            }
        }

        /// <summary>Text of a file under C:/TRAIVA/2023/IVA-2023 of the working folder; null when missing.</summary>
        internal static string Testo(string f)
        {
            // Archivi ends in IVA-2023/ARCHIVI, so its parent is the IVA-2023 folder that f is
            // relative to.
            string p = Path.Combine(Path.GetDirectoryName(Ambiente.Archivi), f);
            return File.Exists(p) ? File.ReadAllText(p) : null;
        }

        /// <summary>The rows of archive 001 under return strKeyDic with key strCustom (filtered here, not in SQL).</summary>
        private static DataRow[] Righe(DataTable t, string strKeyDic, string strCustom = null)
        {
            // Tables name the return key differently: ChiavePadreDic is tried first, then KeyDic,
            // then ChiavePadre.
            string padre = t.Columns.Contains("ChiavePadreDic") ? "ChiavePadreDic" : t.Columns.Contains("KeyDic") ? "KeyDic" : "ChiavePadre";
            // With strCustom null no ChiaveCustom clause is added, so tables without that column
            // still work. For example ("0001", "0110000") adds parent = '0001' AND ChiaveCustom =
            // '0110000' after Sys_NumArc = '001'.
            return t.Select("Sys_NumArc = '001' AND " + padre + " = '" + strKeyDic + "'" + (strCustom == null ? "" : " AND ChiaveCustom = '" + strCustom + "'"));
        }

        /// <summary>
        /// Single throws unless exactly one row matches, so a call whose result is unused still
        /// asserts that the row exists exactly once.
        /// </summary>
        private DataRow Riga(string tab, string strKeyDic, string strCustom = null) => Righe(_campione.Tabelle[tab], strKeyDic, strCustom).Single();

        /// <summary>
        /// Reads the table afresh from the database for tests that ran their own import; gives null
        /// when the row is absent and throws when there are several.
        /// </summary>
        private static DataRow Leggi(string tab, string strKeyDic, string strCustom = null) =>
            Righe(Ambiente.Leggi("SELECT * FROM IVA_" + tab), strKeyDic, strCustom).SingleOrDefault();

        /// <summary>
        /// Keeps the detail rows of a log, meaning lines starting with "| " except the header lines
        /// starting "| IVA". CR is trimmed for CRLF files, and a null log gives no rows.
        /// </summary>
        private static string[] Righe(string log) => (log ?? "").Split('\n').Select(r => r.TrimEnd('\r')).Where(r => r.StartsWith("| ") && !r.StartsWith("| IVA")).ToArray();

        /// <summary>
        /// Argument 7 is 0 here, so no printed copies are made.
        /// </summary>
        private static readonly string[] Sample = { "C", "C", @"D\EXPORT", "001", "0", "0", "0", "1", "1" };

        [Fact]
        public void AnagraCreatesTwoReturnsAndVariesTheExistingOne()
        {
            Assert.Empty(_campione.Messaggi);
            // Return 0001 was already in the sample database; the import adds 0002 and 0003.
            Assert.Equal(3, _campione.Tabelle["001"].Select("Sys_NumArc = '001'").Length);
            // 0001 varied: the fiscal address (VarFis) and the phone; the name stays.
            DataRow r = Riga("001", "0001");
            Assert.Equal(new object[] { "VIA DANTE 12", "0287654321", "ALFA SERVIZI SRL" }, new[] { r["IndFis"], r["Telefono"], r["RagSoc"] });
            // 0002 new, a person; 0003 new, a company in regime 3 (file regime 2) with its representative.
            r = Riga("001", "0002");
            // The tax code is compared with its trailing space, as the column holds it.
            Assert.Equal(new object[] { "VRDGPP75R10H501G ", "VERDI", "GIUSEPPE", (short)1 }, new[] { r["KeyCodFis"], r["Cognome"], r["Nome"], Convert.ToInt16(r["Regime"]) });
            r = Riga("001", "0003");
            Assert.Equal(new object[] { "BETA COMMERCIO SNC", (short)3, "BNCLRA75C55L219Q" }, new[] { r["RagSoc"], Convert.ToInt16(r["Regime"]), r["CodFisD"] });
            // The unused results below still assert that each row exists once.
            Assert.Equal("1", Riga("088", "0002", "0880000")["VersTrimMen"].ToString());
            Riga("088", "0003", "0880000");
            Riga("019", "0002", "0190000");
            Riga("019", "0003", "0190000");
        }

        [Fact]
        public void IvadatWritesRegime1SectionsAndTheRegime3Intercalary()
        {
            DataRow va = Riga("011", "0001", "0110000"), ve = Riga("016", "0001", "0160000"), vl = Riga("019", "0001", "0190000");
            Assert.Equal(new object[] { "620100", 120000L, 5000L }, new[] { va["A2Codifica"], Convert.ToInt64(va["A13"]), Convert.ToInt64(va["A5Acqc1"]) });
            Assert.Equal(new[] { 100000L, 22000L, 15000L, 3000L }, new[] { ve["E1Imp"], ve["E2Imp"], vl["L20"], vl["L22"] }.Select(Convert.ToInt64));
            Assert.Equal("X", Riga("010", "0001", "0100000")["O1Opz1"]);
            // Regime 3, activity type 3, intercalary 1: the 055 row and its own sections.
            DataRow r = Riga("055", "0003", "0550001");
            // The intercalary number shows in the custom key: regime 1 rows end in 0000 and
            // intercalary 1 rows end in 0001.
            Assert.Equal(new object[] { (short)1, "X" }, new[] { Convert.ToInt16(r["InterQua"]), r["RichL"] });
            va = Riga("011", "0003", "0110001");
            Assert.Equal(new object[] { "COMMERCIO AL DETTAGLIO", 40000L }, new[] { va["A2DesAtt"], Convert.ToInt64(va["A13"]) });
            Assert.Equal(new[] { 50000L, 2000L }, new[] { Riga("016", "0003", "0160001")["E1Imp"], Riga("019", "0003", "0190001")["L20"] }.Select(Convert.ToInt64));
        }

        [Fact]
        public void IvaAeWrites023And019And018()
        {
            DataRow r = Riga("023", "0001", "0230000");
            Assert.Equal(new[] { 1000m, 2500m, 1800m, 500m }, new[] { r["Gen_Crediti"], r["Gen_Debiti"], r["Feb_Debiti"], r["AccDov"] }.Select(Convert.ToDecimal));
            r = Riga("019", "0001", "0190000");
            Assert.Equal(new[] { 3000L, 4300L }, new[] { Convert.ToInt64(r["L21"]), Convert.ToInt64(r["L31"]) });
            Assert.Equal("X", Riga("018", "0001", "0180000")["Provenienza"]);
            Assert.Equal("X", Riga("088", "0001", "0880000")["ChkLst_TraAntiYes"]);
        }

        [Fact]
        public void IvaVlWrites024()
        {
            DataRow r = Riga("024", "0001", "0240000");
            Assert.Equal(new[] { 4300m, 1m }, new[] { Convert.ToDecimal(r["IvaPerDovuta_F24"]), Convert.ToDecimal(r["CalcIvaPer_F24"]) });
            Assert.Equal("X", Riga("088", "0001", "0880000")["ChkLst_TraContYes"]);
        }

        [Fact]
        public void IvaVpWrites018And053()
        {
            // The 053 row has custom key 053 and points through ChiavePadreCustom to an 018 row,
            // which the next line asserts exists.
            DataRow r = Riga("053", "0001", "053");
            Riga("018", "0001", (string)r["ChiavePadreCustom"]);
            Assert.Equal(new object[] { "0180000", "01", 100000m, 40000m, 22000m, 8800m },
                new[] { r["ChiavePadreCustom"], r["LiPe1Mese"], Convert.ToDecimal(r["LiPe2"]), Convert.ToDecimal(r["LiPe3"]), Convert.ToDecimal(r["LiPe4"]), Convert.ToDecimal(r["LiPe5"]) });
        }

        [Fact]
        public void LogsListEachReturnAndArgument7PrintsThemAsUserOfArgument9()
        {
            // Each row is reduced to the return key that follows the leading "| " and to the three
            // characters from position 30 with " X" removed.
            Assert.Equal(new[] { "0001 A", "0002 A", "0003 A", "0001 Q", "0003 Q", "0001 L" },
                Righe(_campione.Testi["ARCHIVI/LOG/IMPOR001.TXT"]).Select(r => r.Substring(2, 4) + " " + r.Substring(30, 3).Replace(" X", "")));
            Assert.Equal(new[] { "0001 E", "0001 P" },
                Righe(_campione.Testi["ARCHIVI/LOG/IMPANT001.TXT"]).Select(r => r.Substring(2, 4) + " " + r.Substring(30, 3).Replace(" X", "")));
            // The printed copies under STAMPE match the logs exactly.
            Assert.Equal(_campione.Testi["ARCHIVI/LOG/IMPOR001.TXT"], _campione.Testi["STAMPE/IMPOR001.TXT"]);
            Assert.Equal(_campione.Testi["ARCHIVI/LOG/IMPANT001.TXT"], _campione.Testi["STAMPE/IMPANT001.TXT"]);
            // User 1 (ADM) signed the returns it changed.
            Assert.All(new[] { "0001", "0002", "0003" }, k => Assert.Equal("ADM", Riga("088", k, "0880000")["Var_SiglaOp"]));
        }

        [Fact]
        public void WithoutUserNumberTheTemporaryUserImportsAndNothingIsPrinted()
        {
            Ambiente.Prepara();
            // Eight arguments leave out argument 9, the user number.
            Assert.Empty(Importa(Sample.Take(8).ToArray()));
            Assert.Equal("TMP", Leggi("088", "0001", "0880000")["Var_SiglaOp"]);
            // Without a user the log is IMPOR099 instead of IMPOR001, with the same six detail
            // rows as the shared run.
            Assert.Equal(6, Righe(Testo("ARCHIVI/LOG/IMPOR099.TXT")).Length);
            // Argument 7 of Sample is 0, so the STAMPE folder is not created.
            Assert.False(Directory.Exists(Path.Combine(Path.GetDirectoryName(Ambiente.Archivi), "STAMPE")));
        }

        [Fact]
        public void OnlineFlagAnywhereLeavesTheOtherArgumentsInPlace()
        {
            Ambiente.Prepara();
            // "-ONLINE" goes in as the third argument. The values read match the shared run's, so
            // the arguments after it were read at their usual positions.
            Assert.Empty(Importa(Sample.Take(2).Concat(new[] { "-ONLINE" }).Concat(Sample.Skip(2)).ToArray()));
            Assert.Equal(120000L, Convert.ToInt64(Leggi("011", "0001", "0110000")["A13"]));
            Assert.Equal(4300m, Convert.ToDecimal(Leggi("024", "0001", "0240000")["IvaPerDovuta_F24"]));
        }

        [Fact]
        public void MissingArchiviFolderStopsTheRun()
        {
            Ambiente.Prepara();
            Directory.Delete(Ambiente.Archivi, true);
            List<string> msg = Importa(Sample);
            // Only the text before the first colon is compared; whatever follows it is not
            // checked.
            Assert.Equal(new[] { "Cartella ARCHIVI non trovata" }, msg.Select(m => m.Split(':')[0]));
            Assert.Null(Leggi("011", "0001", "0110000"));
        }

        [Fact]
        public void EmptyArchiveStopsTheRun()
        {
            Ambiente.Prepara();
            // Deleting every IVA_001 row of archive 001 leaves no return to import into.
            Ambiente.Esegui("DELETE FROM IVA_001 WHERE Sys_NumArc = @p0", "001");
            Assert.Equal(new[] { "Archivio vuoto: nessuna dichiarazione IVA 2023 presente" }, Importa(Sample));
            Assert.Null(Leggi("001", "0002"));
            Assert.Null(Testo("ARCHIVI/LOG/IMPOR001.TXT"));
        }

        [Fact]
        public void InputFileOfWrongLengthStopsTheImport()
        {
            string dir = Ambiente.Prepara();
            // Two extra characters leave IVA_VL with a length that whole records cannot fill.
            File.AppendAllText(Path.Combine(dir, "D:", "EXPORT", "IVA_VL"), "  ");
            Assert.Equal(new[] { "File IVA_VL danneggiato: lunghezza dei record non corretta" }, Importa(Sample));
            Assert.Null(Leggi("001", "0002"));
            // The import writes neither the new return from ANAGRA nor the IVADAT sections.
            Assert.Null(Leggi("011", "0001", "0110000"));
        }

        [Fact]
        public void ClosedReturnIsLoggedWithMessage4AndLeftAsItIs()
        {
            Ambiente.Prepara();
            // PronSta = X on the 088 row of 0001 marks that return as closed.
            Ambiente.Esegui("UPDATE IVA_088 SET PronSta = @p0 WHERE Sys_NumArc = @p1 AND ChiavePadre = @p2", "X", "001", "0001");
            Assert.Empty(Importa(Sample));
            Assert.Equal(new[] { "0001 A", "0001 Q", "0001 L" }, Righe(Testo("ARCHIVI/LOG/IMPOR001.TXT")).Where(r => r.Contains("|Dichiarazione chiusa")).Select(r => r.Substring(2, 4) + " " + r[30]));
            Assert.Equal(new[] { "0001 E", "0001 P" }, Righe(Testo("ARCHIVI/LOG/IMPANT001.TXT")).Where(r => r.Contains("|Dichiarazione chiusa")).Select(r => r.Substring(2, 4) + " " + r[30]));
            // The fiscal address keeps the value from the database instead of the imported one.
            Assert.Equal("VIA MANZONI 1", Leggi("001", "0001")["IndFis"]);
            // No section rows at all exist for 0001, while 0003 in the same run is still imported.
            foreach (string t in new[] { "011", "019", "023", "024", "053" }) Assert.Null(Leggi(t, "0001"));
            Assert.NotNull(Leggi("011", "0003", "0110001"));
        }

        /// <summary>Writes strValore over column strColonna of the input file's first record, at the column's place in the record.</summary>
        private static void Sovrascrivi(string dir, string strFile, DataTable t, string strColonna, string strValore)
        {
            string file = Path.Combine(dir, "D:", "EXPORT", strFile);
            // The offset is the sum of ExtLenCampoOrg over the columns before strColonna, in
            // column order; for example, columns of 4 and 16 before it give 20. If no column has
            // that name, the offset is the length of the whole record.
            int pos = t.Columns.Cast<DataColumn>().TakeWhile(c => c.ColumnName != strColonna).Sum(c => Convert.ToInt32(c.ExtendedProperties["ExtLenCampoOrg"]));
            // Code page 1252 is a single-byte encoding, so character offsets equal byte offsets in
            // the file.
            Encoding enc = Encoding.GetEncoding(1252);
            string s = File.ReadAllText(file, enc);
            // Exactly strValore.Length characters are replaced, so the record length stays the
            // same; only the first record changes.
            File.WriteAllText(file, s.Substring(0, pos) + strValore + s.Substring(pos + strValore.Length), enc);
        }

        [Fact]
        public void FirstPeriodAddsSectionLToTheStoredAmounts()
        {
            string dir = Ambiente.Prepara();
            Sovrascrivi(dir, "IVADAT", new dsTmpTraIva().X802Dat, "X802_L24", "000000000700");
            // Before the import, the stored return 0001 holds L20 = 100 and L24 = 1000.
            Ambiente.Esegui("INSERT INTO IVA_019 (ChiavePadre, ChiaveCustom, Sys_NumArc, Sys_NumDic, L20, L24) VALUES (@p0, @p1, @p2, 1, 100, 1000)", "0001", "0190000", "001");
            // Argument 6 = 1: the first period.
            Assert.Empty(Importa(Sample.Take(5).Concat(new[] { "1" }).Concat(Sample.Skip(6)).ToArray()));
            DataRow r = Leggi("019", "0001", "0190000");
            // In the first period the file's amounts are added to the stored ones: L20 is 100 +
            // 15000 = 15100 and L24 is 1000 + 700 = 1700.
            Assert.Equal(new[] { 15100L, 1700L }, new[] { r["L20"], r["L24"] }.Select(Convert.ToInt64));
        }

        [Fact]
        public void EachIvaVpRecordOfAReturnAddsItsOwnRow()
        {
            string dir = Ambiente.Prepara();
            string vp = Path.Combine(dir, "D:", "EXPORT", "IVA_VP");
            // Appending the file to itself repeats each record. Sovrascrivi then sets the first
            // record's month to 02, so the two records of return 0001 differ only there.
            File.AppendAllText(vp, File.ReadAllText(vp));
            Sovrascrivi(dir, "IVA_VP", new dsTmpTraIva().X807VP, "X807_LiPe1Mese", "02");
            Assert.Empty(Importa(Sample));
            Assert.Equal(new[] { "01", "02" }, Righe(Ambiente.Leggi("SELECT * FROM IVA_053"), "0001", "053").Select(r => (string)r["LiPe1Mese"]).OrderBy(m => m));
        }

        [Fact]
        public void IvaVlWithoutIvadatWrites024()
        {
            string dir = Ambiente.Prepara();
            // Without IVADAT the import still reads IVA_VL and writes the same 024 amount as the
            // shared run.
            File.Delete(Path.Combine(dir, "D:", "EXPORT", "IVADAT"));
            Assert.Empty(Importa(Sample));
            Assert.Equal(4300m, Convert.ToDecimal(Leggi("024", "0001", "0240000")["IvaPerDovuta_F24"]));
        }

        [Fact]
        public void WrongTaxCodeIsLoggedWithMessage10()
        {
            // The first ANAGRA record gets an invalid tax code in X801_CodFis.
            Sovrascrivi(Ambiente.Prepara(), "ANAGRA", new dsTmpTraIva().X801Anagra, "X801_CodFis", "0456789015      ");
            Assert.Empty(Importa(Sample));
            // The rejected record is logged with ---- in place of a return key, followed by its
            // tax code and code A.
            Assert.Contains(Righe(Testo("ARCHIVI/LOG/IMPOR001.TXT")), r => r.StartsWith("| ---- |0456789015       |") && r.Contains("|A  |Codice fiscale errato"));
            Assert.Equal("VIA MANZONI 1", Leggi("001", "0001")["IndFis"]);
            // The other records are still imported, so 0003 is created.
            Assert.NotNull(Leggi("001", "0003"));
        }
    }
}
