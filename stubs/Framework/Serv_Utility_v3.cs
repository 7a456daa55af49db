// Stand-in for the maker's framework RALNELIA.Framework.CS.Base.Serv_Utility_v3: program paths and
// years, value conversions, the reader of the accounting's fixed-width export files, folder/file
// helpers, the message catalogue and database settings, and the timing log.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;
using System.Text.RegularExpressions;
using System.Xml.Linq;
using Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework.Base.Pres_Utenti;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3.Classes;
using MySqlConnector;

namespace RALNELIA.Framework.CS.Base.Serv_Utility_v3
{
    public static class CommonLibrary
    {
        public static class Ambient
        {
            public static string Anno_Corr { get; set; } = "";
            public static string Anno_Prec { get; set; } = "";
        }

        /// <summary>Program folders, without drive ("\root\year\IVA-year", its ARCHIVI, ...).</summary>
        public static class Path
        {
            public static string Prg { get; set; } = "";
            public static string Tab { get; set; } = "";
            public static string Log { get; set; } = "";
            public static string Elab { get; set; } = "";
            public static string Tmp { get; set; } = "";
            public static string Cfg { get; set; } = "";
            /// <summary>Folder of one archive; "xxx" stands for the archive number.</summary>
            public static string Arc { get; set; } = "";
        }
    }

    public static class StringExtensions
    {
        public static string Left(this string s, int n) => s == null ? "" : s.Length <= n ? s : s.Substring(0, n);
        public static string Right(this string s, int n) => s == null ? "" : s.Length <= n ? s : s.Substring(s.Length - n);
    }

    public static class Calcoli
    {
        /// <summary>Number at the start of the text ("", "ABC" give 0); a trailing '-' or ',' decimals are allowed.</summary>
        public static decimal Val(string s)
        {
            s = (s ?? "").Trim().Replace(',', '.');
            if (s.EndsWith("-")) s = "-" + s.Substring(0, s.Length - 1).Trim();
            Match m = Regex.Match(s, @"^[+-]?\s*(\d+\.?\d*|\.\d+)");
            return m.Success ? decimal.Parse(m.Value.Replace(" ", ""), NumberStyles.Float, CultureInfo.InvariantCulture) : 0m;
        }

        public static short ValShort(string s) => (short)decimal.Truncate(Val(s));
        public static int ValInt(string s) => (int)decimal.Truncate(Val(s));
        public static long ValLong(string s) => (long)decimal.Truncate(Val(s));

        /// <summary>True for "X", "S", "1", "TRUE" (any case).</summary>
        public static bool ValBool(string s) => new[] { "X", "S", "1", "TRUE" }.Contains((s ?? "").Trim().ToUpper());

        public static string RetCurDate() => DateTime.Now.ToString("ddMMyyyy", CultureInfo.InvariantCulture);
        public static string RetCurTime() => DateTime.Now.ToString("HHmmss", CultureInfo.InvariantCulture);

        /// <summary>"ddMMyyyy" to "yyyyMMdd".</summary>
        public static string GiraDataGGMMAAAA(string s) => s != null && s.Length >= 8 ? s.Substring(4, 4) + s.Substring(2, 2) + s.Substring(0, 2) : s;
    }

