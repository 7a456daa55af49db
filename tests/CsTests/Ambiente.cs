using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using MySqlConnector;
using Xunit;

// The jobs share static state (signed-in user, paths, years) and one database: one test at a time.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace CsTests
{
    /// <summary>
    /// A working folder laid out as a user's: drive C: with the setup root TRAIVA (a copy of the
    /// repository's setup/), drive D: with the sample input folder EXPORT, and the database
    /// reset to samples/sample.sql.
    /// </summary>
    internal static class Ambiente
    {
        public static readonly string Repo = TrovaRepo();
        private static MySqlConnection _blocco;
        private static string _ultima;
        public const string Connessione = "Server=127.0.0.1;Port=3306;User ID=traiva;Password=traiva;Database=traiva";

        private static string TrovaRepo()
        {
            string dir = Path.GetDirectoryName(typeof(Ambiente).Assembly.Location);
            while (!File.Exists(Path.Combine(dir, "TraIva.sln"))) dir = Path.GetDirectoryName(dir);
            return dir;
        }

        /// <summary>Makes a new working folder, enters it and resets the database; returns the folder.</summary>
        public static string Prepara()
        {
            // One test run at a time on this machine uses the database: a named lock, held by this
            // connection until the process ends.
            if (_blocco == null)
            {
                _blocco = new MySqlConnection(Connessione);
                _blocco.Open();
                new MySqlCommand("SELECT GET_LOCK('traiva-tests', 600)", _blocco).ExecuteScalar();
            }
            string dir = Path.Combine(Path.GetTempPath(), "traiva-" + Guid.NewGuid().ToString("N"));
            Copia(Path.Combine(Repo, "setup"), Path.Combine(dir, "C:", "TRAIVA"));
            Copia(Path.Combine(Repo, "samples", "EXPORT"), Path.Combine(dir, "D:", "EXPORT"));
            Environment.CurrentDirectory = dir;
            // The previous test's folder is not needed any more.
            if (_ultima != null) Directory.Delete(_ultima, true);
            _ultima = dir;
            Esegui(File.ReadAllText(Path.Combine(Repo, "samples", "sample.sql")));
            return dir;
        }

        public static string Archivi => Path.Combine(Environment.CurrentDirectory, "C:", "TRAIVA", "2023", "IVA-2023", "ARCHIVI");

        private static void Copia(string da, string a)
        {
            Directory.CreateDirectory(a);
            foreach (string f in Directory.GetFiles(da)) File.Copy(f, Path.Combine(a, Path.GetFileName(f)));
            foreach (string d in Directory.GetDirectories(da)) Copia(d, Path.Combine(a, Path.GetFileName(d)));
        }

        /// <summary>Runs the statements, with the values as parameters @p0, @p1, ...</summary>
        public static void Esegui(string sql, params object[] valori)
        {
            using (var cn = new MySqlConnection(Connessione))
            using (var cmd = new MySqlCommand(sql, cn))
            {
                for (int i = 0; i < valori.Length; i++) cmd.Parameters.AddWithValue("@p" + i, valori[i]);
                cn.Open();
                cmd.ExecuteNonQuery();
            }
        }

        public static DataTable Leggi(string sql)
        {
            var dt = new DataTable();
            using (var da = new MySqlDataAdapter(sql, Connessione)) da.Fill(dt);
            return dt;
        }

        /// <summary>Runs the job, answering every message box it opens with OK; returns their texts.</summary>
        public static List<string> RispondiAiMessaggi(Action job)
        {
            var texts = new List<string>();
            var timer = new Timer { Interval = 100 };
            timer.Tick += (s, e) =>
            {
                foreach (Form f in Application.OpenForms.Cast<Form>().ToList())
                {
                    // Mono keeps the text of its message box form in the field msgbox_text.
                    var field = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance);
                    texts.Add(field == null ? f.Text : (string)field.GetValue(f));
                    f.Close();
                }
            };
            timer.Start();
            try { job(); }
            finally { timer.Stop(); timer.Dispose(); }
            return texts;
        }
    }
}
