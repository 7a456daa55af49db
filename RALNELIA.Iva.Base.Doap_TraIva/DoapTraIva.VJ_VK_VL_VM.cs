/*
 * Four private methods of the partial DoapTraIva class copy one row of the temporary X802Dat table
 * into a section row of a persisted dataset: _VJ into 032, _VK into 026, _VL into 019 and _VM into
 * 014. Each one builds conditions with _PrepareCondition, loads through _objDsContanier, and looks
 * for the row whose custom key is the table code plus the intermediary number. If there is none,
 * it creates a detached row. The row is then registered with _objTrasferimentiEventHandler.ColorId
 * and a shadow is created before the fields are written. The row is saved, and its flag in
 * _drQuadriCompilatiIva is marked, only when both its AreaUpd and the shared _bolWriteQua are
 * true; otherwise the changes are reverted. _VL and _VM add to the stored values when strQuater
 * evaluates to 1, and replace them otherwise.
 */
using System;
using System.Data;
using Arconte = Bridator.Iva.Base.Serv_Persistenza;
using Sped = RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using System.Linq;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using Opr = Bridator.Framework.Base.Acda_Accesso;
using Ope = Bridator.Framework.Base.Acda_AccessoBase;
using System.Data.OleDb;
using Bridator.Iva.Base.Serv_Persistenza;
using Sw = Bridator.Framework.Base.Serv_Utility;
using RALNELIA.Iva.Base.Serv_PerSysTracont;
using Bridator.Framework.Base.Serv_DefBase;
using System.Windows.Forms;

using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Framework.Base.Serv_Utility;