    public static class Tracont
    {
        /// <summary>
        /// Reads the fixed-width file (records ending CR LF, an optional final Ctrl-Z) into table
        /// strTable of ds, each column ExtLenCampoOrg characters wide (width-0 columns are not in
        /// the file): text is kept without trailing blanks, numbers are whole or with a '.'/','
        /// ("" gives 0), "X" marks a true flag, dates are ddMMyyyy (blank or invalid give null).
        /// False when the file is not there.
        /// </summary>
        public static bool FileAsciiToDs(DataSet ds, string strFile, string strTable)
        {
            string f = Utils.Fs(strFile);
            if (!File.Exists(f)) return false;
            DataTable dt = ds.Tables[strTable];
            Func<DataColumn, int> len = c => c.ExtendedProperties.ContainsKey("ExtLenCampoOrg") ? Convert.ToInt32(c.ExtendedProperties["ExtLenCampoOrg"]) : 0;
            List<DataColumn> cols = dt.Columns.Cast<DataColumn>().Where(c => len(c) > 0).ToList();
            foreach (string riga in File.ReadAllText(f, Encoding.GetEncoding(1252)).TrimEnd('\x1A', '\r', '\n').Split('\n'))
            {
                string r = riga.TrimEnd('\r');
                if (r.Trim() == "") continue;
                DataRow row = dt.NewRow();
                int pos = 0;
                foreach (DataColumn c in cols)
                {
                    string s = pos < r.Length ? r.Substring(pos, Math.Min(len(c), r.Length - pos)) : "";
                    pos += len(c);
                    if (c.DataType == typeof(string))
                        row[c] = s.TrimEnd();
                    else if (c.DataType == typeof(bool))
                        row[c] = s.Trim().ToUpper() == "X";
                    else if (c.DataType == typeof(DateTime))
                        row[c] = DateTime.TryParseExact(s.Trim(), "ddMMyyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, out DateTime d) ? (object)d : DBNull.Value;
                    else
                        row[c] = Convert.ChangeType(Calcoli.Val(s), c.DataType, CultureInfo.InvariantCulture);
                }
                dt.Rows.Add(row);
            }
            return true;
        }

        public static string OkBarr(bool bolValue) => bolValue ? "X" : "";
        public static string OkBarr(string strValue) => (strValue ?? "").Trim().ToUpper() == "X" ? "X" : "";

        /// <summary>ddMMyyyy; "" for DateTime.MinValue.</summary>
        public static string DateTimeToString(DateTime dt) => dt == DateTime.MinValue ? "" : dt.ToString("ddMMyyyy", CultureInfo.InvariantCulture);
    }

    public enum FileTypeForCreate { TEXT, Log }

    public static class Utils
    {
        private static string _strDrvArc = "";

        /// <summary>
        /// A path written Windows-style ("C:\X\Y") as this system takes it: on Linux the
        /// backslashes become '/' and a drive letter stays a folder of the working directory
        /// ("C:/X/Y").
        /// </summary>
        internal static string Fs(string strPath)
        {
            return strPath?.Replace('\\', System.IO.Path.DirectorySeparatorChar);
        }

        /// <summary>Takes the archive drive and, when ARCHIVI is there, makes its LOG, ELAB, TMP, CFG folders.</summary>
        public static void CreatePath(string strDrvArc, string strNumArc)
        {
            _strDrvArc = strDrvArc;
            if (!QppDirExist(strDrvArc + CommonLibrary.Path.Tab)) return;
            foreach (string p in new[] { CommonLibrary.Path.Log, CommonLibrary.Path.Elab, CommonLibrary.Path.Tmp, CommonLibrary.Path.Cfg })
                Directory.CreateDirectory(Fs(strDrvArc + p));
        }

        public static bool QppDirExist(string strPath) => !string.IsNullOrEmpty(strPath) && Directory.Exists(Fs(strPath));

        /// <summary>Copies into the program's ARCHIVI the files of its INSTALLA folder that ARCHIVI lacks; false without the program folder.</summary>
        public static bool CopiaFilesDaInstallazioneInArchivi(string strDrive, string strArchiveDrive, string strCompletePath)
        {
            if (!QppDirExist(strDrive + strCompletePath)) return false;
            string src = Fs(strDrive + strCompletePath + @"\INSTALLA"), dst = Fs(strArchiveDrive + strCompletePath + @"\ARCHIVI");
            if (Directory.Exists(src) && Directory.Exists(dst))
                foreach (string f in Directory.GetFiles(src))
                    if (!File.Exists(System.IO.Path.Combine(dst, System.IO.Path.GetFileName(f))))
                        File.Copy(f, System.IO.Path.Combine(dst, System.IO.Path.GetFileName(f)));
            return true;
        }

        /// <summary>The field codes (CODCAMPI.XML) with aKeys as the key of its table; empty when the file is missing.</summary>
        public static DataSet ReaddsCodCampi(string strFile, string[] aKeys)
        {
            var ds = new DataSet();
            if (!File.Exists(Fs(strFile))) return ds;
            ds.ReadXml(Fs(strFile));
            if (ds.Tables.Count > 0 && aKeys.All(k => ds.Tables[0].Columns.Contains(k)))
                ds.Tables[0].PrimaryKey = aKeys.Select(k => ds.Tables[0].Columns[k]).ToArray();
            return ds;
        }

