/*
 * Copies the values of one intercalare of a third-party annual VAT transfer from the temporary
 * rows X802Dat and X806VL into the VH tables IVA_023, IVA_024 and IVA_018. Each method filters the
 * tables with _PrepareCondition and loads them through _objDsContanier. It then reuses the row
 * whose ChiaveCustom matches the table code plus the padded intercalare number, or builds a
 * detached new row tied to _drAnagragraficaIva. Changes to IVA_024 happen between
 * ColorId.AddEventHandler/CreateShadow and CloseShadow/RemoveEventHandler. A row joins its table
 * only when its AreaUpd flag is true, and in _VH and _VH2 only when _bolWriteQua is also set.
 */
using System;
using System.Linq;
using Bridator.Iva.Base.Serv_Persistenza;
using System.Data;
using RALNELIA.Iva.Base.Serv_PerSysTracont ;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Framework.Base.Serv_Utility;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
namespace RALNELIA.Iva.Base.Doap_TraIva {
    /// <summary>
    ///     Classe di managment per la fase "2 Compilazione 2006 modelli di controllo"
    ///     del caso "Trasferimento liquidazioni IVA annuali da programma di terzi"
    /// </summary>
    public partial class DoapTraIva  {

        /// <summary>
        /// Metodo privato per la trasformazione dei dati presi dalla "DummyMasterAnnuale"
        /// nel quadro "VH", per la gestione dei  crediti chiusi o riaperti nel bilancio.
        /// </summary>
        /// <param name="strQuater">trimestre</param>
        /// <param name="shrNumInterc">numero intercalare quadro</param>
        /// <param name="dr802"></param>
        private void _VH(string strQuater, short shrNumInterc, dsTmpTraIva.X802DatRow dr802)
    {
            #region VA 023

            // The empty dataset only gives Load its schema and table name; the reference is
            // replaced by the dataset that Load returns.
            dsIVA_023 dsIva023 = new dsIVA_023();
            Conditions objCondition;
            string strFiltro;

            dsIVA_023._IVA_023Row dr023 = null;

            //impostazione condizione per retrieve solo di quel trimestre
            _PrepareCondition(dsIva023._IVA_023.TableName, out objCondition, out strFiltro, shrNumInterc);
            // The out array holds the loaded rows that match the filter; it may be null, so the
            // lookup below checks it before searching.
            dsIva023 = (dsIVA_023)_objDsContanier.Load(dsIva023, dsIva023._IVA_023.TableName, objCondition, strFiltro, out DataRow[] drCorsp023, true);
            // The key is the table code plus the intercalare number left-padded with zeros to four
            // characters: 3 gives "0230003" and 12 gives "0230012". A number of five digits is not
            // cut, so 12345 gives "02312345".
            string chiaveCustom = "023" + shrNumInterc.ToString().PadLeft(4, '0');
            // Find returns the first row whose ChiaveCustom text equals the key, or null when none
            // matches; that null leads to a new row below.
            if (drCorsp023 != null)
                dr023 = (dsIVA_023._IVA_023Row)drCorsp023.ToList().Find(x => (x[dsIva023._IVA_023.ChiaveCustomColumn.ColumnName]).ToString() == chiaveCustom);

            // The new row stays detached, because New_IVA_023Row does not add it to the table. It
            // is added later, and only on the write path, so an unwritten transfer leaves no row
            // behind.
            if (dr023 == null)
            {
                dr023 = dsIva023._IVA_023.New_IVA_023Row();
                dr023.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr023.ChiaveCustom = chiaveCustom;
                dr023.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                // Sys_NumDic is parsed from the same KeyDic value that sets ChiavePadre. int.Parse
                // throws if KeyDic is not a plain integer string, and this happens before any
                // shadow is opened.
                dr023.Sys_NumDic = int.Parse(dr023.ChiavePadre);
                // A new row starts with AreaUpd false; the Forzatura block attaches the row only
                // if AreaUpd has become true by then.
                dr023.AreaUpd = false;
            }
            //copiatura dati dalla table speciale al ds (table header)
            dsTmpTraIva.X802DatDataTable dt802 = _dsTmpTraIva.X802Dat;


            #endregion
            
            #region VA 024

            // Same load-or-create sequence as for IVA_023, but with table code "024"; this row
            // receives every amount assigned below.
            dsIVA_024 dsIva024 = new dsIVA_024();
            dsIVA_024._IVA_024Row dr024 = null;

            //impostazione condizione per retrieve solo di quel trimestre
            _PrepareCondition(dsIva024._IVA_024.TableName, out objCondition, out strFiltro, shrNumInterc);
            // The filter variables are reused; _PrepareCondition overwrites them through its out
            // parameters for the IVA_024 table.
            dsIva024 = (dsIVA_024)_objDsContanier.Load(dsIva024, dsIva024._IVA_024.TableName, objCondition, strFiltro, out DataRow[] drCorsp024, true);
            chiaveCustom = "024" + shrNumInterc.ToString().PadLeft(4, '0');
            if (drCorsp024 != null)
                dr024 = (dsIVA_024._IVA_024Row)drCorsp024.ToList().Find(x => (x[dsIva024._IVA_024.ChiaveCustomColumn.ColumnName]).ToString() == chiaveCustom);

            // A new IVA_024 row gets the same parent key, archive number and AreaUpd false as the
            // IVA_023 row, so both rows share the parent.
            if (dr024 == null)
            {
                dr024 = dsIva024._IVA_024.New_IVA_024Row();
                dr024.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr024.ChiaveCustom = chiaveCustom;
                dr024.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                dr024.Sys_NumDic = int.Parse(dr024.ChiavePadre);
                dr024.AreaUpd = false;
            }

            //adesso gestisco la forzatura (espresso o automatica) del codice 02).
            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr024);
            // The handler is attached and the shadow is created before any field is assigned, so
            // both exist before the values change. RestoreShadow, CloseShadow and
            // RemoveEventHandler at the end of the method depend on this order; keep new
            // assignments between these calls.
            _objTrasferimentiEventHandler.ColorId.CreateShadow();
            #endregion

