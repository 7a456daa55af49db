/*
 * Copies staged import rows from _dsTmpTraIva into persisted record tables for one interchange
 * number. _VO finds or creates the IVA_010 row keyed by "010" plus the zero-padded number, fills
 * it from one X802Dat row, and keeps the row only when AreaUpd is set and _bolWriteQua allows
 * writing. _VP finds or creates the IVA_018 parent row the same way, then builds a new IVA_053
 * child from one X807VP row. When the child's AreaUpd is set, _VP attaches both rows and updates
 * the checklist, timestamps and message log. Both methods read keys from _drAnagragraficaIva and
 * write section marks to _drQuadriCompilatiIva without checking either for null, so both must be
 * loaded before the calls.
 */
using System;
using System.Linq;
using System.Data;
using System.Security.Principal;
using System.Security.Policy;

using Bridator.Iva.Base.Serv_Persistenza;

using Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework.Base.Acda_AccessoBase;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Framework.Base.Serv_DefBase;

using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using RALNELIA.Iva.Base.Serv_PerSysTracont;


namespace RALNELIA.Iva.Base.Doap_TraIva
{
    public partial class DoapTraIva
    {
        #region Private
        /// <summary>
        /// Fills the 010 record for interchange shrNumInterc from dr802, reusing the stored row
        /// when its key matches. The row is attached, and RichO marked, only when AreaUpd ends up
        /// true and _bolWriteQua is set. Otherwise the changes are dropped.
        /// </summary>
        private void _VO(short shrNumInterc, dsTmpTraIva.X802DatRow dr802)
        {
            Conditions condition;
            string strFilter;
            // The staging table is needed only for its column objects, which tell OkCampoString
            // which field of dr802 to read.
            dsTmpTraIva.X802DatDataTable dt802 = _dsTmpTraIva.X802Dat;

            dsIVA_010 objdsIVA_010 = new dsIVA_010();
            dsIVA_010._IVA_010Row dr010 = null;
            // Builds the condition and filter for the 010 table and this interchange number; Load
            // below uses both.
            _PrepareCondition(objdsIVA_010._IVA_010.TableName, out condition, out strFilter, shrNumInterc);
            // Load hands back the dataset, which replaces the empty one created above, and returns
            // the matching rows through dr; dr may be null, which the next lines allow for.
            objdsIVA_010 = (dsIVA_010)_objDsContanier.Load(objdsIVA_010, objdsIVA_010._IVA_010.TableName, condition, strFilter, out DataRow[] dr, true);
            // The key is the section code plus the number padded to four digits. For example,
            // shrNumInterc 12 gives "12", padded to "0012", so the key is "0100012".
            string strChiaveCustom = "010" + shrNumInterc.ToString().PadLeft(4, '0');
            // Find returns the first loaded row whose ChiaveCustom equals the built key, or null.
            // If two rows share the key, only the first one is updated.
            if (dr != null) dr010 = (dsIVA_010._IVA_010Row)dr.ToList().Find(x => x[objdsIVA_010._IVA_010.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);
            // With no stored row, a new detached row is built from the header keys. It joins the
            // table only through the Add call further down.
            if (dr010 == null)
            {
                dr010 = objdsIVA_010._IVA_010.New_IVA_010Row();
                dr010.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr010.ChiaveCustom = strChiaveCustom;
                dr010.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                // int.Parse throws if KeyDic is not a whole number that fits in an int, so a
                // non-numeric header key stops the method here.
                dr010.Sys_NumDic = int.Parse(dr010.ChiavePadre);
                // A new row starts with AreaUpd false. It is added to the table only if AreaUpd is
                // true once all the fields below have been assigned.
                dr010.AreaUpd = false;
            }
            // Each field takes OkCampoString's result for the X802_ column of the same name.
            // Nothing maps the columns by name, so a field added to either table needs its own
            // line in this list.
            dr010.O1Opz1 = OkCampoString(dr802, dt802.X802_O1Opz1Column);
            dr010.O2Opz1 = OkCampoString(dr802, dt802.X802_O2Opz1Column);
            dr010.O2Rev2 = OkCampoString(dr802, dt802.X802_O2Rev2Column);
            dr010.O3Rin1 = OkCampoString(dr802, dt802.X802_O3Rin1Column);
            dr010.O3Rev2 = OkCampoString(dr802, dt802.X802_O3Rev2Column);
            dr010.O3Opz3 = OkCampoString(dr802, dt802.X802_O3Opz3Column);
            dr010.O3Rev4 = OkCampoString(dr802, dt802.X802_O3Rev4Column);
            dr010.O3Opz5 = OkCampoString(dr802, dt802.X802_O3Opz5Column);
            dr010.O3Rev6 = OkCampoString(dr802, dt802.X802_O3Rev6Column);
            dr010.O4Opz1 = OkCampoString(dr802, dt802.X802_O4Opz1Column);
            dr010.O4Rev2 = OkCampoString(dr802, dt802.X802_O4Rev2Column);
            dr010.O5Opz1 = OkCampoString(dr802, dt802.X802_O5Opz1Column);
            dr010.O5Rev2 = OkCampoString(dr802, dt802.X802_O5Rev2Column);
            dr010.O6Opz1 = OkCampoString(dr802, dt802.X802_O6Opz1Column);
            dr010.O6Rev2 = OkCampoString(dr802, dt802.X802_O6Rev2Column);
            dr010.O7Opz1 = OkCampoString(dr802, dt802.X802_O7Opz1Column);
            dr010.O7Rev2 = OkCampoString(dr802, dt802.X802_O7Rev2Column);
            dr010.O8Opz1 = OkCampoString(dr802, dt802.X802_O8Opz1Column);
            dr010.O8Rev2 = OkCampoString(dr802, dt802.X802_O8Rev2Column);
            dr010.O9Opz1 = OkCampoString(dr802, dt802.X802_O9Opz1Column);
            dr010.O9Opz2 = OkCampoString(dr802, dt802.X802_O9Opz2Column);
            dr010.O9Opz3 = OkCampoString(dr802, dt802.X802_O9Opz3Column);
            dr010.O9Rev4 = OkCampoString(dr802, dt802.X802_O9Rev4Column);
            dr010.O9Rev5 = OkCampoString(dr802, dt802.X802_O9Rev5Column);
            dr010.O10OpzBe = OkCampoString(dr802, dt802.X802_O10OpzBeColumn);
            dr010.O10OpzDe = OkCampoString(dr802, dt802.X802_O10OpzDeColumn);
            dr010.O10OpzDk = OkCampoString(dr802, dt802.X802_O10OpzDkColumn);
            dr010.O10OpzEl = OkCampoString(dr802, dt802.X802_O10OpzElColumn);
            dr010.O10OpzEs = OkCampoString(dr802, dt802.X802_O10OpzEsColumn);
            dr010.O10OpzFr = OkCampoString(dr802, dt802.X802_O10OpzFrColumn);
            dr010.O10OpzXi = OkCampoString(dr802, dt802.X802_O10OpzXiColumn);
            dr010.O10OpzIe = OkCampoString(dr802, dt802.X802_O10OpzIeColumn);
            dr010.O10OpzLu = OkCampoString(dr802, dt802.X802_O10OpzLuColumn);
            dr010.O10OpzNl = OkCampoString(dr802, dt802.X802_O10OpzNlColumn);
            dr010.O10OpzPt = OkCampoString(dr802, dt802.X802_O10OpzPtColumn);
            dr010.O10OpzSm = OkCampoString(dr802, dt802.X802_O10OpzSmColumn);
            dr010.O10OpzAt = OkCampoString(dr802, dt802.X802_O10OpzAtColumn);
            dr010.O10OpzFi = OkCampoString(dr802, dt802.X802_O10OpzFiColumn);
            dr010.O10OpzSe = OkCampoString(dr802, dt802.X802_O10OpzSeColumn);
            dr010.O10OpzCy = OkCampoString(dr802, dt802.X802_O10OpzCyColumn);
            dr010.O10OpzEe = OkCampoString(dr802, dt802.X802_O10OpzEeColumn);
            dr010.O10OpzLv = OkCampoString(dr802, dt802.X802_O10OpzLvColumn);
            dr010.O10OpzLt = OkCampoString(dr802, dt802.X802_O10OpzLtColumn);
            dr010.O10OpzMt = OkCampoString(dr802, dt802.X802_O10OpzMtColumn);
            dr010.O10OpzPl = OkCampoString(dr802, dt802.X802_O10OpzPlColumn);
            dr010.O10OpzCz = OkCampoString(dr802, dt802.X802_O10OpzCzColumn);
            dr010.O10OpzSk = OkCampoString(dr802, dt802.X802_O10OpzSkColumn);
            dr010.O10OpzSi = OkCampoString(dr802, dt802.X802_O10OpzSiColumn);
            dr010.O10OpzHu = OkCampoString(dr802, dt802.X802_O10OpzHuColumn);
            dr010.O10OpzBG = OkCampoString(dr802, dt802.X802_O10OpzBGColumn);
            dr010.O10OpzRO = OkCampoString(dr802, dt802.X802_O10OpzROColumn);
            dr010.O10OpzHR = OkCampoString(dr802, dt802.X802_O10OpzHRColumn);
            dr010.O11RevBe = OkCampoString(dr802, dt802.X802_O11RevBeColumn);
            dr010.O11RevDe = OkCampoString(dr802, dt802.X802_O11RevDeColumn);
            dr010.O11RevDk = OkCampoString(dr802, dt802.X802_O11RevDkColumn);
            dr010.O11RevEl = OkCampoString(dr802, dt802.X802_O11RevElColumn);
            dr010.O11RevEs = OkCampoString(dr802, dt802.X802_O11RevEsColumn);
            dr010.O11RevFr = OkCampoString(dr802, dt802.X802_O11RevFrColumn);
            dr010.O11RevXi = OkCampoString(dr802, dt802.X802_O11RevXiColumn);
            dr010.O11RevIe = OkCampoString(dr802, dt802.X802_O11RevIeColumn);
            dr010.O11RevLu = OkCampoString(dr802, dt802.X802_O11RevLuColumn);
            dr010.O11RevNl = OkCampoString(dr802, dt802.X802_O11RevNlColumn);
            dr010.O11RevPt = OkCampoString(dr802, dt802.X802_O11RevPtColumn);
            dr010.O11RevSm = OkCampoString(dr802, dt802.X802_O11RevSmColumn);
            dr010.O11RevAt = OkCampoString(dr802, dt802.X802_O11RevAtColumn);
            dr010.O11RevFi = OkCampoString(dr802, dt802.X802_O11RevFiColumn);
            dr010.O11RevSe = OkCampoString(dr802, dt802.X802_O11RevSeColumn);
            // Casing varies between groups (O11RevCY here, O17RevCy below), and each name must
            // match the typed property exactly as generated.
            dr010.O11RevCY = OkCampoString(dr802, dt802.X802_O11RevCYColumn);
            dr010.O11RevEE = OkCampoString(dr802, dt802.X802_O11RevEEColumn);
            dr010.O11RevLV = OkCampoString(dr802, dt802.X802_O11RevLVColumn);
            dr010.O11RevLT = OkCampoString(dr802, dt802.X802_O11RevLTColumn);
            dr010.O11RevMT = OkCampoString(dr802, dt802.X802_O11RevMTColumn);
            dr010.O11RevPL = OkCampoString(dr802, dt802.X802_O11RevPLColumn);
            dr010.O11RevCZ = OkCampoString(dr802, dt802.X802_O11RevCZColumn);
            dr010.O11RevSK = OkCampoString(dr802, dt802.X802_O11RevSKColumn);
            dr010.O11RevSI = OkCampoString(dr802, dt802.X802_O11RevSIColumn);
            dr010.O11RevHU = OkCampoString(dr802, dt802.X802_O11RevHUColumn);
            dr010.O11RevBG = OkCampoString(dr802, dt802.X802_O11RevBGColumn);
            dr010.O11RevRO = OkCampoString(dr802, dt802.X802_O11RevROColumn);
            dr010.O11RevHR = OkCampoString(dr802, dt802.X802_O11RevHRColumn);
            dr010.O12Opz1 = OkCampoString(dr802, dt802.X802_O12Opz1Column);
            dr010.O12Rev2 = OkCampoString(dr802, dt802.X802_O12Rev2Column);
            dr010.O13Opz1 = OkCampoString(dr802, dt802.X802_O13Opz1Column);
            dr010.O13Opz2 = OkCampoString(dr802, dt802.X802_O13Opz2Column);
            dr010.O13Rev3 = OkCampoString(dr802, dt802.X802_O13Rev3Column);
            dr010.O13Opz4 = OkCampoString(dr802, dt802.X802_O13Opz4Column);
            dr010.O14Opz1 = OkCampoString(dr802, dt802.X802_O14Opz1Column);
            dr010.O14Rev2 = OkCampoString(dr802, dt802.X802_O14Rev2Column);
            dr010.O15Opz1 = OkCampoString(dr802, dt802.X802_O15Opz1Column);
            dr010.O15Rev2 = OkCampoString(dr802, dt802.X802_O15Rev2Column);
            // The O16 and O17 groups have no Xi or Sm columns, unlike O10 and O11, so the lists
            // are not interchangeable.
            dr010.O16OpzBe = OkCampoString(dr802, dt802.X802_O16OpzBeColumn);
            dr010.O16OpzDe = OkCampoString(dr802, dt802.X802_O16OpzDeColumn);
            dr010.O16OpzDk = OkCampoString(dr802, dt802.X802_O16OpzDkColumn);
            dr010.O16OpzEl = OkCampoString(dr802, dt802.X802_O16OpzElColumn);
            dr010.O16OpzEs = OkCampoString(dr802, dt802.X802_O16OpzEsColumn);
            dr010.O16OpzFr = OkCampoString(dr802, dt802.X802_O16OpzFrColumn);
            dr010.O16OpzIe = OkCampoString(dr802, dt802.X802_O16OpzIeColumn);
            dr010.O16OpzLu = OkCampoString(dr802, dt802.X802_O16OpzLuColumn);
            dr010.O16OpzNl = OkCampoString(dr802, dt802.X802_O16OpzNlColumn);
            dr010.O16OpzPt = OkCampoString(dr802, dt802.X802_O16OpzPtColumn);
            dr010.O16OpzAt = OkCampoString(dr802, dt802.X802_O16OpzAtColumn);
            dr010.O16OpzFi = OkCampoString(dr802, dt802.X802_O16OpzFiColumn);
            dr010.O16OpzSe = OkCampoString(dr802, dt802.X802_O16OpzSeColumn);
            dr010.O16OpzCy = OkCampoString(dr802, dt802.X802_O16OpzCyColumn);
            dr010.O16OpzEe = OkCampoString(dr802, dt802.X802_O16OpzEeColumn);
            dr010.O16OpzLv = OkCampoString(dr802, dt802.X802_O16OpzLvColumn);
            dr010.O16OpzLt = OkCampoString(dr802, dt802.X802_O16OpzLtColumn);
            dr010.O16OpzMt = OkCampoString(dr802, dt802.X802_O16OpzMtColumn);
            dr010.O16OpzPl = OkCampoString(dr802, dt802.X802_O16OpzPlColumn);
            dr010.O16OpzCz = OkCampoString(dr802, dt802.X802_O16OpzCzColumn);
            dr010.O16OpzSk = OkCampoString(dr802, dt802.X802_O16OpzSkColumn);
            dr010.O16OpzSi = OkCampoString(dr802, dt802.X802_O16OpzSiColumn);
            dr010.O16OpzHu = OkCampoString(dr802, dt802.X802_O16OpzHuColumn);
            dr010.O16OpzBG = OkCampoString(dr802, dt802.X802_O16OpzBGColumn);
            dr010.O16OpzRO = OkCampoString(dr802, dt802.X802_O16OpzROColumn);
            dr010.O16OpzHR = OkCampoString(dr802, dt802.X802_O16OpzHRColumn);
            dr010.O17RevBe = OkCampoString(dr802, dt802.X802_O17RevBeColumn);
            dr010.O17RevDe = OkCampoString(dr802, dt802.X802_O17RevDeColumn);
            dr010.O17RevDk = OkCampoString(dr802, dt802.X802_O17RevDkColumn);
            dr010.O17RevEl = OkCampoString(dr802, dt802.X802_O17RevElColumn);
            dr010.O17RevEs = OkCampoString(dr802, dt802.X802_O17RevEsColumn);
            dr010.O17RevFr = OkCampoString(dr802, dt802.X802_O17RevFrColumn);
            dr010.O17RevIe = OkCampoString(dr802, dt802.X802_O17RevIeColumn);
            dr010.O17RevLu = OkCampoString(dr802, dt802.X802_O17RevLuColumn);
            dr010.O17RevNl = OkCampoString(dr802, dt802.X802_O17RevNlColumn);
            dr010.O17RevPt = OkCampoString(dr802, dt802.X802_O17RevPtColumn);
            dr010.O17RevAt = OkCampoString(dr802, dt802.X802_O17RevAtColumn);
            dr010.O17RevFi = OkCampoString(dr802, dt802.X802_O17RevFiColumn);
            dr010.O17RevSe = OkCampoString(dr802, dt802.X802_O17RevSeColumn);
            dr010.O17RevCy = OkCampoString(dr802, dt802.X802_O17RevCyColumn);
            dr010.O17RevEe = OkCampoString(dr802, dt802.X802_O17RevEeColumn);
            dr010.O17RevLv = OkCampoString(dr802, dt802.X802_O17RevLvColumn);
            dr010.O17RevLt = OkCampoString(dr802, dt802.X802_O17RevLtColumn);
            dr010.O17RevMt = OkCampoString(dr802, dt802.X802_O17RevMtColumn);
            dr010.O17RevPl = OkCampoString(dr802, dt802.X802_O17RevPlColumn);
            dr010.O17RevCz = OkCampoString(dr802, dt802.X802_O17RevCzColumn);
            dr010.O17RevSk = OkCampoString(dr802, dt802.X802_O17RevSkColumn);
            dr010.O17RevSi = OkCampoString(dr802, dt802.X802_O17RevSiColumn);
            dr010.O17RevHu = OkCampoString(dr802, dt802.X802_O17RevHuColumn);
            dr010.O17RevBG = OkCampoString(dr802, dt802.X802_O17RevBGColumn);
            dr010.O17RevRO = OkCampoString(dr802, dt802.X802_O17RevROColumn);
            dr010.O17RevHR = OkCampoString(dr802, dt802.X802_O17RevHRColumn);
            dr010.O20Opz1 = OkCampoString(dr802, dt802.X802_O20Opz1Column);
            dr010.O20Rev2 = OkCampoString(dr802, dt802.X802_O20Rev2Column);
            dr010.O21Opz1 = OkCampoString(dr802, dt802.X802_O21Opz1Column);
            dr010.O21Rev2 = OkCampoString(dr802, dt802.X802_O21Rev2Column);
            dr010.O22Opz1 = OkCampoString(dr802, dt802.X802_O22Opz1Column);
            dr010.O22Rev2 = OkCampoString(dr802, dt802.X802_O22Rev2Column);
            dr010.O23Opz1 = OkCampoString(dr802, dt802.X802_O23Opz1Column);
            dr010.O23Rev2 = OkCampoString(dr802, dt802.X802_O23Rev2Column);
            dr010.O24Opz1 = OkCampoString(dr802, dt802.X802_O24Opz1Column);
            dr010.O24Rev2 = OkCampoString(dr802, dt802.X802_O24Rev2Column);
            dr010.O25Opz1 = OkCampoString(dr802, dt802.X802_O25Opz1Column);
            dr010.O25Rev2 = OkCampoString(dr802, dt802.X802_O25Rev2Column);
            dr010.O26Opz1 = OkCampoString(dr802, dt802.X802_O26Opz1Column);
            dr010.O26Rev2 = OkCampoString(dr802, dt802.X802_O26Rev2Column);
            dr010.O30Opz1 = OkCampoString(dr802, dt802.X802_O30Opz1Column);
            dr010.O30Rev2 = OkCampoString(dr802, dt802.X802_O30Rev2Column);
            dr010.O31Opz1 = OkCampoString(dr802, dt802.X802_O31Opz1Column);
            dr010.O31Rev2 = OkCampoString(dr802, dt802.X802_O31Rev2Column);
            dr010.O32Opz1 = OkCampoString(dr802, dt802.X802_O32Opz1Column);
            dr010.O32Rev2 = OkCampoString(dr802, dt802.X802_O32Rev2Column);
            dr010.O33Opz1 = OkCampoString(dr802, dt802.X802_O33Opz1Column);
            dr010.O33Rev2 = OkCampoString(dr802, dt802.X802_O33Rev2Column);
            dr010.O34Opz1 = OkCampoString(dr802, dt802.X802_O34Opz1Column);
            dr010.O34Rev2 = OkCampoString(dr802, dt802.X802_O34Rev2Column);
            dr010.O34Rev3 = OkCampoString(dr802, dt802.X802_O34Rev3Column);
            dr010.O35Opz1 = OkCampoString(dr802, dt802.X802_O35Opz1Column);
            dr010.O35Rev2 = OkCampoString(dr802, dt802.X802_O35Rev2Column);
            dr010.O36Opz1 = OkCampoString(dr802, dt802.X802_O36Opz1Column);
            dr010.O36Rev2 = OkCampoString(dr802, dt802.X802_O36Rev2Column);
            dr010.O40Opz1 = OkCampoString(dr802, dt802.X802_O40Opz1Column);
            dr010.O40Rev2 = OkCampoString(dr802, dt802.X802_O40Rev2Column);
            dr010.O50Opz1 = OkCampoString(dr802, dt802.X802_O50Opz1Column);
            dr010.O50Rev2 = OkCampoString(dr802, dt802.X802_O50Rev2Column);
            // Both conditions are needed. AreaUpd shows the row has data to keep, and _bolWriteQua
            // decides whether this run writes sections at all.
            if (dr010.AreaUpd && _bolWriteQua)
            {
                // Only a new, detached row is added. A row that Load returned already belongs to
                // the table, and DataTable rejects adding a row that is already in it.
                if (dr010.RowState == DataRowState.Detached) objdsIVA_010._IVA_010.Add_IVA_010Row(dr010);
                // Marks section O as filled in the shared section-status row.
                _drQuadriCompilatiIva.RichO = "X";
            }
            // When writing is off, a stored row that the copy changed is put back to its original
            // values. A new detached row is simply left unattached and dropped.
            if (!_bolWriteQua && dr010.RowState == DataRowState.Modified) dr010.RejectChanges();
        }

        /// <summary>
        /// Writes the 053 child row for interchange shrNumInterc from dr807, under an 018 parent
        /// row. Both rows are saved only when the child's AreaUpd is true. strCodFis is passed only
        /// to the message log.
        /// </summary>
        private void _VP(short shrNumInterc, dsTmpTraIva.X807VPRow dr807, string strCodFis)
        {
            Conditions condition;
            string strFilter;
            // As in _VO, the staging table is read here only for its type. The values below come
            // straight from dr807's typed properties.
            dsTmpTraIva.X807VPDataTable dt807 = _dsTmpTraIva.X807VP;

            dsIVA_018 objdsIVA_018 = new dsIVA_018();
            dsIVA_018._IVA_018Row dr018 = null;
            _PrepareCondition(objdsIVA_018._IVA_018.TableName, out condition, out strFilter, shrNumInterc);
            // Loads the parent 018 rows matching this interchange number; dr may be null, which
            // the lookup allows for.
            objdsIVA_018 = (dsIVA_018)_objDsContanier.Load(objdsIVA_018, objdsIVA_018._IVA_018.TableName, condition, strFilter, out DataRow[] dr, true);
            // Same key format as in _VO. For example, number 3 gives "0180003".
            string strChiaveCustom = "018" + shrNumInterc.ToString().PadLeft(4, '0');
            if (dr != null) dr018 = (dsIVA_018._IVA_018Row)dr.ToList().Find(x => x[objdsIVA_018._IVA_018.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);
            // A missing parent is built with its keys only. No data field of the 018 row is set in
            // this method.
            if (dr018 == null)
            {
                dr018 = objdsIVA_018._IVA_018.New_IVA_018Row();
                dr018.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr018.ChiaveCustom = strChiaveCustom;
                dr018.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                dr018.Sys_NumDic = int.Parse(dr018.ChiavePadre);
                dr018.AreaUpd = false;
            }
            dsIVA_053 dsIVA_053 = new dsIVA_053();
            dsIVA_053._IVA_053Row dr053 = null;
            // The child condition is built from both the child and the parent table names, so the
            // 053 load is scoped under the 018 record for this number.
            _PrepareConditionSon(dsIVA_053._IVA_053.TableName, objdsIVA_018._IVA_018.TableName, out condition, out strFilter, shrNumInterc);
            dsIVA_053 = (dsIVA_053)_objDsContanier.Load(dsIVA_053, dsIVA_053._IVA_053.TableName, condition, strFilter, out DataRow[] dr3, false);
            // The child key is the section code "053" alone (the column holds three characters),
            // the key that _AzzeraQua("P") deletes before the rows are written again.
            strChiaveCustom = "053";
            if (dr3 != null) dr053 = (dsIVA_053._IVA_053Row)dr3.ToList().Find(x => x[dsIVA_053._IVA_053.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);
            // From here on dr053 is always a new detached row, whatever the search above returned.
            // Each call therefore inserts a child rather than updating one.
            dr053 = dsIVA_053._IVA_053.New_IVA_053Row();
            dr053.ChiavePadreDic = _drAnagragraficaIva.KeyDic;
            // ChiavePadreCustom repeats the parent's key format, "018" plus the padded number,
            // which ties this child to dr018.
            dr053.ChiavePadreCustom = "018" + shrNumInterc.ToString().PadLeft(4, '0');
            dr053.ChiaveCustom = strChiaveCustom;
            dr053.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
            // As for the parent, a non-numeric KeyDic makes int.Parse throw before any values are
            // copied.
            dr053.Sys_NumDic = int.Parse(dr053.ChiavePadreDic);
            // AreaUpd starts false and is read only after every value has been copied, at the
            // check below.
            dr053.AreaUpd = false;

            // Most values are copied as they are from the X807_ properties, with no conversion.
            dr053.LiPe1Mese = dr807.X807_LiPe1Mese;
            dr053.LiPe1Trimestre = dr807.X807_LiPe1Trimestre;
            // Only the subcontracting and group-settlement fields go through Tracont.OkBarr before
            // they are stored.
            dr053.LiPe1Subforniture = Tracont.OkBarr(dr807.X807_LiPe1Subforniture);
            dr053.LiPe1LiqGruppo = Tracont.OkBarr(dr807.X807_LiPe1LiqGruppo);
            dr053.LiPe2 = dr807.X807_LiPe2;
            dr053.LiPe3 = dr807.X807_LiPe3;
            dr053.LiPe4 = dr807.X807_LiPe4;
            dr053.LiPe5 = dr807.X807_LiPe5;
            dr053.LiPe7 = dr807.X807_LiPe7;
            dr053.LiPe8 = dr807.X807_LiPe8;
            dr053.LiPe9 = dr807.X807_LiPe9;
            dr053.LiPe10 = dr807.X807_LiPe10;
            dr053.LiPe11 = dr807.X807_LiPe11;
            // LiPe13c1 is converted to text and parsed back through Calcoli.ValShort, so the
            // stored value is whatever that parser returns for the string.
            dr053.LiPe13c1 = Calcoli.ValShort(dr807.X807_LiPe13c1.ToString());
            dr053.LiPe13c2 = dr807.X807_LiPe13c2;

            // Unlike _VO, this check ignores _bolWriteQua. The parent is also attached only here,
            // so a new 018 row without a kept 053 child is never added.
            if (dr053.AreaUpd)
            {
                // Both rows are added only while still detached, the parent first, as in _VO,
                // because adding a row that already belongs to its table fails.
                if (dr018.RowState == DataRowState.Detached) objdsIVA_018._IVA_018.Add_IVA_018Row(dr018);
                if (dr053.RowState == DataRowState.Detached) dsIVA_053._IVA_053.Add_IVA_053Row(dr053);
                // Marks the section as filled in the shared status row.
                _drQuadriCompilatiIva.RichH = "X";
                // The three checklist fields are kept exclusive: Yes gets "X" and the other two
                // are set to a single space.
                _drQuadriCompilatiIva.ChkLst_TraAntiYes = "X";
                _drQuadriCompilatiIva.ChkLst_TraAntiNo = " ";
                _drQuadriCompilatiIva.ChkLst_TraAntiUnNec = " ";
                // Records the current date and time of this change, using Calcoli's helpers.
                _drQuadriCompilatiIva.Var_DataAntiE = Calcoli.RetCurDate();
                _drQuadriCompilatiIva.Var_OraAntiE = Calcoli.RetCurTime();
                // Passes the updated status row to _AggDatiUltVarDich, after the flags and
                // timestamps above have been set.
                _AggDatiUltVarDich(_drQuadriCompilatiIva);
                // Ricalcolo is set to "X" only when it is empty or only spaces; any other value is
                // kept.
                if (string.IsNullOrEmpty(_drQuadriCompilatiIva.Ricalcolo.Trim())) _drQuadriCompilatiIva.Ricalcolo = "X";
                // Logs message 101 for section "P" against the current declaration and the given
                // tax code, and only when the rows were kept.
                _Message(_strCurrDichIva, 101, "P", strCodFis, 0, "");
            }
        }
        #endregion
    }
}
