/*
 * Folds one row of a temporary transfer table into a stored IVA_015 record, which is looked up by
 * a key built from a number or created when none matches. The incoming values are either added to
 * the record's totals or written over them. A class-level write flag then decides whether the
 * record is added and marked, or rolled back through a shadow copy. A separate key class turns a
 * set of fields into a filter string that matches on all of them, where a zero or blank value also
 * matches null.
 */
using System;
using System.Data;
using System.Data.Common;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using RALNELIA.Iva.Base.Serv_PerSysTracont;
using Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Framework.Base.Serv_Utility;
using Bridator.Iva.Base.Serv_Persistenza;

namespace RALNELIA.Iva.Base.Doap_TraIva
{
    public partial class DoapTraIva
    {
        private enum Provenienza
        {
            CTB_Quatelor,
            CTB_Terzi
        }

        private enum Modalita
        {
            Inserimento,
            Variazione
        }

        /// <summary>
        /// Loads the IVA_015 rows for shrNumInterc and picks the one whose ChiaveCustom matches, or
        /// builds a new detached row. It copies the 44 T-fields from dr802 into that row, then
        /// either keeps the result or reverts it, depending on _bolWriteQua.
        /// </summary>
        private void _VT(string strQuater, short shrNumInterc, dsTmpTraIva.X802DatRow dr802)
        {
	        Conditions conditions;
	        string strFilter;
	        dsTmpTraIva.X802DatDataTable tableX802 = _dsTmpTraIva.X802Dat;
	        dsIVA_015 ds015 = new dsIVA_015();
	        dsIVA_015._IVA_015Row iva_015Row = null;
	        DataRow[] rows;
	        // _PrepareCondition fills both out parameters for this table and number; Load then
	        // returns the dataset and the matched rows, and rows may come back null.
	        _PrepareCondition(ds015._IVA_015.TableName, out conditions, out strFilter, shrNumInterc);
	        ds015 = (dsIVA_015) _objDsContanier.Load(ds015, ds015._IVA_015.TableName, conditions, strFilter, out rows, true);
	        // The number is zero-padded to at least four digits, so 7 gives "0150007" and 123
	        // gives "0150123"; the largest short, 32767, gives the seven-digit "01532767".
	        var strChiaveCustom = "015" + shrNumInterc.ToString().PadLeft(4, '0');
	        // When rows is null the lookup is skipped and the code below always creates a fresh
	        // row.
	        if (rows != null)
	        {
		        // Find returns the first matching row. The column is compared through ToString, so
		        // a DBNull key becomes "" and never equals the non-empty custom key.
		        iva_015Row = (dsIVA_015._IVA_015Row) Enumerable.ToList(rows).Find(x => x[ds015._IVA_015.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);
	        }

            if (iva_015Row == null)
	        {
		        // The new row is detached: it belongs to no table until Add_IVA_015Row runs below,
		        // which only happens on the write path.
		        iva_015Row = ds015._IVA_015.New_IVA_015Row();
		        iva_015Row.ChiavePadre = _drAnagragraficaIva.KeyDic;
		        iva_015Row.ChiaveCustom = strChiaveCustom;
		        iva_015Row.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
		        // int.Parse throws a FormatException if KeyDic is not a plain integer string, so a
		        // non-numeric parent key stops the method here.
		        iva_015Row.Sys_NumDic = int.Parse(iva_015Row.ChiavePadre);
		        iva_015Row.AreaUpd = false;
	        }
	        // The handler is attached and the shadow taken before any field is written.
	        // RestoreShadow, CloseShadow and RemoveEventHandler at the end pair with these two
	        // calls, so new writes must stay between them.
	        _objTrasferimentiEventHandler.ColorId.AddEventHandler(iva_015Row);
	        _objTrasferimentiEventHandler.ColorId.CreateShadow();
	        // A parsed value of exactly 1 selects accumulation and any other value selects
	        // overwrite. For example, if T2c1 holds 100 and the incoming column is 40, T2c1
	        // becomes 140 when the value is 1 and 40 otherwise.
	        if (Calcoli.ValShort(strQuater) == 1)
	        {
		        // Group T1 uses c3 and c4 while T2 to T22 use c1 and c2, giving 44 fields; both
		        // branches must list the same fields, so a new column needs adding in both places.
		        iva_015Row.T1c3 += OkCampoLong(dr802, tableX802.X802_T1c3Column);
		        iva_015Row.T1c4 += OkCampoLong(dr802, tableX802.X802_T1c4Column);
		        iva_015Row.T2c1 += OkCampoLong(dr802, tableX802.X802_T2c1Column);
		        iva_015Row.T2c2 += OkCampoLong(dr802, tableX802.X802_T2c2Column);
		        iva_015Row.T3c1 += OkCampoLong(dr802, tableX802.X802_T3c1Column);
		        iva_015Row.T3c2 += OkCampoLong(dr802, tableX802.X802_T3c2Column);
		        iva_015Row.T4c1 += OkCampoLong(dr802, tableX802.X802_T4c1Column);
		        iva_015Row.T4c2 += OkCampoLong(dr802, tableX802.X802_T4c2Column);
		        iva_015Row.T5c1 += OkCampoLong(dr802, tableX802.X802_T5c1Column);
		        iva_015Row.T5c2 += OkCampoLong(dr802, tableX802.X802_T5c2Column);
		        iva_015Row.T6c1 += OkCampoLong(dr802, tableX802.X802_T6c1Column);
		        iva_015Row.T6c2 += OkCampoLong(dr802, tableX802.X802_T6c2Column);
		        iva_015Row.T7c1 += OkCampoLong(dr802, tableX802.X802_T7c1Column);
		        iva_015Row.T7c2 += OkCampoLong(dr802, tableX802.X802_T7c2Column);
		        iva_015Row.T8c1 += OkCampoLong(dr802, tableX802.X802_T8c1Column);
		        iva_015Row.T8c2 += OkCampoLong(dr802, tableX802.X802_T8c2Column);
		        iva_015Row.T9c1 += OkCampoLong(dr802, tableX802.X802_T9c1Column);
		        iva_015Row.T9c2 += OkCampoLong(dr802, tableX802.X802_T9c2Column);
		        iva_015Row.T10c1 += OkCampoLong(dr802, tableX802.X802_T10c1Column);
		        iva_015Row.T10c2 += OkCampoLong(dr802, tableX802.X802_T10c2Column);
		        iva_015Row.T11c1 += OkCampoLong(dr802, tableX802.X802_T11c1Column);
		        iva_015Row.T11c2 += OkCampoLong(dr802, tableX802.X802_T11c2Column);
		        iva_015Row.T12c1 += OkCampoLong(dr802, tableX802.X802_T12c1Column);
		        iva_015Row.T12c2 += OkCampoLong(dr802, tableX802.X802_T12c2Column);
		        iva_015Row.T13c1 += OkCampoLong(dr802, tableX802.X802_T13c1Column);
		        iva_015Row.T13c2 += OkCampoLong(dr802, tableX802.X802_T13c2Column);
		        iva_015Row.T14c1 += OkCampoLong(dr802, tableX802.X802_T14c1Column);
		        iva_015Row.T14c2 += OkCampoLong(dr802, tableX802.X802_T14c2Column);
		        iva_015Row.T15c1 += OkCampoLong(dr802, tableX802.X802_T15c1Column);
		        iva_015Row.T15c2 += OkCampoLong(dr802, tableX802.X802_T15c2Column);
		        iva_015Row.T16c1 += OkCampoLong(dr802, tableX802.X802_T16c1Column);
		        iva_015Row.T16c2 += OkCampoLong(dr802, tableX802.X802_T16c2Column);
		        iva_015Row.T17c1 += OkCampoLong(dr802, tableX802.X802_T17c1Column);
		        iva_015Row.T17c2 += OkCampoLong(dr802, tableX802.X802_T17c2Column);
		        iva_015Row.T18c1 += OkCampoLong(dr802, tableX802.X802_T18c1Column);
		        iva_015Row.T18c2 += OkCampoLong(dr802, tableX802.X802_T18c2Column);
		        iva_015Row.T19c1 += OkCampoLong(dr802, tableX802.X802_T19c1Column);
		        iva_015Row.T19c2 += OkCampoLong(dr802, tableX802.X802_T19c2Column);
		        iva_015Row.T20c1 += OkCampoLong(dr802, tableX802.X802_T20c1Column);
		        iva_015Row.T20c2 += OkCampoLong(dr802, tableX802.X802_T20c2Column);
		        iva_015Row.T21c1 += OkCampoLong(dr802, tableX802.X802_T21c1Column);
		        iva_015Row.T21c2 += OkCampoLong(dr802, tableX802.X802_T21c2Column);
		        iva_015Row.T22c1 += OkCampoLong(dr802, tableX802.X802_T22c1Column);
		        iva_015Row.T22c2 += OkCampoLong(dr802, tableX802.X802_T22c2Column);
	        }
	        else
	        {
		        // Overwrite branch: each field takes the incoming value and any earlier total in
		        // the row is discarded.
		        iva_015Row.T1c3 = OkCampoLong(dr802, tableX802.X802_T1c3Column);
		        iva_015Row.T1c4 = OkCampoLong(dr802, tableX802.X802_T1c4Column);
		        iva_015Row.T2c1 = OkCampoLong(dr802, tableX802.X802_T2c1Column);
		        iva_015Row.T2c2 = OkCampoLong(dr802, tableX802.X802_T2c2Column);
		        iva_015Row.T3c1 = OkCampoLong(dr802, tableX802.X802_T3c1Column);
		        iva_015Row.T3c2 = OkCampoLong(dr802, tableX802.X802_T3c2Column);
		        iva_015Row.T4c1 = OkCampoLong(dr802, tableX802.X802_T4c1Column);
		        iva_015Row.T4c2 = OkCampoLong(dr802, tableX802.X802_T4c2Column);
		        iva_015Row.T5c1 = OkCampoLong(dr802, tableX802.X802_T5c1Column);
		        iva_015Row.T5c2 = OkCampoLong(dr802, tableX802.X802_T5c2Column);
		        iva_015Row.T6c1 = OkCampoLong(dr802, tableX802.X802_T6c1Column);
		        iva_015Row.T6c2 = OkCampoLong(dr802, tableX802.X802_T6c2Column);
		        iva_015Row.T7c1 = OkCampoLong(dr802, tableX802.X802_T7c1Column);
		        iva_015Row.T7c2 = OkCampoLong(dr802, tableX802.X802_T7c2Column);
		        iva_015Row.T8c1 = OkCampoLong(dr802, tableX802.X802_T8c1Column);
		        iva_015Row.T8c2 = OkCampoLong(dr802, tableX802.X802_T8c2Column);
		        iva_015Row.T9c1 = OkCampoLong(dr802, tableX802.X802_T9c1Column);
		        iva_015Row.T9c2 = OkCampoLong(dr802, tableX802.X802_T9c2Column);
		        iva_015Row.T10c1 = OkCampoLong(dr802, tableX802.X802_T10c1Column);
		        iva_015Row.T10c2 = OkCampoLong(dr802, tableX802.X802_T10c2Column);
		        iva_015Row.T11c1 = OkCampoLong(dr802, tableX802.X802_T11c1Column);
		        iva_015Row.T11c2 = OkCampoLong(dr802, tableX802.X802_T11c2Column);
		        iva_015Row.T12c1 = OkCampoLong(dr802, tableX802.X802_T12c1Column);
		        iva_015Row.T12c2 = OkCampoLong(dr802, tableX802.X802_T12c2Column);
		        iva_015Row.T13c1 = OkCampoLong(dr802, tableX802.X802_T13c1Column);
		        iva_015Row.T13c2 = OkCampoLong(dr802, tableX802.X802_T13c2Column);
		        iva_015Row.T14c1 = OkCampoLong(dr802, tableX802.X802_T14c1Column);
		        iva_015Row.T14c2 = OkCampoLong(dr802, tableX802.X802_T14c2Column);
		        iva_015Row.T15c1 = OkCampoLong(dr802, tableX802.X802_T15c1Column);
		        iva_015Row.T15c2 = OkCampoLong(dr802, tableX802.X802_T15c2Column);
		        iva_015Row.T16c1 = OkCampoLong(dr802, tableX802.X802_T16c1Column);
		        iva_015Row.T16c2 = OkCampoLong(dr802, tableX802.X802_T16c2Column);
		        iva_015Row.T17c1 = OkCampoLong(dr802, tableX802.X802_T17c1Column);
		        iva_015Row.T17c2 = OkCampoLong(dr802, tableX802.X802_T17c2Column);
		        iva_015Row.T18c1 = OkCampoLong(dr802, tableX802.X802_T18c1Column);
		        iva_015Row.T18c2 = OkCampoLong(dr802, tableX802.X802_T18c2Column);
		        iva_015Row.T19c1 = OkCampoLong(dr802, tableX802.X802_T19c1Column);
		        iva_015Row.T19c2 = OkCampoLong(dr802, tableX802.X802_T19c2Column);
		        iva_015Row.T20c1 = OkCampoLong(dr802, tableX802.X802_T20c1Column);
		        iva_015Row.T20c2 = OkCampoLong(dr802, tableX802.X802_T20c2Column);
		        iva_015Row.T21c1 = OkCampoLong(dr802, tableX802.X802_T21c1Column);
		        iva_015Row.T21c2 = OkCampoLong(dr802, tableX802.X802_T21c2Column);
		        iva_015Row.T22c1 = OkCampoLong(dr802, tableX802.X802_T22c1Column);
		        iva_015Row.T22c2 = OkCampoLong(dr802, tableX802.X802_T22c2Column);
	        }

	        // The row is added and marked only when both AreaUpd and the write flag are true. A
	        // newly created row starts with AreaUpd false, so it gets here only if that flag
	        // became true during the field writes above.
	        if (iva_015Row.AreaUpd && _bolWriteQua)
	        {
		        // The check keeps an existing row from being added a second time; in ADO.NET,
		        // adding a row that already belongs to a table throws.
		        if (iva_015Row.RowState == DataRowState.Detached)
		        {
			        ds015._IVA_015.Add_IVA_015Row(iva_015Row);
		        }
		        // The forced-data check runs after the row is in the dataset, so the whole ds015
		        // is passed to it. RichT is then set to "X" on the compiled-sections row.
		        _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(iva_015Row.ForzaDati, ds015);
		        _drQuadriCompilatiIva.RichT = "X";
	        }
	        // With writing off, a row loaded from the table that now shows Modified is reverted to
	        // its original values. A newly created detached row is simply left outside the table.
	        if (!_bolWriteQua && iva_015Row.RowState == DataRowState.Modified)
	        {
		        iva_015Row.RejectChanges();
	        }
	        // The shadow taken at the start is restored only when writing is off; on the write
	        // path the edited values remain.
	        if (!_bolWriteQua)
	        {
		        _objTrasferimentiEventHandler.ColorId.RestoreShadow();
	        }
	        // Both cleanup calls run on every path and in reverse order of the setup calls,
	        // closing the shadow before the handler is detached.
	        _objTrasferimentiEventHandler.ColorId.CloseShadow();
	        _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(iva_015Row);
        }
    }

