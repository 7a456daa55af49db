using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Linq;
using System.Xml.Linq;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Framework.Base.Serv_DefBase;

namespace RALNELIA.Iva.Base.Doap_TraIva
{
    /// <summary>
    /// Records which fields of a return come from a transfer ("CTB" accounting, "ANTI"
    /// anti-avoidance): while rows are registered, every change of one of their fields sets the
    /// row's AreaUpd and marks the field, by section, interleaf and column, with the transfer's
    /// kind. The record of a return is kept as an XML file in the archive folder.
    /// </summary>
    public class TrasferimentiEventHandler
    {
        public colorId ColorId { get; set; }

        /// <summary>
        /// Starts the record of return strKeyDic for a transfer of kind strTipo. The record names
        /// fields by section and column, so the field codes of dsCodCampi are not needed.
        /// </summary>
        public void create_ColorId(string strTipo, SHRGestioneUtenti.Procedure eProcedura, SHRGestioneUtenti.ProcedureAnno eAnno,
            string strNumArc, string strKeyDic, DataSet dsCodCampi, string strFileXml = null)
        {
            // One file per return and procedure, next to the return's logs.
            if (strFileXml == null)
                strFileXml = Path.Combine(Utils.PathArchivi(strNumArc),
                    "COLORID_" + SHRGestioneUtenti.GetKeyProcedura(eProcedura, eAnno) + "_" + strKeyDic + ".XML");
            ColorId = new colorId(strTipo, strKeyDic, strFileXml);
        }

        public class colorId
        {
            /// <summary>While true, changes are neither marked nor flag the row.</summary>
            public bool SuspendHandler;
            /// <summary>Interleaf ("0000", "0003", ...) of the sections written now.</summary>
            public string CurrCustom = "0000";
            /// <summary>Sections (table numbers) whose marks are kept per interleaf.</summary>
            public List<string> colTabCustom = new List<string>();

            private readonly string _strTipo, _strKeyDic, _strFileXml;
            // "tab|custom|field" -> kind; forced sections "tab|custom" written by a transfer.
            private Dictionary<string, string> _dctCampi = new Dictionary<string, string>();
            private HashSet<string> _hsForzati = new HashSet<string>();
            private readonly List<DataRow> _lstRows = new List<DataRow>();
            private readonly List<DataTable> _lstTables = new List<DataTable>();
            private Dictionary<DataRow, object[]> _dctShadow;
            private Dictionary<string, string> _dctCampiShadow;
            private HashSet<string> _hsForzatiShadow;

            public colorId(string strTipo, string strKeyDic, string strFileXml)
            {
                _strTipo = strTipo;
                _strKeyDic = strKeyDic;
                _strFileXml = strFileXml;
            }

            /// <summary>Reads the saved record; with bolMantieni false the record starts empty.</summary>
            public void ClrLoadXML(bool bolMantieni)
            {
                _dctCampi.Clear();
                _hsForzati.Clear();
                if (!bolMantieni || !File.Exists(_strFileXml)) return;
                XElement xRoot = XDocument.Load(_strFileXml).Root;
                foreach (XElement x in xRoot.Elements("Campo"))
                    _dctCampi[(string)x.Attribute("Tab") + "|" + (string)x.Attribute("Custom") + "|" + (string)x.Attribute("Nome")] = (string)x.Attribute("Tipo");
                foreach (XElement x in xRoot.Elements("Forzato"))
                    _hsForzati.Add((string)x.Attribute("Tab") + "|" + (string)x.Attribute("Custom"));
            }

            public void ClrSaveXml()
            {
                Directory.CreateDirectory(Path.GetDirectoryName(_strFileXml));
                new XElement("ColorId", new XAttribute("KeyDic", _strKeyDic),
                    _dctCampi.Select(k => new { a = k.Key.Split('|'), k.Value }).Select(c => new XElement("Campo", new XAttribute("Tab", c.a[0]),
                        new XAttribute("Custom", c.a[1]), new XAttribute("Nome", c.a[2]), new XAttribute("Tipo", c.Value))),
                    _hsForzati.Select(k => k.Split('|')).Select(a => new XElement("Forzato", new XAttribute("Tab", a[0]), new XAttribute("Custom", a[1]))))
                    .Save(_strFileXml);
            }