        /// <summary>True when the table (missing counts as empty) has no rows of the archive, or none at all with bolTabella.</summary>
        public static bool ArchivioVuoto(string strTable, string strDatabase, string strNumArc, bool bolTabella = false)
        {
            if (!AcdaDataBase.ExistTable(strTable, strDatabase)) return true;
            using (MySqlConnection cn = Db.Apri(strDatabase))
            {
                var cmd = new MySqlCommand("SELECT COUNT(*) FROM " + Db.Q(strTable) + (bolTabella ? "" : " WHERE Sys_NumArc = @a"), cn);
                cmd.Parameters.AddWithValue("@a", strNumArc);
                return Convert.ToInt64(cmd.ExecuteScalar()) == 0;
            }
        }

        /// <summary>
        /// True when the program folder's VERSIONEDB.TXT asks for a database version higher than
        /// the one the database records for the procedure (table DbVersione: Procedura, Versione).
        /// </summary>
        public static bool DbNonAggiornato(string strDrive, string strPathPrg, string strKeyProcedura)
        {
            string f = Fs(strDrive + strPathPrg + @"\VERSIONEDB.TXT");
            if (!File.Exists(f)) return false;
            long lngVersione = 0;
            if (AcdaDataBase.ExistTable("DbVersione", ""))
                using (MySqlConnection cn = Db.Apri(""))
                {
                    var cmd = new MySqlCommand("SELECT MAX(Versione) FROM DbVersione WHERE Procedura = @p", cn);
                    cmd.Parameters.AddWithValue("@p", strKeyProcedura);
                    object o = cmd.ExecuteScalar();
                    lngVersione = o == null || o == DBNull.Value ? 0 : Convert.ToInt64(o);
                }
            return lngVersione < Calcoli.ValLong(File.ReadAllText(f));
        }

        /// <summary>
        /// Name of a log file: prefix + user number + [date-time] + extension, in the archive's
        /// LOG folder (or strCartella). TEXT (to write) makes the folder; Log (to print) only names it.
        /// </summary>
        public static string CreateFullNameFile(FileTypeForCreate tipo, string strPrefisso, string strEstensione, bool bolDataOra, string strCartella = null)
        {
            string dir = Fs(strCartella ?? _strDrvArc + CommonLibrary.Path.Log);
            if (tipo == FileTypeForCreate.TEXT) Directory.CreateDirectory(dir);
            return System.IO.Path.Combine(dir, strPrefisso + SHRGestioneUtenti.User.Number.ToString().PadLeft(3, '0') +
                (bolDataOra ? DateTime.Now.ToString("_yyyyMMddHHmmss") : "") + strEstensione);
        }

        /// <summary>Folder of archive strNumArc (CommonLibrary.Path.Arc on the archive drive), made when missing.</summary>
        public static string PathArchivi(string strNumArc)
        {
            string p = CommonLibrary.Path.Arc;
            int i = p.LastIndexOf("xxx", StringComparison.Ordinal);
            string dir = Fs(_strDrvArc + (i >= 0 ? p.Substring(0, i) + strNumArc + p.Substring(i + 3) : p));
            Directory.CreateDirectory(dir);
            return dir;
        }

        /// <summary>Stand-in for printing: copies the file into the STAMPE folder of the program; false when not done.</summary>
        public static bool PrintFile(string strFile, bool bolSovrascrivi, string strDrive)
        {
            string src = Fs(strFile), dir = Fs(strDrive + CommonLibrary.Path.Prg + @"\STAMPE");
            if (!File.Exists(src)) return false;
            Directory.CreateDirectory(dir);
            string dst = System.IO.Path.Combine(dir, System.IO.Path.GetFileName(src));
            if (File.Exists(dst) && !bolSovrascrivi) return false;
            File.Copy(src, dst, true);
            return true;
        }