    /// <summary>
    /// Holds thirteen key values and turns them into one filter expression through
    /// GetQuery4Dataset. The int fields default to 0 and the string fields to "", and both count as
    /// "match zero/blank or null".
    /// </summary>
    public class ChiaveUnivoca
    {
        /// <summary>
        /// The "" default lets Trim in GetQuery4Dataset run safely; if any string field is set to
        /// null, that call throws a NullReferenceException.
        /// </summary>
        public string KeyCodFis = "";

        public int ReddIrap;

        public int TipoDich;

        public int TipoDich_IRAP;

        public int TipoDich_CNM;

        public int TipoDichSemp770;

        public string CorrIntParz770 = "";

        public string ImpDal = "";

        public string ImpAl = "";

        public string Simulazione = "";

        public int PrgTipoDichCNM;

        public int PrgTipoDichIRAP;

        public int PrgTipoDichRed;

        /// <summary>
        /// Builds thirteen clauses joined by " AND " in a fixed order. A zero int or blank string
        /// becomes an "= 0 Or is null" or "= '' Or is null" clause. Any other value becomes a
        /// single equality, and int values are emitted inside quotes, so ReddIrap 5 gives "ReddIrap
        /// = '5'".
        /// </summary>
        public string GetQuery4Dataset()
        {
            string result = "";
            // Trim is used only for the blank test: "   " counts as blank, but "AB " is emitted
            // untrimmed as 'AB '.
            if (this.KeyCodFis.Trim() == "")
            {
                result += "(KeyCodFis = '' Or KeyCodFis is null)";
            }
            else
            {
                // Single quotes are doubled so the value stays one literal; a'b becomes 'a''b'.
                result = result + "KeyCodFis = '" + this.KeyCodFis.Replace("'", "''") + "'";
            }
            result += " AND ";
            if (this.ReddIrap == 0)
            {
                result += "(ReddIrap = 0 Or ReddIrap is null)";
            }
            else
            {
                result = result + "ReddIrap = '" + this.ReddIrap.ToString() + "'";
            }
            result += " AND ";
            if (this.TipoDich == 0)
            {
                result += "(TipoDich = 0 Or TipoDich is null)";
            }
            else
            {
                result = result + "TipoDich = '" + this.TipoDich.ToString() + "'";
            }
            result += " AND ";
            if (this.TipoDich_IRAP == 0)
            {
                // The column name is TipoDichIRAP without the underscore that the field name has;
                // TipoDich_CNM likewise maps to TipoDichCNM.
                result += "(TipoDichIRAP = 0 Or TipoDichIRAP is null)";
            }
            else
            {
                result = result + "TipoDichIRAP = '" + this.TipoDich_IRAP.ToString() + "'";
            }
            result += " AND ";
            if (this.TipoDich_CNM == 0)
            {
                result += "(TipoDichCNM = 0 Or TipoDichCNM is null)";
            }
            else
            {
                result = result + "TipoDichCNM = '" + this.TipoDich_CNM.ToString() + "'";
            }
            result += " AND ";
            if (this.TipoDichSemp770 == 0)
            {
                result += "(TipoDichSemp770 = 0 Or TipoDichSemp770 is null)";
            }
            else
            {
                result = result + "TipoDichSemp770 = '" + this.TipoDichSemp770.ToString() + "'";
            }
            result += " AND ";
            // The four string fields that follow use the same rule as KeyCodFis: a blank test
            // after Trim, then quote doubling.
            if (this.CorrIntParz770.Trim() == "")
            {
                result += "(CorrIntParz770 = '' Or CorrIntParz770 is null)";
            }
            else
            {
                result = result + "CorrIntParz770 = '" + this.CorrIntParz770.Replace("'", "''") + "'";
            }
            result += " AND ";
            if (this.ImpDal.Trim() == "")
            {
                result += "(ImpDal = '' Or ImpDal is null)";
            }
            else
            {
                result = result + "ImpDal = '" + this.ImpDal.Replace("'", "''") + "'";
            }
            result += " AND ";
            if (this.ImpAl.Trim() == "")
            {
                result += "(ImpAl = '' Or ImpAl is null)";
            }
            else
            {
                result = result + "ImpAl = '" + this.ImpAl.Replace("'", "''") + "'";
            }
            result += " AND ";
            if (this.Simulazione.Trim() == "")
            {
                result += "(Simulazione = '' Or Simulazione is null)";
            }
            else
            {
                result = result + "Simulazione = '" + this.Simulazione.Replace("'", "''") + "'";
            }
            result += " AND ";
            // The three progressive fields follow the int rule: 0 also matches null, and other
            // values are quoted.
            if (this.PrgTipoDichCNM == 0)
            {
                result += "(PrgTipoDichCNM = 0 Or PrgTipoDichCNM is null)";
            }
            else
            {
                result = result + "PrgTipoDichCNM = '" + this.PrgTipoDichCNM.ToString() + "'";
            }
            result += " AND ";
            if (this.PrgTipoDichIRAP == 0)
            {
                result += "(PrgTipoDichIRAP = 0 Or PrgTipoDichIRAP is null)";
            }
            else
            {
                result = result + "PrgTipoDichIRAP = '" + this.PrgTipoDichIRAP.ToString() + "'";
            }
            result += " AND ";
            if (this.PrgTipoDichRed == 0)
            {
                result += "(PrgTipoDichRed = 0 Or PrgTipoDichRed is null)";
            }
            else
            {
                result = result + "PrgTipoDichRed = '" + this.PrgTipoDichRed.ToString() + "'";
            }
            // The result is never empty. With all defaults it is thirteen "zero/blank or null"
            // clauses joined by twelve " AND ".
            return result;
        }
    }
}