            /// <summary>Watches the field changes of these rows.</summary>
            public void AddEventHandler(params DataRow[] drRows)
            {
                foreach (DataRow dr in drRows)
                {
                    if (!_lstRows.Contains(dr)) _lstRows.Add(dr);
                    if (!_lstTables.Contains(dr.Table))
                    {
                        _lstTables.Add(dr.Table);
                        dr.Table.ColumnChanging += _ColumnChanging;
                    }
                }
            }

            /// <summary>Stops watching these rows, or all rows when none is given.</summary>
            public void RemoveEventHandler(params DataRow[] drRows)
            {
                if (drRows.Length == 0) _lstRows.Clear();
                foreach (DataRow dr in drRows) _lstRows.Remove(dr);
                foreach (DataTable dt in _lstTables.Where(t => !_lstRows.Any(r => r.Table == t)).ToList())
                {
                    dt.ColumnChanging -= _ColumnChanging;
                    _lstTables.Remove(dt);
                }
            }

            /// <summary>Keeps the watched rows' values and the record, for RestoreShadow.</summary>
            public void CreateShadow()
            {
                _dctShadow = _lstRows.ToDictionary(r => r, r => new object[] { r.ItemArray, (r as DataRowBase)?.AreaUpd ?? false });
                _dctCampiShadow = new Dictionary<string, string>(_dctCampi);
                _hsForzatiShadow = new HashSet<string>(_hsForzati);
            }

            /// <summary>Puts back the values and the record kept by CreateShadow.</summary>
            public void RestoreShadow()
            {
                if (_dctShadow == null) return;
                bool bolSuspend = SuspendHandler;
                SuspendHandler = true;
                foreach (KeyValuePair<DataRow, object[]> kv in _dctShadow.Where(k => k.Key.RowState != DataRowState.Deleted))
                {
                    object[] objValori = (object[])kv.Value[0];
                    foreach (DataColumn dc in kv.Key.Table.Columns)
                        if (!dc.ReadOnly && dc.Expression == "" && !_Uguale(kv.Key[dc], objValori[dc.Ordinal]))
                            kv.Key[dc] = objValori[dc.Ordinal];
                    if (kv.Key is DataRowBase drb) drb.AreaUpd = (bool)kv.Value[1];
                }
                _dctCampi = new Dictionary<string, string>(_dctCampiShadow);
                _hsForzati = new HashSet<string>(_hsForzatiShadow);
                SuspendHandler = bolSuspend;
            }

            public void CloseShadow()
            {
                _dctShadow = null;
                _dctCampiShadow = null;
                _hsForzatiShadow = null;
            }

            /// <summary>
            /// True when the section is forced ("X") and this transfer has written fields of it in
            /// the current interleaf; the record then notes the section as forced.
            /// </summary>
            public bool ControllaForzaturaQuadro(string strForzaDati, DataSet ds)
            {
                bool bolForzato = false;
                if (strForzaDati != "X") return false;
                foreach (DataTable dt in ds.Tables)
                {
                    string strSezione = _Sezione(dt);
                    if (_dctCampi.Any(k => k.Value == _strTipo && k.Key.StartsWith(strSezione + "|")))
                    {
                        _hsForzati.Add(strSezione);
                        bolForzato = true;
                    }
                }
                return bolForzato;
            }

            // Section of a table: its number ("IVA_011" -> "011") and the interleaf.
            private string _Sezione(DataTable dt)
            {
                string strTab = dt.TableName.Split('_').Last();
                return strTab + "|" + (colTabCustom.Contains(strTab) ? CurrCustom : "0000");
            }

            private void _ColumnChanging(object sender, DataColumnChangeEventArgs e)
            {
                // The row getters write a cell back with its own value: only a different value counts.
                if (SuspendHandler || !_lstRows.Contains(e.Row) || _Uguale(e.Row[e.Column], e.ProposedValue)) return;
                if (e.Row is DataRowBase drb) drb.AreaUpd = true;
                _dctCampi[_Sezione(e.Row.Table) + "|" + e.Column.ColumnName] = _strTipo;
            }

            private static bool _Uguale(object objA, object objB)
            {
                if (objA == null || objA is DBNull || objB == null || objB is DBNull)
                    return (objA == null || objA is DBNull) && (objB == null || objB is DBNull);
                try { return Equals(objA, Convert.ChangeType(objB, objA.GetType())); }
                catch (Exception) { return false; }
            }
        }
    }
}
