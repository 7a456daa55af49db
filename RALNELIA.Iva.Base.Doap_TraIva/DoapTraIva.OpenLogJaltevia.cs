/*
 * Opens the Jaltevia import log on first use, creating its folder under the archive drive, and
 * keeps the writer in a field that later calls reuse.
 */
namespace RALNELIA.Iva.Base.Doap_TraIva
{
    using System;
    using System.IO;
    using Bridator.Framework.Base.Pres_Utenti;

    public partial class DoapTraIva
    {
        private bool _OpenLogFile_Jaltevia()
        {
            // An existing writer is returned as success without reopening the file.
            if (this._swFileLogJaltevia != null) {
                return true;
            }
            else
            {
                bool funcReturn = false;
                try {
                    // Backslashes become the platform separator, so the path also works on systems
                    // that use '/'.
                    string FileName = ((string)(this._objProgram.ArchiveDrive + @"\EVOL-STD\IMPORT_JALTEVIA\")).Replace('\\', Path.DirectorySeparatorChar);
                    if (!Directory.Exists(FileName)) {
                        Directory.CreateDirectory(FileName);
                    }
                    // User number is zero-padded to three digits, so user 7 writes
                    // ImportJaltevia_007.Log; append mode keeps earlier runs' lines.
                    FileName = FileName + "ImportJaltevia_" + SHRGestioneUtenti.User.Number.ToString().PadLeft(3, '0') + ".Log";
                    this._swFileLogJaltevia = new StreamWriter(FileName, true, System.Text.Encoding.Default);
                    funcReturn = true;
                }
                catch (Exception) {
                }

                // Any exception while creating the folder or opening the file yields false and
                // leaves the writer field null.
                return funcReturn;
            }
        }
    }
}