namespace RALNELIA.Iva.Base.Doap_TraIva
{
    public partial class DoapTraIva
    {
        /// <summary>
        /// Copies the eighteen J column pairs of dr802 into the 032 section row for the given
        /// intermediary. Every J value is a plain assignment, so stored values are replaced, never
        /// summed, and this method takes no period argument. Two derived flags follow from the J7
        /// and J9 pairs, and the row reaches storage only through the write branch near the end.
        /// </summary>
        private void _VJ(short shrNumInterc, dsTmpTraIva.X802DatRow dr802)
        {
            Conditions cndConditions;
            string strFilter;
            dsTmpTraIva.X802DatDataTable x802Dat = _dsTmpTraIva.X802Dat;

            //verifico se il quadro J è esistito
            Arconte.dsIVA_032 ds032 = new Arconte.dsIVA_032();
            Arconte.dsIVA_032._IVA_032Row dr032 = null;
            DataRow[] foundRows;
            Arconte.dsIVA_032._IVA_032DataTable dt032 = ds032._IVA_032;

            // _PrepareCondition fills the condition object and the filter string for this table
            // and intermediary. Both go straight into Load, which also hands back the matching
            // rows through foundRows.
            _PrepareCondition(ds032._IVA_032.TableName, out cndConditions, out strFilter, shrNumInterc);
            ds032 = (Arconte.dsIVA_032)_objDsContanier.Load(ds032, ds032._IVA_032.TableName, cndConditions, strFilter, out foundRows, true);
            // The custom key is the table code followed by the intermediary number, left-padded
            // with zeros to four digits: for shrNumInterc 7 it is "032" + "0007" = "0320007". A
            // five-digit number such as 12345 is not cut, so it yields an eight-character key.
            string strChiaveCustom = "032" + shrNumInterc.ToString().PadLeft(4, '0');
            // When Load returns no array, dr032 stays null and a new row is built below. Find also
            // returns null when no loaded row carries exactly this key.
            if (foundRows != null)
                dr032 = (Arconte.dsIVA_032._IVA_032Row)foundRows.ToList().Find(x => x[ds032._IVA_032.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);
            if (dr032 == null)
            {
                // The new row is created detached from its table and enters ds032 only in the
                // write branch below. ChiavePadre and Sys_NumDic both come from KeyDic, and
                // int.Parse throws FormatException if KeyDic is not a whole number.
                dr032 = ds032._IVA_032.New_IVA_032Row();
                dr032.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr032.ChiaveCustom = strChiaveCustom;
                dr032.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                dr032.Sys_NumDic = int.Parse(dr032.ChiavePadre);
                // AreaUpd starts false on a new row. The write branch needs it to be true, so a
                // new row is saved only if AreaUpd has become true by the time the fields are
                // copied.
                dr032.AreaUpd = false;
            }

            // The row is registered and the shadow is created before any field is written. Each of
            // these two calls is paired at the end of the method with CloseShadow and
            // RemoveEventHandler, which run on every path.
            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr032);
            _objTrasferimentiEventHandler.ColorId.CreateShadow();
            dr032.J1c1 = OkCampoLong(dr802, x802Dat.X802_J1c1Column);
            dr032.J1c2 = OkCampoLong(dr802, x802Dat.X802_J1c2Column);
            dr032.J2c1 = OkCampoLong(dr802, x802Dat.X802_J2c1Column);
            dr032.J2c2 = OkCampoLong(dr802, x802Dat.X802_J2c2Column);
            dr032.J3c1 = OkCampoLong(dr802, x802Dat.X802_J3c1Column);
            dr032.J3c2 = OkCampoLong(dr802, x802Dat.X802_J3c2Column);
            dr032.J4c1 = OkCampoLong(dr802, x802Dat.X802_J4c1Column);
            dr032.J4c2 = OkCampoLong(dr802, x802Dat.X802_J4c2Column);
            dr032.J5c1 = OkCampoLong(dr802, x802Dat.X802_J5c1Column);
            dr032.J5c2 = OkCampoLong(dr802, x802Dat.X802_J5c2Column);
            dr032.J6c1 = OkCampoLong(dr802, x802Dat.X802_J6c1Column);
            dr032.J6c2 = OkCampoLong(dr802, x802Dat.X802_J6c2Column);
            dr032.J7c1 = OkCampoLong(dr802, x802Dat.X802_J7c1Column);
            dr032.J7c2 = OkCampoLong(dr802, x802Dat.X802_J7c2Column);
            // CalcImposta becomes 1 when either J7 value is non-zero, whatever its sign: J7c1 = -5
            // and J7c2 = 0 give 5 + 0 = 5 > 0. When both values are zero, the flag keeps whatever
            // value the loaded row already held.
            if (Math.Abs(dr032.J7c1) + Math.Abs(dr032.J7c2) > 0)
                dr032.CalcImposta = 1;
            dr032.J8c1 = OkCampoLong(dr802, x802Dat.X802_J8c1Column);
            dr032.J8c2 = OkCampoLong(dr802, x802Dat.X802_J8c2Column);
            dr032.J9c1 = OkCampoLong(dr802, x802Dat.X802_J9c1Column);
            dr032.J9c2 = OkCampoLong(dr802, x802Dat.X802_J9c2Column);
            // CalcJ9 follows the same rule, driven by the J9 pair, and it is likewise left as
            // loaded when both values are zero.
            if (Math.Abs(dr032.J9c1) + Math.Abs(dr032.J9c2) > 0)
                dr032.CalcJ9 = 1;
            dr032.J10c1 = OkCampoLong(dr802, x802Dat.X802_J10c1Column);
            dr032.J10c2 = OkCampoLong(dr802, x802Dat.X802_J10c2Column);
            dr032.J11c1 = OkCampoLong(dr802, x802Dat.X802_J11c1Column);
            dr032.J11c2 = OkCampoLong(dr802, x802Dat.X802_J11c2Column);
            dr032.J12c1 = OkCampoLong(dr802, x802Dat.X802_J12c1Column);
            dr032.J12c2 = OkCampoLong(dr802, x802Dat.X802_J12c2Column);
            dr032.J13c1 = OkCampoLong(dr802, x802Dat.X802_J13c1Column);
            dr032.J13c2 = OkCampoLong(dr802, x802Dat.X802_J13c2Column);
            dr032.J14c1 = OkCampoLong(dr802, x802Dat.X802_J14c1Column);
            dr032.J14c2 = OkCampoLong(dr802, x802Dat.X802_J14c2Column);
            dr032.J15c1 = OkCampoLong(dr802, x802Dat.X802_J15c1Column);
            dr032.J15c2 = OkCampoLong(dr802, x802Dat.X802_J15c2Column);
            dr032.J16c1 = OkCampoLong(dr802, x802Dat.X802_J16c1Column);
            dr032.J16c2 = OkCampoLong(dr802, x802Dat.X802_J16c2Column);
            dr032.J17c1 = OkCampoLong(dr802, x802Dat.X802_J17c1Column);
            dr032.J17c2 = OkCampoLong(dr802, x802Dat.X802_J17c2Column);
            dr032.J18c1 = OkCampoLong(dr802, x802Dat.X802_J18c1Column);
            dr032.J18c2 = OkCampoLong(dr802, x802Dat.X802_J18c2Column);

            // A new detached row is added to the table here, and ControllaForzaturaQuadro receives
            // the row's ForzaDati together with the whole dataset. RichJ is then marked "X" to
            // record that the section was filled.
            if (dr032.AreaUpd && _bolWriteQua)
            {
                if (dr032.RowState == DataRowState.Detached)
                    ds032._IVA_032.Add_IVA_032Row(dr032);
                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro((dr032).ForzaDati, ds032);
                _drQuadriCompilatiIva.RichJ = "X";
            }

            // When writing is off, a loaded row whose fields changed is reverted to its original
            // values by RejectChanges. A new row is still Detached here, so it is skipped, and it
            // was never added to the table.
            if (!_bolWriteQua && dr032.RowState == DataRowState.Modified)
                dr032.RejectChanges();

            // RestoreShadow runs only on the no-write path, after RejectChanges, while the shadow
            // is closed and the handler removed on both paths.
            if (!_bolWriteQua)
                _objTrasferimentiEventHandler.ColorId.RestoreShadow();
            _objTrasferimentiEventHandler.ColorId.CloseShadow();
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr032);
        }

