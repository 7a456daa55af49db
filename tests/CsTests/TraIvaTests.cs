using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using RALNELIA.Iva.Base.Doap_TraIva;
using Xunit;

namespace CsTests
{
    public class TraIvaTests
    {
        [Fact]
        public void TooFewArgumentsEndTheRunBeforeAnythingIsRead()
        {
            string dir = Path.Combine(Path.GetTempPath(), "traiva-args-" + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(dir);
            string cwd = Environment.CurrentDirectory;
            bool result = true;
            List<string> texts;
            try
            {
                Environment.CurrentDirectory = dir;
                // As Program.Main passes it: the executable path first, then only 7 of the 8 required arguments.
                string[] args = { "TraIva.exe", "C", "C", "D\\EXPORT", "1", "0", "0", "1" };
                texts = Ambiente.RispondiAiMessaggi(() => result = new DoapTraIva().TraIva(args));
            }
            finally { Environment.CurrentDirectory = cwd; }

            Assert.False(result);
            Assert.Equal(new[] { "Non sono stati indicati tutti i parametri di lancio" }, texts);
            // Nothing was read or created: no setup root, archive or log folder under the working directory.
            Assert.Empty(Directory.GetFileSystemEntries(dir));
            Directory.Delete(dir);
        }
    }
}
