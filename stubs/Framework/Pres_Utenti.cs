// Stand-in for the maker's framework sign-in (Bridator.Framework.Base.Pres_Utenti): the setup
// root, the users and the programs read from UTENTI.XML in the setup root, and record locks kept
// as files in its LOCK folder.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using System.Xml.Linq;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;

namespace Bridator.Framework.Base.Pres_Utenti
{
    /// <summary>The users and programs of UTENTI.XML.</summary>
    public class GestoreUtenti
    {
        internal string Root, Drive;
        internal XElement Xml;
        /// <summary>The root's folder: the drive letter is a folder of the working directory.</summary>
        internal string Dir => Utils.Fs(Drive + @"\" + Root);

        internal GestoreUtenti(string strRoot, string strDrive)
        {
            Root = strRoot;
            Drive = strDrive;
            Xml = XDocument.Load(Path.Combine(Dir, "UTENTI.XML")).Root;
        }

        internal SHRGestioneUtenti.Utente Utente(int intNumero)
        {
            XElement x = Xml.Elements("Utente").FirstOrDefault(u => (int)u.Attribute("Numero") == intNumero);
            return x == null ? null : new SHRGestioneUtenti.Utente { Number = (short)intNumero, Alias = (string)x.Attribute("Alias") ?? "", Procedure = (string)x.Attribute("Procedure") ?? "" };
        }

        /// <summary>True when the user's Procedure list holds "*" or the procedure's name.</summary>
        public bool Abilitato(SHRGestioneUtenti.Utente user, SHRGestioneUtenti.Procedure eProcedura)
        {
            string[] lst = (user?.Procedure ?? "").Split(new[] { ' ', ',', ';' }, StringSplitOptions.RemoveEmptyEntries);
            return lst.Contains("*") || lst.Any(p => string.Equals(p, eProcedura.ToString(), StringComparison.OrdinalIgnoreCase));
        }
    }

    public static class SHRGestioneUtenti
    {
        public enum Procedure { TRACONT, Iva, DichiarazioneIva, DichiarazioneCTB, DossierTraIva, DOAP, AziSoc, MoveDataIVA }

        /// <summary>Year of a program: none, the previous one (Consolidato) or the current one (the rest).</summary>
        public enum ProcedureAnno { No_Anno, AnnoCorrente, Attuale, Selected, Iva, DichiarazioneIva, Consolidato }

        public class Utente
        {
            public short Number { get; set; }
            public string Alias { get; set; } = "";
            /// <summary>Procedures the user may run ("*" = all).</summary>
            public string Procedure { get; set; } = "";
        }

        /// <summary>Where a program lives (drive, folder under the setup root, file).</summary>
        public class Programma
        {
            public bool Show { get; set; }
            public bool PathRoot { get; set; }
            public bool External { get; set; }
            public string Drive { get; set; } = "";
            public string CompletePath { get; set; } = "";
            public string FileName { get; set; } = "";
            public string ArchiveDrive { get; set; } = "";
            /// <summary>Digits of an archive number.</summary>
            public int CatLenght { get; set; } = 3;
        }

        public static string ANNO_PREC { get; set; }
        public static string ANNO_CORR { get; set; }

        /// <summary>The signed-in user (number 0 before sign-in).</summary>
        public static Utente User { get; private set; } = new Utente();

        /// <summary>The users' settings once someone has signed in; null otherwise.</summary>
        public static GestoreUtenti UtentiInterface { get; private set; }

        private static readonly List<string> _lstLock = new List<string>();