        /// <summary>
        /// Same load-or-create, write, then save-or-revert sequence as _VJ, applied to the 026
        /// section, and a saved row marks RichK. Nothing depends on a period here: K20 and K21 are
        /// plain assignments, and every other field is passed to XmlCampoNoZero with false as its
        /// last argument.
        /// </summary>
        private void _VK(short shrNumInterc, dsTmpTraIva.X802DatRow dr802)
        {
            Conditions cndConditions;
            string strFilter;
            dsTmpTraIva.X802DatDataTable x802Dat = _dsTmpTraIva.X802Dat;

            //verifico se il quadro K è esistito
            Arconte.dsIVA_026 ds026 = new Arconte.dsIVA_026();
            Arconte.dsIVA_026._IVA_026Row dr026 = null;
            DataRow[] foundRows;
            Arconte.dsIVA_026._IVA_026DataTable dt026 = ds026._IVA_026;

            _PrepareCondition(ds026._IVA_026.TableName, out cndConditions, out strFilter, shrNumInterc);
            ds026 = (Arconte.dsIVA_026)_objDsContanier.Load(ds026, ds026._IVA_026.TableName, cndConditions, strFilter, out foundRows, true);
            // For intermediary 12 the key is "026" + "0012" = "0260012".
            string strChiaveCustom = "026" + shrNumInterc.ToString().PadLeft(4, '0');
            if (foundRows != null)
                dr026 = (Arconte.dsIVA_026._IVA_026Row)foundRows.ToList().Find(x => x[ds026._IVA_026.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);
            if (dr026 == null)
            {
                dr026 = ds026._IVA_026.New_IVA_026Row();
                dr026.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr026.ChiaveCustom = strChiaveCustom;
                dr026.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                dr026.Sys_NumDic = int.Parse(dr026.ChiavePadre);
                dr026.AreaUpd = false;
            }

            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr026);
            _objTrasferimentiEventHandler.ColorId.CreateShadow();
            // The partita IVA field is passed on only when the source holds a non-blank character.
            // A null, empty or whitespace-only source leaves the stored K1ParIva as loaded, while
            // the other K1 fields below are passed unconditionally.
            if (!string.IsNullOrWhiteSpace(dr802.X802_K1ParIva))
                XmlCampoNoZero(dr026, ds026._IVA_026.K1ParIvaColumn.ColumnName, OkCampoString(dr802, x802Dat.X802_K1ParIvaColumn), false);
            XmlCampoNoZero(dr026, ds026._IVA_026.K1MeseColumn.ColumnName, OkCampoString(dr802, x802Dat.X802_K1MeseColumn), false);
            XmlCampoNoZero(dr026, ds026._IVA_026.K1DenomColumn.ColumnName, OkCampoString(dr802, x802Dat.X802_K1DenomColumn), false);
            XmlCampoNoZero(dr026, ds026._IVA_026.K1OpStraColumn.ColumnName, OkCampoString(dr802, x802Dat.X802_K1OpStraColumn), false);
            // K20 and K21 bypass XmlCampoNoZero and take the OkCampoLong result directly.
            dr026.K20 = OkCampoLong(dr802, x802Dat.X802_K20Column);
            dr026.K21 = OkCampoLong(dr802, x802Dat.X802_K21Column);
            XmlCampoNoZero(dr026, ds026._IVA_026.K25Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_K25Column), false);
            XmlCampoNoZero(dr026, ds026._IVA_026.K26Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_K26Column), false);
            XmlCampoNoZero(dr026, ds026._IVA_026.K27Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_K27Column), false);
            XmlCampoNoZero(dr026, ds026._IVA_026.K28Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_K28Column), false);
            XmlCampoNoZero(dr026, ds026._IVA_026.K30Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_K30Column), false);
            XmlCampoNoZero(dr026, ds026._IVA_026.K31Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_K31Column), false);
            XmlCampoNoZero(dr026, ds026._IVA_026.K32Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_K32Column), false);
            XmlCampoNoZero(dr026, ds026._IVA_026.K33Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_K33Column), false);
            XmlCampoNoZero(dr026, ds026._IVA_026.K34Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_K34Column), false);
            XmlCampoNoZero(dr026, ds026._IVA_026.K35Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_K35Column), false);
            XmlCampoNoZero(dr026, ds026._IVA_026.K36Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_K36Column), false);

            if (dr026.AreaUpd && _bolWriteQua)
            {
                if (dr026.RowState == DataRowState.Detached)
                    ds026._IVA_026.Add_IVA_026Row(dr026);
                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro((dr026).ForzaDati, ds026);
                // Marks RichK "X" only on the saving path.
                _drQuadriCompilatiIva.RichK = "X";
            }

            if (!_bolWriteQua && dr026.RowState == DataRowState.Modified)
                dr026.RejectChanges();

            if (!_bolWriteQua)
                _objTrasferimentiEventHandler.ColorId.RestoreShadow();
            _objTrasferimentiEventHandler.ColorId.CloseShadow();
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr026);
        }

        /// <summary>
        /// Fills the 019 section and, unlike _VJ and _VK, reads strQuater, strPar3 and
        /// bolFlagconversione. When strQuater evaluates to 1, L9Altro and the L20–L40 fields are
        /// added to the loaded values, so repeated calls for the same intermediary add up; for any
        /// other value they are replaced. The X2 and X4 fields, the beni ammortizzabili fields, R3
        /// and R4 are always replaced, and a saved row marks RichL.
        /// </summary>
        private void _VL(string strQuater, short shrNumInterc, dsTmpTraIva.X802DatRow dr802, string strPar3, bool bolFlagconversione)
        {
            Conditions cndConditions;
            string strFilter;
            dsTmpTraIva.X802DatDataTable x802Dat = _dsTmpTraIva.X802Dat;

            //verifico se il quadro L è esistito
            Arconte.dsIVA_019 ds019 = new Arconte.dsIVA_019();
            Arconte.dsIVA_019._IVA_019Row dr019 = null;
            DataRow[] foundRows;
            Arconte.dsIVA_019._IVA_019DataTable dt019 = ds019._IVA_019;

            _PrepareCondition(ds019._IVA_019.TableName, out cndConditions, out strFilter, shrNumInterc);
            ds019 = (Arconte.dsIVA_019)_objDsContanier.Load(ds019, ds019._IVA_019.TableName, cndConditions, strFilter, out foundRows, true);
            string strChiaveCustom = "019" + shrNumInterc.ToString().PadLeft(4, '0');
            if (foundRows != null)
                dr019 = (Arconte.dsIVA_019._IVA_019Row)foundRows.ToList().Find(x => x[ds019._IVA_019.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);
            if (dr019 == null)
            {
                dr019 = ds019._IVA_019.New_IVA_019Row();
                dr019.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr019.ChiaveCustom = strChiaveCustom;
                dr019.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                dr019.Sys_NumDic = int.Parse(dr019.ChiavePadre);
                dr019.AreaUpd = false;
            }

            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr019);
            _objTrasferimentiEventHandler.ColorId.CreateShadow();
            // L8_DaIvaAnnoPrec is written only when strPar3 is exactly "1" and the conversion flag
            // is false. In every other case the stored value is kept.
            if (strPar3 == "1" && !bolFlagconversione)
                dr019.L8_DaIvaAnnoPrec = OkCampoLong(dr802, x802Dat.X802_L8Column);
            // With a stored L9Altro of 100 and a source of 40, the result is 140 when strQuater
            // evaluates to 1 and 40 for any other value.
            if (Sped.Calcoli.ValShort(strQuater) == 1) //primo quadrimestre, è da sommare
                dr019.L9Altro += OkCampoLong(dr802, x802Dat.X802_L9AltroColumn);
            else  //da assegnare
                dr019.L9Altro = OkCampoLong(dr802, x802Dat.X802_L9AltroColumn);
            
            // ValShort is evaluated again on the same strQuater, so this branch always matches the
            // L9Altro choice above. In this branch XmlCampoNoZero gets true for L24, L26, L29 and
            // L40, while the else branch passes false for the same four fields.
            if (Sped.Calcoli.ValShort(strQuater) == 1)
            {
                dr019.L20 += OkCampoLong(dr802, x802Dat.X802_L20Column);
                dr019.L22 += OkCampoLong(dr802, x802Dat.X802_L22Column);
                dr019.L23 += OkCampoLong(dr802, x802Dat.X802_L23Column);

                XmlCampoNoZero(dr019, ds019._IVA_019.L24Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_L24Column), true);
                XmlCampoNoZero(dr019, ds019._IVA_019.L26Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_L26Column), true);
                dr019.L27 += OkCampoLong(dr802, x802Dat.X802_L27Column);
                dr019.L28 += OkCampoLong(dr802, x802Dat.X802_L28Column);
                XmlCampoNoZero(dr019, ds019._IVA_019.L29Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_L29Column), true);

                dr019.L34 += OkCampoLong(dr802, x802Dat.X802_L34Column);
                dr019.L35 += OkCampoLong(dr802, x802Dat.X802_L35Column);
                XmlCampoNoZero(dr019, ds019._IVA_019.L40Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_L40Column), true);
            }
            else
            {
                // Here every L field is replaced by the source value, so anything stored earlier
                // is lost.
                dr019.L20 = OkCampoLong(dr802, x802Dat.X802_L20Column);
                dr019.L22 = OkCampoLong(dr802, x802Dat.X802_L22Column);
                dr019.L23 = OkCampoLong(dr802, x802Dat.X802_L23Column);

                XmlCampoNoZero(dr019, ds019._IVA_019.L24Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_L24Column), false);
                XmlCampoNoZero(dr019, ds019._IVA_019.L26Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_L26Column), false);
                dr019.L27 = OkCampoLong(dr802, x802Dat.X802_L27Column);
                dr019.L28 = OkCampoLong(dr802, x802Dat.X802_L28Column);
                XmlCampoNoZero(dr019, ds019._IVA_019.L29Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_L29Column), false);

                dr019.L34 = OkCampoLong(dr802, x802Dat.X802_L34Column);
                dr019.L35 = OkCampoLong(dr802, x802Dat.X802_L35Column);
                XmlCampoNoZero(dr019, ds019._IVA_019.L40Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_L40Column), false);
            }

            // From here on, the fields are the same whatever the period. X2DiCui, NoCreIva,
            // AcqBeniAmm and AcqBeniAmmImp are plain assignments, and X4ContrAmm, X4EsoneroGara
            // and X4Causale are read through OkCampoShort rather than OkCampoLong.
            dr019.X2DiCui = OkCampoLong(dr802, x802Dat.X802_X2DiCuiColumn);
            XmlCampoNoZero(dr019, ds019._IVA_019.X4ContrAmmColumn.ColumnName, OkCampoShort(dr802, x802Dat.X802_X4ContrAmmColumn), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.X4ImpArt17ter_daContColumn.ColumnName, OkCampoLong(dr802, x802Dat.X802_X4ImpArt17ter_daContColumn), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.X4EsoneroGaraColumn.ColumnName, OkCampoShort(dr802, x802Dat.X802_X4EsoneroGaraColumn), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.X4AttSocColumn.ColumnName, OkCampoString(dr802, x802Dat.X802_X4AttSocColumn), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.X4InterpelloColumn.ColumnName, OkCampoString(dr802, x802Dat.X802_X4InterpelloColumn), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.X4FirmaColumn.ColumnName, OkCampoString(dr802, x802Dat.X802_X4FirmaColumn), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.X4aColumn.ColumnName, OkCampoString(dr802, x802Dat.X802_X4aColumn), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.X4bColumn.ColumnName, OkCampoString(dr802, x802Dat.X802_X4bColumn), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.X4cColumn.ColumnName, OkCampoString(dr802, x802Dat.X802_X4cColumn), false);
            dr019.NoCreIva = OkCampoString(dr802, x802Dat.X802_NoCreIvaColumn);
            XmlCampoNoZero(dr019, ds019._IVA_019.X4Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_X4Column), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.X4DiCuiColumn.ColumnName, OkCampoLong(dr802, x802Dat.X802_X4DiCuiColumn), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.X4CausaleColumn.ColumnName, OkCampoShort(dr802, x802Dat.X802_X4CausaleColumn), false);
            dr019.AcqBeniAmm = OkCampoLong(dr802, x802Dat.X802_AcqBeniAmmColumn);
            // FlagAcqBeniAmm becomes 1 for any non-zero AcqBeniAmm, negative amounts included. A
            // zero amount leaves the flag as loaded.
            if (dr019.AcqBeniAmm != 0)
                dr019.FlagAcqBeniAmm = 1;
            dr019.AcqBeniAmmImp = OkCampoLong(dr802, x802Dat.X802_AcqBeniAmmImpColumn);
            XmlCampoNoZero(dr019, ds019._IVA_019.CesBeniAmmImpColumn.ColumnName, OkCampoLong(dr802, x802Dat.X802_CesBeniAmmImpColumn), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.OpEffNormaArt17Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_OpEffNormaArt17Column), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.ImpBeniAmmAnnuaColumn.ColumnName, OkCampoLong(dr802, x802Dat.X802_ImpBeniAmmAnnuaColumn), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.ImpBeniAmmPrecColumn.ColumnName, OkCampoLong(dr802, x802Dat.X802_ImpBeniAmmPrecColumn), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.ImpBeniStudiColumn.ColumnName, OkCampoLong(dr802, x802Dat.X802_ImpBeniStudiColumn), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.OpNoSoggEsteroColumn.ColumnName, OkCampoLong(dr802, x802Dat.X802_OpNoSoggEsteroColumn), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.IvaOpNoImpPrecColumn.ColumnName, OkCampoLong(dr802, x802Dat.X802_IvaOpNoImpPrecColumn), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.R3Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_R3Column), false);
            XmlCampoNoZero(dr019, ds019._IVA_019.R4Column.ColumnName, OkCampoLong(dr802, x802Dat.X802_R4Column), false);

            // A saved row marks RichL "X", using the same add-then-check order as the other
            // sections.
            if (dr019.AreaUpd && _bolWriteQua)
            {
                if (dr019.RowState == DataRowState.Detached)
                    ds019._IVA_019.Add_IVA_019Row(dr019);
                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro((dr019).ForzaDati, ds019);
                _drQuadriCompilatiIva.RichL = "X";
            }

            // When writing is off, the L values added or assigned above are reverted along with
            // the rest of a loaded, modified row.
            if (!_bolWriteQua && dr019.RowState == DataRowState.Modified)
                dr019.RejectChanges();

            if (!_bolWriteQua)
                _objTrasferimentiEventHandler.ColorId.RestoreShadow();
            _objTrasferimentiEventHandler.ColorId.CloseShadow();
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr019);
        }

        /// <summary>
        /// Fills the twelve VM fields of the 014 section. It follows the same strQuater rule as the
        /// L section: with a result of 1 each value is added to the loaded row, for example a
        /// stored VM1 of 250 plus a source of 50 gives 300; with any other result the source
        /// replaces the stored value. A saved row marks RichVM.
        /// </summary>
        private void _VM(string strQuater, short shrNumInterc, dsTmpTraIva.X802DatRow dr802)
        {
            Conditions cndConditions;
            string strFilter;
            dsTmpTraIva.X802DatDataTable x802Dat = _dsTmpTraIva.X802Dat;

            //verifico se il quadro VM è esistito
            Arconte.dsIVA_014 ds014 = new Arconte.dsIVA_014();
            Arconte.dsIVA_014._IVA_014Row dr014 = null;
            DataRow[] foundRows;
            Arconte.dsIVA_014._IVA_014DataTable dt014 = ds014._IVA_014;

            _PrepareCondition(ds014._IVA_014.TableName, out cndConditions, out strFilter, shrNumInterc);
            ds014 = (Arconte.dsIVA_014)_objDsContanier.Load(ds014, ds014._IVA_014.TableName, cndConditions, strFilter, out foundRows, true);
            string strChiaveCustom = "014" + shrNumInterc.ToString().PadLeft(4, '0');
            if (foundRows != null)
                dr014 = (Arconte.dsIVA_014._IVA_014Row)foundRows.ToList().Find(x => x[ds014._IVA_014.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);
            if (dr014 == null)
            {
                dr014 = ds014._IVA_014.New_IVA_014Row();
                dr014.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr014.ChiaveCustom = strChiaveCustom;
                dr014.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                dr014.Sys_NumDic = int.Parse(dr014.ChiavePadre);
                dr014.AreaUpd = false;
            }

            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr014);
            _objTrasferimentiEventHandler.ColorId.CreateShadow();

            // Only a ValShort result of exactly 1 selects accumulation, and every other result
            // selects plain assignment.
            if (Sped.Calcoli.ValShort(strQuater) == 1)  //verifico se il file può avere i valori solo del primo quadrimestre
            {
                dr014.VM1 += OkCampoLong(dr802, x802Dat.X802_VM1Column);
                dr014.VM2 += OkCampoLong(dr802, x802Dat.X802_VM2Column);
                dr014.VM3 += OkCampoLong(dr802, x802Dat.X802_VM3Column);
                dr014.VM4 += OkCampoLong(dr802, x802Dat.X802_VM4Column);
                dr014.VM5 += OkCampoLong(dr802, x802Dat.X802_VM5Column);
                dr014.VM6 += OkCampoLong(dr802, x802Dat.X802_VM6Column);
                dr014.VM7 += OkCampoLong(dr802, x802Dat.X802_VM7Column);
                dr014.VM8 += OkCampoLong(dr802, x802Dat.X802_VM8Column);
                dr014.VM9 += OkCampoLong(dr802, x802Dat.X802_VM9Column);
                dr014.VM10 += OkCampoLong(dr802, x802Dat.X802_VM10Column);
                dr014.VM11 += OkCampoLong(dr802, x802Dat.X802_VM11Column);
                dr014.VM12 += OkCampoLong(dr802, x802Dat.X802_VM12Column);

            }

            else
            {
                dr014.VM1 = OkCampoLong(dr802, x802Dat.X802_VM1Column);
                dr014.VM2 = OkCampoLong(dr802, x802Dat.X802_VM2Column);
                dr014.VM3 = OkCampoLong(dr802, x802Dat.X802_VM3Column);
                dr014.VM4 = OkCampoLong(dr802, x802Dat.X802_VM4Column);
                dr014.VM5 = OkCampoLong(dr802, x802Dat.X802_VM5Column);
                dr014.VM6 = OkCampoLong(dr802, x802Dat.X802_VM6Column);
                dr014.VM7 = OkCampoLong(dr802, x802Dat.X802_VM7Column);
                dr014.VM8 = OkCampoLong(dr802, x802Dat.X802_VM8Column);
                dr014.VM9 = OkCampoLong(dr802, x802Dat.X802_VM9Column);
                dr014.VM10 = OkCampoLong(dr802, x802Dat.X802_VM10Column);
                dr014.VM11 = OkCampoLong(dr802, x802Dat.X802_VM11Column);
                dr014.VM12 = OkCampoLong(dr802, x802Dat.X802_VM12Column);
            }
                       
            // The saving path adds a detached row, checks forcing on the whole dataset and sets
            // RichVM.
            if (dr014.AreaUpd && _bolWriteQua)
            {
                if (dr014.RowState == DataRowState.Detached)
                    ds014._IVA_014.Add_IVA_014Row(dr014);
                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro((dr014).ForzaDati, ds014);
                _drQuadriCompilatiIva.RichVM = "X";
            }

            // On the no-write path, a loaded row with summed or replaced VM values goes back to
            // its original values before the shadow is restored.
            if (!_bolWriteQua && dr014.RowState == DataRowState.Modified)
                dr014.RejectChanges();

            if (!_bolWriteQua)
                _objTrasferimentiEventHandler.ColorId.RestoreShadow();
            _objTrasferimentiEventHandler.ColorId.CloseShadow();
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr014);
        }
    }
}