        /// <summary>Asks the host menu (HostMenu) to open a form; false with the reason otherwise.</summary>
        public static bool ItalMenu_LoadModalForm(object clsNet, string strForm, string strKeyProcedura, int intIstanze, object objParametri, int intHwnd, out string strMsg)
        {
            strMsg = "";
            if (clsNet is HostMenu menu) return menu.ApriForm(strForm, strKeyProcedura, objParametri as IEnumerable<ClsNetParameter>, out strMsg);
            strMsg = "Menu non disponibile: impossibile aprire " + strForm;
            return false;
        }

        public static bool Italmenu_BringToFrontMdiVb6(object clsNet, out string strMsg)
        {
            strMsg = clsNet is HostMenu ? "" : "Menu non disponibile";
            if (clsNet is HostMenu menu) menu.PrimoPiano++;
            return clsNet is HostMenu;
        }
    }

    /// <summary>Message catalogue (MESSAGGI.XML) and database settings (DBCONFIG.XML).</summary>
    public class Configuration
    {
        private readonly Dictionary<string, string> _messaggi = new Dictionary<string, string>();

        /// <summary>Reads &lt;Messaggi&gt;&lt;Messaggio Codice="123"&gt;text with %1, %2&lt;/Messaggio&gt;...</summary>
        public void LoadMsgFromXml(string strFile)
        {
            if (!File.Exists(Utils.Fs(strFile))) return;
            foreach (XElement x in XDocument.Load(Utils.Fs(strFile)).Root.Elements("Messaggio"))
                _messaggi[(string)x.Attribute("Codice")] = x.Value;
        }

        /// <summary>The message text; "Messaggio n" when the code is unknown.</summary>
        public string GetStringa(string strCodice) => _messaggi.TryGetValue(strCodice, out string s) ? s : "Messaggio " + strCodice;

        /// <summary>Reads strDir\DBCONFIG.XML and makes it the data layer's settings.</summary>
        public static DbConfig InitializeDbConfig(string strDir)
        {
            XElement x = XDocument.Load(System.IO.Path.Combine(Utils.Fs(strDir), "DBCONFIG.XML")).Root;
            DbConfig.Corrente = new DbConfig
            {
                Server = (string)x.Attribute("Server") ?? "127.0.0.1",
                Porta = (int?)x.Attribute("Porta") ?? 3306,
                Utente = (string)x.Attribute("Utente") ?? "",
                Password = (string)x.Attribute("Password") ?? "",
                NomeDbUnico = (string)x.Attribute("NomeDbUnico") ?? "",
                DbUnico = (bool?)x.Attribute("DbUnico") ?? true,
                TipoSql = (DbConfig.enSupportedSql)Enum.Parse(typeof(DbConfig.enSupportedSql), (string)x.Attribute("TipoSql") ?? "MySql")
            };
            return DbConfig.Corrente;
        }

        /// <summary>True when the users are loaded and the signed-in user may run the procedure.</summary>
        public static bool PrepareUtenti(GestoreUtenti objUtenti, SHRGestioneUtenti.Procedure eProcedura)
        {
            return objUtenti != null && objUtenti.Abilitato(SHRGestioneUtenti.User, eProcedura);
        }
    }

    /// <summary>Timing log: nested Begin/End pairs write "label: ms" lines.</summary>
    public class Profile
    {
        private readonly Stack<DateTime> _inizi = new Stack<DateTime>();
        private bool _bolAttivo;
        private string _strFile;

        /// <summary>Turns the log on, into strFile or (null) TEMPI + user number + .LOG in the archive's LOG folder.</summary>
        public void EnableLogTiming_Net(string strFile)
        {
            _bolAttivo = true;
            _strFile = strFile;
        }

        public void BeginTime_Net() => _inizi.Push(DateTime.Now);

        public void EndTime_Net(string strLabel)
        {
            if (_inizi.Count == 0) return;
            double ms = (DateTime.Now - _inizi.Pop()).TotalMilliseconds;
            string f = _strFile ?? Utils.CreateFullNameFile(FileTypeForCreate.Log, "TEMPI", ".LOG", false);
            if (_bolAttivo && Directory.Exists(System.IO.Path.GetDirectoryName(Utils.Fs(f))))
                File.AppendAllText(Utils.Fs(f), DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") + " " + strLabel + ": " + ms.ToString("0", CultureInfo.InvariantCulture) + " ms" + Environment.NewLine);
        }
    }
}