            #region Assegnazione Campi

            // When the quarter parsed by Calcoli.ValShort is 1, AccDov adds to the value already
            // on the row; for any other quarter it is overwritten.
            if (Calcoli.ValShort(strQuater) == 1)
                dr024.AccDov += OkCampoDecimal(dr802, dt802.X802_AccDovColumn);
            else
                dr024.AccDov = OkCampoDecimal(dr802, dt802.X802_AccDovColumn);
            // Metodo is overwritten for every quarter; it is not summed.
            dr024.Metodo = OkCampoShort(dr802, dt802.X802_MetodoColumn);

            // For quarter 1, each period's incoming credits and debits are added to the stored
            // ones and then netted into a single side. The net is debiti minus crediti. A positive
            // net goes into Debiti and Crediti becomes zero. A zero or negative net goes into
            // Crediti and Debiti becomes zero. Example: stored 100/30, incoming 20/50, so 120/80
            // and a net of -40; the result is Crediti -40 and Debiti 0.
            if (Calcoli.ValShort(strQuater) == 1)
            {
                dr024.Gen_Crediti += OkCampoDecimal(dr802, dt802.X802_Gen_CreditiColumn);
                dr024.Gen_Debiti += OkCampoDecimal(dr802, dt802.X802_Gen_DebitiColumn);
                decimal decSaldoGen = dr024.Gen_Debiti - dr024.Gen_Crediti;
                // A net of exactly zero takes the else branch, which leaves both fields at zero.
                if (decSaldoGen > Decimal.Zero )
                {
                    dr024.Gen_Crediti = 0;
                    dr024.Gen_Debiti = decSaldoGen;
                }
                else
                {
                    // Crediti keeps the signed net, so after netting a credit balance is a
                    // negative number. The next sum for this month adds to that negative value.
                    dr024.Gen_Crediti = decSaldoGen;
                    dr024.Gen_Debiti = Decimal.Zero;
                }
                // February uses the same sum-and-net steps as January; each month reads only its
                // own pair of columns.
                dr024.Feb_Crediti += OkCampoDecimal(dr802, dt802.X802_Feb_CreditiColumn);
                dr024.Feb_Debiti += OkCampoDecimal(dr802, dt802.X802_Feb_DebitiColumn);
                decimal decSaldoFeb = dr024.Feb_Debiti - dr024.Feb_Crediti;
                if (decSaldoFeb > Decimal.Zero)
                {
                    dr024.Feb_Crediti = 0;
                    dr024.Feb_Debiti = decSaldoFeb;
                }
                else
                {
                    dr024.Feb_Crediti = decSaldoFeb;
                    dr024.Feb_Debiti = Decimal.Zero;
                }
                // March is netted the same way; the months share no value, so their order does not
                // matter.
                dr024.Mar_Crediti += OkCampoDecimal(dr802, dt802.X802_Mar_CreditiColumn);
                dr024.Mar_Debiti += OkCampoDecimal(dr802, dt802.X802_Mar_DebitiColumn);
                decimal decSaldoMar = dr024.Mar_Debiti - dr024.Mar_Crediti;
                if (decSaldoMar > Decimal.Zero)
                {
                    dr024.Mar_Crediti = 0;
                    dr024.Mar_Debiti = decSaldoMar;
                }
                else
                {
                    dr024.Mar_Crediti = decSaldoMar;
                    dr024.Mar_Debiti = Decimal.Zero;
                }
                // April is summed and netted like the months above.
                dr024.Apr_Crediti += OkCampoDecimal(dr802, dt802.X802_Apr_CreditiColumn);
                dr024.Apr_Debiti += OkCampoDecimal(dr802, dt802.X802_Apr_DebitiColumn);
                decimal decSaldoApr = dr024.Apr_Debiti - dr024.Apr_Crediti;
                if (decSaldoApr > Decimal.Zero)
                {
                    dr024.Apr_Crediti = 0;
                    dr024.Apr_Debiti = decSaldoApr;
                }
                else
                {
                    dr024.Apr_Crediti = decSaldoApr;
                    dr024.Apr_Debiti = Decimal.Zero;
                }

                // May is summed and netted like the months above.
                dr024.Mag_Crediti += OkCampoDecimal(dr802, dt802.X802_Mag_CreditiColumn);
                dr024.Mag_Debiti += OkCampoDecimal(dr802, dt802.X802_Mag_DebitiColumn);
                decimal decSaldoMag = dr024.Mag_Debiti - dr024.Mag_Crediti;
                if (decSaldoMag > Decimal.Zero)
                {
                    dr024.Mag_Crediti = 0;
                    dr024.Mag_Debiti = decSaldoMag;
                }
                else
                {
                    dr024.Mag_Crediti = decSaldoMag;
                    dr024.Mag_Debiti = Decimal.Zero;
                }
                // June is summed and netted like the months above.
                dr024.Giu_Crediti += OkCampoDecimal(dr802, dt802.X802_Giu_CreditiColumn);
                dr024.Giu_Debiti += OkCampoDecimal(dr802, dt802.X802_Giu_DebitiColumn);
                decimal decSaldoGiu = dr024.Giu_Debiti - dr024.Giu_Crediti;
                if (decSaldoGiu > Decimal.Zero)
                {
                    dr024.Giu_Crediti = 0;
                    dr024.Giu_Debiti = decSaldoGiu;
                }
                else
                {
                    dr024.Giu_Crediti = decSaldoGiu;
                    dr024.Giu_Debiti = Decimal.Zero;
                }
                // July is summed and netted like the months above.
                dr024.Lug_Crediti += OkCampoDecimal(dr802, dt802.X802_Lug_CreditiColumn);
                dr024.Lug_Debiti += OkCampoDecimal(dr802, dt802.X802_Lug_DebitiColumn);
                decimal decSaldoLug = dr024.Lug_Debiti - dr024.Lug_Crediti;
                if (decSaldoLug > Decimal.Zero)
                {
                    dr024.Lug_Crediti = 0;
                    dr024.Lug_Debiti = decSaldoLug;
                }
                else
                {
                    dr024.Lug_Crediti = decSaldoLug;
                    dr024.Lug_Debiti = Decimal.Zero;
                }
                // August is summed and netted like the months above.
                dr024.Ago_Crediti += OkCampoDecimal(dr802, dt802.X802_Ago_CreditiColumn);
                dr024.Ago_Debiti += OkCampoDecimal(dr802, dt802.X802_Ago_DebitiColumn);
                decimal decSaldoAgo = dr024.Ago_Debiti - dr024.Ago_Crediti;
                if (decSaldoAgo > Decimal.Zero)
                {
                    dr024.Ago_Crediti = 0;
                    dr024.Ago_Debiti =  decSaldoAgo;
                }
                else
                {
                    dr024.Ago_Crediti = decSaldoAgo;
                    dr024.Ago_Debiti = Decimal.Zero;
                }
                // September is summed and netted like the months above.
                dr024.Set_Crediti += OkCampoDecimal(dr802, dt802.X802_Set_CreditiColumn);
                dr024.Set_Debiti += OkCampoDecimal(dr802, dt802.X802_Set_DebitiColumn);
                decimal decSaldoSet = dr024.Set_Debiti - dr024.Set_Crediti;
                if (decSaldoSet > Decimal.Zero)
                {
                    dr024.Set_Crediti = 0;
                    dr024.Set_Debiti = decSaldoSet;
                }
                else
                {
                    dr024.Set_Crediti = decSaldoSet;
                    dr024.Set_Debiti = Decimal.Zero;
                }
                // October is summed and netted like the months above.
                dr024.Ott_Crediti += OkCampoDecimal(dr802, dt802.X802_Ott_CreditiColumn);
                dr024.Ott_Debiti += OkCampoDecimal(dr802, dt802.X802_Ott_DebitiColumn);
                decimal decSaldoOtt = dr024.Ott_Debiti - dr024.Ott_Crediti;
                if (decSaldoOtt > Decimal.Zero)
                {
                    dr024.Ott_Crediti = 0;
                    dr024.Ott_Debiti = decSaldoOtt;
                }
                else
                {
                    dr024.Ott_Crediti = decSaldoOtt;
                    dr024.Ott_Debiti = Decimal.Zero;
                }
                // November is summed and netted like the months above.
                dr024.Nov_Crediti += OkCampoDecimal(dr802, dt802.X802_Nov_CreditiColumn);
                dr024.Nov_Debiti += OkCampoDecimal(dr802, dt802.X802_Nov_DebitiColumn);
                decimal decSaldoNov = dr024.Nov_Debiti - dr024.Nov_Crediti;
                if (decSaldoNov > Decimal.Zero)
                {
                    dr024.Nov_Crediti = 0;
                    dr024.Nov_Debiti = decSaldoNov;
                }
                else
                {
                    dr024.Nov_Crediti = decSaldoNov;
                    dr024.Nov_Debiti = Decimal.Zero;
                }
                // December is the last month handled in this branch; the quarter fields follow.
                dr024.Dic_Crediti += OkCampoDecimal(dr802, dt802.X802_Dic_CreditiColumn);
                dr024.Dic_Debiti += OkCampoDecimal(dr802, dt802.X802_Dic_DebitiColumn);
                decimal decSaldoDic = dr024.Dic_Debiti - dr024.Dic_Crediti;
                if (decSaldoDic > Decimal.Zero)
                {
                    dr024.Dic_Crediti = 0;
                    dr024.Dic_Debiti = decSaldoDic;
                }
                else
                {
                    dr024.Dic_Crediti = decSaldoDic;
                    dr024.Dic_Debiti = Decimal.Zero;
                }
                dr024.I_Crediti += OkCampoDecimal(dr802, dt802.X802_I_CreditiColumn);
                dr024.I_Debiti += OkCampoDecimal(dr802, dt802.X802_I_DebitiColumn);
                decimal decSaldoI = dr024.I_Debiti - dr024.I_Crediti;
                if (decSaldoI > Decimal.Zero)
                {
                    dr024.I_Crediti = 0;
                    dr024.I_Debiti = decSaldoI;
                }
                else
                {
                    dr024.I_Crediti = decSaldoI;
                    dr024.I_Debiti = Decimal.Zero;
                }
                // Second quarter, netted on its own in the same way.
                dr024.II_Crediti += OkCampoDecimal(dr802, dt802.X802_II_CreditiColumn);
                dr024.II_Debiti += OkCampoDecimal(dr802, dt802.X802_II_DebitiColumn);
                decimal decSaldoII = dr024.II_Debiti - dr024.II_Crediti;
                if (decSaldoII > Decimal.Zero)
                {
                    dr024.II_Crediti = 0;
                    dr024.II_Debiti = decSaldoII;
                }
                else
                {
                    dr024.II_Crediti = decSaldoII;
                    dr024.II_Debiti = Decimal.Zero;
                }
                // Third quarter, netted on its own in the same way.
                dr024.III_Crediti += OkCampoDecimal(dr802, dt802.X802_III_CreditiColumn);
                dr024.III_Debiti += OkCampoDecimal(dr802, dt802.X802_III_DebitiColumn);
                decimal decSaldoIII = dr024.III_Debiti - dr024.III_Crediti;
                if (decSaldoIII > Decimal.Zero)
                {
                    dr024.III_Crediti = 0;
                    dr024.III_Debiti = decSaldoIII;
                }
                else
                {
                    dr024.III_Crediti = decSaldoIII;
                    dr024.III_Debiti = Decimal.Zero;
                }
                // Fourth quarter, netted on its own in the same way.
                dr024.IV_Crediti += OkCampoDecimal(dr802, dt802.X802_IV_CreditiColumn);
                dr024.IV_Debiti += OkCampoDecimal(dr802, dt802.X802_IV_DebitiColumn);
                decimal decSaldoIV = dr024.IV_Debiti - dr024.IV_Crediti;
                if (decSaldoIV > Decimal.Zero)
                {
                    dr024.IV_Crediti = 0;
                    dr024.IV_Debiti = decSaldoIV;
                }
                else
                {
                    dr024.IV_Crediti = decSaldoIV;
                    dr024.IV_Debiti = Decimal.Zero;
                }
            }
            else  //nel caso della versione da trimestrale in annuale non devo "sommare"
            {
                // For other quarters each credit and debit is copied straight from X802 and
                // replaces what the row held. No netting happens, so one period can keep non-zero
                // values on both sides.
                dr024.Gen_Crediti = OkCampoDecimal(dr802, dt802.X802_Gen_CreditiColumn);
                dr024.Feb_Crediti = OkCampoDecimal(dr802, dt802.X802_Feb_CreditiColumn);
                dr024.Mar_Crediti = OkCampoDecimal(dr802, dt802.X802_Mar_CreditiColumn);
                dr024.I_Crediti = OkCampoDecimal(dr802, dt802.X802_I_CreditiColumn);
                dr024.Apr_Crediti = OkCampoDecimal(dr802, dt802.X802_Apr_CreditiColumn);
                dr024.Mag_Crediti = OkCampoDecimal(dr802, dt802.X802_Mag_CreditiColumn);
                dr024.Giu_Crediti = OkCampoDecimal(dr802, dt802.X802_Giu_CreditiColumn);
                dr024.II_Crediti = OkCampoDecimal(dr802, dt802.X802_II_CreditiColumn);
                dr024.Lug_Crediti = OkCampoDecimal(dr802, dt802.X802_Lug_CreditiColumn);
                dr024.Ago_Crediti = OkCampoDecimal(dr802, dt802.X802_Ago_CreditiColumn);
                dr024.Set_Crediti = OkCampoDecimal(dr802, dt802.X802_Set_CreditiColumn);
                dr024.III_Crediti = OkCampoDecimal(dr802, dt802.X802_III_CreditiColumn);
                dr024.Ott_Crediti = OkCampoDecimal(dr802, dt802.X802_Ott_CreditiColumn);
                dr024.Nov_Crediti = OkCampoDecimal(dr802, dt802.X802_Nov_CreditiColumn);
                dr024.Dic_Crediti = OkCampoDecimal(dr802, dt802.X802_Dic_CreditiColumn);
                dr024.IV_Crediti = OkCampoDecimal(dr802, dt802.X802_IV_CreditiColumn);
                dr024.Gen_Debiti = OkCampoDecimal(dr802, dt802.X802_Gen_DebitiColumn);
                dr024.Feb_Debiti = OkCampoDecimal(dr802, dt802.X802_Feb_DebitiColumn);
                dr024.Mar_Debiti = OkCampoDecimal(dr802, dt802.X802_Mar_DebitiColumn);
                dr024.I_Debiti = OkCampoDecimal(dr802, dt802.X802_I_DebitiColumn);
                dr024.Apr_Debiti = OkCampoDecimal(dr802, dt802.X802_Apr_DebitiColumn);
                dr024.Mag_Debiti = OkCampoDecimal(dr802, dt802.X802_Mag_DebitiColumn);
                dr024.Giu_Debiti = OkCampoDecimal(dr802, dt802.X802_Giu_DebitiColumn);
                dr024.II_Debiti = OkCampoDecimal(dr802, dt802.X802_II_DebitiColumn);
                dr024.Lug_Debiti = OkCampoDecimal(dr802, dt802.X802_Lug_DebitiColumn);
                dr024.Ago_Debiti = OkCampoDecimal(dr802, dt802.X802_Ago_DebitiColumn);
                dr024.Set_Debiti = OkCampoDecimal(dr802, dt802.X802_Set_DebitiColumn);
                dr024.III_Debiti = OkCampoDecimal(dr802, dt802.X802_III_DebitiColumn);
                dr024.Ott_Debiti = OkCampoDecimal(dr802, dt802.X802_Ott_DebitiColumn);
                dr024.Nov_Debiti = OkCampoDecimal(dr802, dt802.X802_Nov_DebitiColumn);
                dr024.Dic_Debiti = OkCampoDecimal(dr802, dt802.X802_Dic_DebitiColumn);
                dr024.IV_Debiti = OkCampoDecimal(dr802, dt802.X802_IV_DebitiColumn);
            }