        /// <summary>
        /// The setup root's folder name on drive strDrive: the TRAIVA_SETUP environment variable, or
        /// else "TRAIVA"; "" when the drive has no such folder. On Linux the drive letter is a folder
        /// of the working directory, so "C:" with root TRAIVA is the folder "C:/TRAIVA".
        /// </summary>
        public static string GetPathRootSetup(string strDrive)
        {
            string strRoot = Environment.GetEnvironmentVariable("TRAIVA_SETUP");
            if (string.IsNullOrEmpty(strRoot)) strRoot = "TRAIVA";
            return Directory.Exists(Utils.Fs(strDrive + @"\" + strRoot)) ? strRoot : "";
        }

        private static GestoreUtenti Gestore(string strDrive)
        {
            string strRoot = GetPathRootSetup(strDrive);
            return strRoot == "" ? null : new GestoreUtenti(strRoot, strDrive);
        }

        /// <summary>Signs in user intNumero; true when UTENTI.XML has the user and lets it run the procedure.</summary>
        public static bool Accesso_NumUtente(string strDrive, short intNumero, Procedure eProcedura)
        {
            GestoreUtenti g = Gestore(strDrive);
            Utente u = g?.Utente(intNumero);
            if (u == null) return false;
            UtentiInterface = g;
            User = u;
            return g.Abilitato(u, eProcedura);
        }

        /// <summary>Signs in the temporary user (attribute UtenteTemp of UTENTI.XML); true when there is one.</summary>
        public static bool Accesso_UtenteTemp(string strDrive, string strRoot, Procedure eProcedura)
        {
            GestoreUtenti g = Gestore(strDrive);
            Utente u = g == null ? null : g.Utente((int?)g.Xml.Attribute("UtenteTemp") ?? -1);
            if (u == null) return false;
            UtentiInterface = g;
            User = u;
            return true;
        }

        public static string GetKeyProcedura(Procedure eProcedura, ProcedureAnno eAnno = ProcedureAnno.No_Anno)
        {
            string strAnno = Anno(eAnno);
            return eProcedura + (strAnno == "" ? "" : "-" + strAnno);
        }

        private static string Anno(ProcedureAnno eAnno)
        {
            if (eAnno == ProcedureAnno.No_Anno) return "";
            return eAnno == ProcedureAnno.Consolidato ? ANNO_PREC ?? CommonLibrary.Ambient.Anno_Prec : ANNO_CORR ?? CommonLibrary.Ambient.Anno_Corr;
        }

        /// <summary>
        /// The program of a procedure from the &lt;Programma Procedura Cartella File Show External&gt;
        /// entries of UTENTI.XML ("{ANNO}" in Cartella is the year); a procedure not listed is not shown.
        /// </summary>
        public static Programma GetProg(Procedure eProcedura, ProcedureAnno eAnno, string strFileName)
        {
            GestoreUtenti g = UtentiInterface ?? Gestore("");
            XElement x = g?.Xml.Elements("Programma").FirstOrDefault(p => string.Equals((string)p.Attribute("Procedura"), eProcedura.ToString(), StringComparison.OrdinalIgnoreCase));
            string strCartella = ((string)x?.Attribute("Cartella") ?? "").Replace("{ANNO}", Anno(eAnno));
            return new Programma
            {
                Show = x != null && ((bool?)x.Attribute("Show") ?? true),
                External = (bool?)x?.Attribute("External") ?? false,
                PathRoot = strCartella == "",
                Drive = g?.Drive ?? "",
                ArchiveDrive = g?.Drive ?? "",
                CompletePath = @"\" + (g?.Root ?? "") + (strCartella == "" ? "" : @"\" + strCartella),
                FileName = string.IsNullOrEmpty(strFileName) ? (string)x?.Attribute("File") ?? "" : strFileName
            };
        }

        /// <summary>True when the signed-in user may run the procedure; with bolMessaggio a refusal is shown.</summary>
        public static bool ProgUtenteAbilitato(Procedure eProcedura, ProcedureAnno eAnno, bool bolMessaggio)
        {
            bool ok = UtentiInterface != null && UtentiInterface.Abilitato(User, eProcedura);
            if (!ok && bolMessaggio) MessageBox.Show("Utente non abilitato a " + eProcedura);
            return ok;
        }

        private static string FileLock(string strKey, int intTipo, string strArea, string strNumArc)
        {
            string dir = Path.Combine(UtentiInterface.Dir, "LOCK");
            Directory.CreateDirectory(dir);
            return Path.Combine(dir, strArea + "_" + strNumArc + "_" + intTipo + "_" + strKey + ".LCK");
        }

        /// <summary>
        /// Locks record strKey of archive strNumArc: false when anyone (this run too) holds it
        /// already; with bolMessaggio a refusal is shown. The holder is written in the lock file.
        /// </summary>
        public static bool LockRecord(string strKey, int intTipo, bool bolEsclusivo, string strArea, bool bolMessaggio, string strNumArc,
            Procedure eProcedura, ProcedureAnno eAnno)
        {
            string f = FileLock(strKey, intTipo, strArea, strNumArc);
            try
            {
                using (var sw = new StreamWriter(new FileStream(f, FileMode.CreateNew)))
                    sw.Write(User.Number + ";" + User.Alias + ";" + GetKeyProcedura(eProcedura, eAnno) + ";" + Process.GetCurrentProcess().Id);
            }
            catch (IOException)
            {
                if (bolMessaggio) MessageBox.Show("Record " + strKey + " in uso: " + File.ReadAllText(f));
                return false;
            }
            _lstLock.Add(f);
            return true;
        }

        /// <summary>Frees record strKey of archive strNumArc; false when it was not locked.</summary>
        public static bool UnLockRecord(string strKey, int intTipo, bool bolEsclusivo, string strArea, string strNumArc, Procedure eProcedura)
        {
            string f = FileLock(strKey, intTipo, strArea, strNumArc);
            _lstLock.Remove(f);
            if (!File.Exists(f)) return false;
            File.Delete(f);
            return true;
        }

        /// <summary>End of a procedure: frees the locks this run still holds and signs out.</summary>
        public static void EndProgram(string strKeyProcedura, object objForm)
        {
            foreach (string f in _lstLock.Where(File.Exists)) File.Delete(f);
            _lstLock.Clear();
            UtentiInterface = null;
            User = new Utente();
        }
    }
}