            #endregion

            #region Forzatura

            // Rows are attached only when IVA_024 is marked changed and writing is enabled. The
            // IVA_023 row is attached too, although this method sets none of its fields.
            // ControllaForzaturaQuadro then gets the row's ForzaDati flag with the dataset, and
            // RichH "X" records on _drQuadriCompilatiIva that quadro H was filled.
            if (dr024.AreaUpd && _bolWriteQua)
            {
                // The Detached check keeps loaded rows from being added again; a row that already
                // belongs to a table throws when it is added a second time.
                if (dr023.RowState == DataRowState.Detached) dsIva023._IVA_023.Add_IVA_023Row(dr023);
                if (dr024.RowState == DataRowState.Detached) dsIva024._IVA_024.Add_IVA_024Row(dr024);
                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr024.ForzaDati, dsIva024);
                _drQuadriCompilatiIva.RichH = "X";
            }
            // When writing is disabled, a loaded row that was changed returns to its original
            // values through RejectChanges. A detached new row needs no rollback, because it was
            // never attached.
            if (!_bolWriteQua && dr024.RowState == DataRowState.Modified) dr024.RejectChanges();
            // The shadow is restored only when writing is disabled; on the write path the assigned
            // values remain.
            if (!_bolWriteQua) _objTrasferimentiEventHandler.ColorId.RestoreShadow();
            #endregion

            #region Chiusura "ombra"

            // Closing the shadow and removing the handler run at the end of each normal path,
            // matching the AddEventHandler and CreateShadow calls made before the assignments.
            _objTrasferimentiEventHandler.ColorId.CloseShadow();
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr024);
            #endregion

        }

        /// <summary>
        /// Copies the VersAccTrasf text from the X802 row into the IVA_018 row for the intercalare,
        /// using the same load-or-create and write gating as _VH. It opens no shadow, calls no
        /// forcing check, does not set RichH and has no quarter rule.
        /// </summary>
        private void _VH2(short shrNumInterc, dsTmpTraIva.X802DatRow dr802)
        {
            Conditions objCondition;
            string strFiltro;
            dsTmpTraIva.X802DatDataTable dt802 = _dsTmpTraIva.X802Dat;

            dsIVA_018 dsIva018 = new dsIVA_018();
            dsIVA_018._IVA_018Row dr018 = null;
            //impostazione condizione per retrieve solo di quel trimestre
            _PrepareCondition(dsIva018._IVA_018.TableName, out objCondition, out strFiltro, shrNumInterc);
            // Load returns the filtered IVA_018 dataset; drCorsp018 is the possibly null set of
            // matching rows searched below.
            dsIva018 = (dsIVA_018)_objDsContanier.Load(dsIva018, dsIva018._IVA_018.TableName, objCondition, strFiltro, out DataRow[] drCorsp018, true);
            // Intercalare 1 gives the key "0180001"; the table code makes it differ from the
            // IVA_023 and IVA_024 keys for the same intercalare.
            string chiaveCustom = "018" + shrNumInterc.ToString().PadLeft(4, '0');
            if (drCorsp018 != null)
                dr018 = (dsIVA_018._IVA_018Row)drCorsp018.ToList().Find(x => (x[dsIva018._IVA_018.ChiaveCustomColumn.ColumnName]).ToString() == chiaveCustom);

            // A new row is filled like the VH rows, with the parent key, archive number, numeric
            // Sys_NumDic and AreaUpd false, and stays detached.
            if (dr018 == null)
            {
                dr018 = dsIva018._IVA_018.New_IVA_018Row();
                dr018.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr018.ChiaveCustom = chiaveCustom;
                dr018.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                dr018.Sys_NumDic = int.Parse(dr018.ChiavePadre);
                dr018.AreaUpd = false;
            }
            #region Assegnazione Campi
            // The value is overwritten on each call, whatever it held before.
            dr018.VersAccTrasf = OkCampoString(dr802, dt802.X802_VersAccTrasfColumn);
            #endregion

            #region Forzatura
            // The row is attached only when AreaUpd is true and writing is enabled; only a
            // detached row can be added.
            if (dr018.AreaUpd && _bolWriteQua)
            {
                if (dr018.RowState == DataRowState.Detached) dsIva018._IVA_018.Add_IVA_018Row(dr018);
            }
            // When writing is disabled, a changed loaded row goes back to its original values.
            if (!_bolWriteQua && dr018.RowState == DataRowState.Modified) dr018.RejectChanges();
            #endregion
        }
        /// <summary>
        /// Sets the F24 VAT fields of IVA_024 from the X806VL row and, like _VH, may attach the
        /// IVA_023 row. Only AreaUpd decides whether the rows are attached: _bolWriteQua is not
        /// checked, and no rejection or shadow restore follows.
        /// </summary>
        private void _DatiQuadroVH(short shrNumInterc, dsTmpTraIva.X806VLRow dr806)
        {
           Conditions objCondition;
            string strFiltro;
            dsTmpTraIva.X806VLDataTable dt806 = _dsTmpTraIva.X806VL;
            #region VA 023

            // Same load-or-create step for IVA_023 with the key "023" plus the four-digit
            // intercalare, kept so the row can be attached with IVA_024.
            dsIVA_023 dsIva023 = new dsIVA_023();
            dsIVA_023._IVA_023Row dr023 = null;

            //impostazione condizione per retrieve solo di quel trimestre
            _PrepareCondition(dsIva023._IVA_023.TableName, out objCondition, out strFiltro, shrNumInterc);
            // The dataset from Load replaces the empty one, and drCorsp023 may be null when
            // nothing was found.
            dsIva023 = (dsIVA_023)_objDsContanier.Load(dsIva023, dsIva023._IVA_023.TableName, objCondition, strFiltro, out DataRow[] drCorsp023, true);
            string chiaveCustom = "023" + shrNumInterc.ToString().PadLeft(4, '0');
            if (drCorsp023 != null)
                dr023 = (dsIVA_023._IVA_023Row)drCorsp023.ToList().Find(x => (x[dsIva023._IVA_023.ChiaveCustomColumn.ColumnName]).ToString() == chiaveCustom);

            // A new IVA_023 row stays detached until the Forzatura block adds it.
            if (dr023 == null)
            {
                dr023 = dsIva023._IVA_023.New_IVA_023Row();
                dr023.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr023.ChiaveCustom = chiaveCustom;
                dr023.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                dr023.Sys_NumDic = int.Parse(dr023.ChiavePadre);
                dr023.AreaUpd = false;
            }

            #endregion

            #region VA 024
            // The IVA_024 row is found by the key "024" plus the intercalare, or created detached
            // with AreaUpd false.
            dsIVA_024 dsIva024 = new dsIVA_024();
            dsIVA_024._IVA_024Row dr024 = null;
            
            _PrepareCondition(dsIva024._IVA_024.TableName, out objCondition, out strFiltro, shrNumInterc);
            // The filter is rebuilt for IVA_024, because the previous one applies to IVA_023.
            dsIva024 = (dsIVA_024)_objDsContanier.Load(dsIva024, dsIva024._IVA_024.TableName, objCondition, strFiltro, out DataRow[] drCorsp024, true);
            chiaveCustom = "024" + shrNumInterc.ToString().PadLeft(4, '0');
            if (drCorsp024 != null)
                dr024 = (dsIVA_024._IVA_024Row)drCorsp024.ToList().Find(x => (x[dsIva024._IVA_024.ChiaveCustomColumn.ColumnName]).ToString() == chiaveCustom);

            // The new row takes its parent key and archive number from _drAnagragraficaIva, as in
            // _VH.
            if (dr024 == null)
            {
                dr024 = dsIva024._IVA_024.New_IVA_024Row();
                dr024.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr024.ChiaveCustom = chiaveCustom;
                dr024.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                dr024.Sys_NumDic = int.Parse(dr024.ChiavePadre);
                dr024.AreaUpd = false;
            }

            //adesso gestisco la forzatura (espresso o automatica) del codice 02).
            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr024);
            // As in _VH, the shadow is created before the F24 fields change so that CloseShadow at
            // the end covers them.
            _objTrasferimentiEventHandler.ColorId.CreateShadow();

            // The field is converted through its string form with Calcoli.ValLong. When the result
            // is zero, the F24 fields keep their stored values. If it converts to 1500,
            // IvaPerDovuta_F24 becomes 1500 and CalcIvaPer_F24 becomes 1.
            if (Calcoli.ValLong(dr806.X806_L30Versata.ToString()) != 0)
            {
                dr024.IvaPerDovuta_F24 = Calcoli.ValLong(dr806.X806_L30Versata.ToString());
                dr024.CalcIvaPer_F24 = 1;
            }

            #endregion

            #region Forzatura

            // No _bolWriteQua check here, so a row marked changed is attached and RichH is set
            // whenever AreaUpd is true.
            if (dr024.AreaUpd)
            {
                // IVA_023 is attached together with IVA_024, and the Detached checks skip rows
                // that Load already placed in their tables.
                if (dr023.RowState == DataRowState.Detached) dsIva023._IVA_023.Add_IVA_023Row(dr023);
                if (dr024.RowState == DataRowState.Detached) dsIva024._IVA_024.Add_IVA_024Row(dr024);
                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr024.ForzaDati, dsIva024);
                _drQuadriCompilatiIva.RichH = "X";
            }
            
            #endregion

            #region Chiusura "ombra"

            // The shadow is closed and the handler removed on each normal path; there is no
            // RestoreShadow in this method.
            _objTrasferimentiEventHandler.ColorId.CloseShadow();
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr024);
            #endregion

        }
    }
}
