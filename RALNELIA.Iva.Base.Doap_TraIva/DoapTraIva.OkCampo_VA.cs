/*
 * Copies values from a temporary source row of the X802Dat table into IVA table rows, converting
 * each field and checking it against a per-column validity mask before it is written. _VA loads or
 * creates the IVA_011 row for a given number and attaches it to the ColorId event handler with a
 * shadow copy. It then fills the row's fields and either adds the row or rolls it back, depending
 * on the shared _bolWriteQua flag, which _OkCampo clears when a field is not valid for the source
 * row's X802_TipoAtt. Helpers build load conditions, delete stored rows for a code, set flags on
 * _drQuadriCompilatiIva, list the table codes with a custom key, and write fields while suspending
 * the ColorId handler for zero or blank values.
 */
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using System.Linq;
using System;
using System.Data;
using Rac = Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework.Base.Serv_DefBase;
using RALNELIA.Iva.Base.Serv_PerSysTracont;
using Bridator.Iva.Base.Serv_Persistenza;
using Bridator.Framework.Base.Acda_AccessoBase;

namespace RALNELIA.Iva.Base.Doap_TraIva
{
    public partial class DoapTraIva
    {
        #region private method

        /// <summary>
        /// Reads the column's value from the row and returns it converted toward the target type
        /// objTypeWR, or a blank or zero placeholder. Conversion runs first and the validity mask
        /// check second. An empty or null value returns early, so it never reaches the check and
        /// never clears _bolWriteQua. drRD must be a dsTmpTraIva.X802DatRow, because X802_TipoAtt
        /// is read through a cast to that type.
        /// </summary>
        private object _OkCampo(TypeCode objTypeWR, DataRow drRD, DataColumn dcRD)
        {
            var name = dcRD.ColumnName;
            var value = drRD[name];
            // The declared type of the source column, not the runtime type of the value, picks the
            // branch below, so a DBNull in a String column is handled by the String branch.
            var objTypeRD = Type.GetTypeCode(dcRD.DataType);
            #region Trim e blank
            switch (objTypeRD)
            {
                case TypeCode.String:
                    // Text going to a numeric or boolean target is trimmed and parsed by the
                    // Calcoli helpers. Other targets keep the original untrimmed text, so " AB "
                    // going to a String target is returned as " AB ".
                    switch (objTypeWR)
                    {
                        case TypeCode.Int16:
                            value = Calcoli.ValShort(value.ToString().Trim());
                            break;
                        case TypeCode.Int32:
                            value = Calcoli.ValInt(value.ToString().Trim());
                            break;
                        case TypeCode.Int64:
                            value = Calcoli.ValLong(value.ToString().Trim());
                            break;
                        case TypeCode.Decimal:
                            value = Calcoli.Val(value.ToString().Trim());
                            break;
                        case TypeCode.Boolean:
                            value = Calcoli.ValBool(value.ToString().Trim());
                            break;
                    }
                    // The test uses the value after any parsing above. Blank or whitespace-only
                    // text, or DBNull (whose ToString is empty), going to a String target returns
                    // "" here without reaching the validity check.
                    if (value.ToString().Trim() == "")
                        return "";
                    break;
                case TypeCode.Int16:
                case TypeCode.Int32:
                case TypeCode.Int64:
                case TypeCode.Decimal:
                    // A null numeric source returns int 0 for every target type, before the
                    // Decimal conversion and the validity check.
                    if (value == DBNull.Value)
                        return 0;
                    break;
                case TypeCode.Boolean:
                    // The value is cast to bool before Tracont.OkBarr maps it, so a DBNull in a
                    // Boolean column throws InvalidCastException. An empty mapped result returns
                    // "".
                    value = Tracont.OkBarr((bool)value);
                    if (value.ToString() == "")
                        return "";
                    break;
                // DBNull's ToString is empty, so a null date returns "" before the cast. Any other
                // date is turned into a string by Tracont.DateTimeToString.
                case TypeCode.DateTime:
                    if (value.ToString() == "")
                        return "";
                    value = Tracont.DateTimeToString((DateTime)value);
                    break;
            }
            #endregion Trim e blank

            // A Decimal source going to an integer target is converted with Convert, which rounds
            // to the nearest integer with ties to even: 2.5 gives 2 and 3.5 gives 4. Values
            // outside the target range throw OverflowException. Other targets keep the decimal.
            if (objTypeRD == TypeCode.Decimal)
            {
                if (objTypeWR != objTypeRD)
                {
                    switch (objTypeWR)
                    {
                        case TypeCode.Int16:
                            value = Convert.ToInt16(value);
                            break;
                        case TypeCode.Int32:
                            value = Convert.ToInt32(value);
                            break;
                        case TypeCode.Int64:
                            value = Convert.ToInt64(value);
                            break;
                    }
                }
            }

            // Every column passed in must carry an ExtTipoValidita extended property holding a bit
            // mask that is tested against X802_TipoAtt below. A missing property makes ToString
            // run on null and throw.
            int intTipoValidita = Calcoli.ValShort(dcRD.ExtendedProperties["ExtTipoValidita"].ToString());
            bool bolNonValido = false;
            // X802_TipoAtt values 0 to 4 select bits 1, 2, 4, 8 and 16 of the mask. For example,
            // mask 5 (bits 1 and 4) accepts types 0 and 2 and rejects type 1. Any type outside 0
            // to 4 is always rejected.
            switch (Calcoli.ValShort(((dsTmpTraIva.X802DatRow)drRD).X802_TipoAtt.ToString()))
            {
                case 0:
                    if ((intTipoValidita & 1) == 0)
                        bolNonValido = true;
                    break;
                case 1:
                    if ((intTipoValidita & 2) == 0)
                        bolNonValido = true;
                    break;
                case 2:
                    if ((intTipoValidita & 4) == 0)
                        bolNonValido = true;
                    break;
                case 3:
                    if ((intTipoValidita & 8) == 0)
                        bolNonValido = true;
                    break;
                case 4:
                    if ((intTipoValidita & 16) == 0)
                        bolNonValido = true;
                    break;
                default:
                    bolNonValido = true;
                    break;
            }

            // A rejected value clears the shared _bolWriteQua flag, and nothing in this method
            // sets it back. The value becomes "" for Boolean, DateTime and String targets or 0 for
            // numeric ones; other targets keep the converted value.
            if (bolNonValido)
            {
                _bolWriteQua = false;
                switch (objTypeWR)
                {
                    case TypeCode.Boolean:
                    case TypeCode.DateTime:
                    case TypeCode.String:
                        value = "";
                        break;
                    case TypeCode.Int16:
                    case TypeCode.Int32:
                    case TypeCode.Int64:
                    case TypeCode.Decimal:
                        value = 0;
                        break;
                }
            }

            return value;
        }

        /// <summary>
        /// Builds a Conditions set, and an equivalent filter string, selecting rows whose
        /// ChiavePadre and Sys_NumArc match _drAnagragraficaIva. shrNumInter does not narrow the
        /// selection, and _VA picks the numbered row from the results itself.
        /// </summary>
        private void _PrepareCondition(string strTableName, out Conditions objConditions, out string strQuery4Ds, short shrNumInter = 0)
        {
            string strChiaveCustom = shrNumInter.ToString().PadLeft(4, '0');
            // strTableName must contain an underscore followed by at least three characters, or
            // Split or Substring throws.
            string strChiaveCustomNoZero = strTableName.Split('_')[1].Substring(0, 3) + strChiaveCustom;

            objConditions = new Conditions();
            objConditions.AddNewCondition("", strTableName, "ChiavePadre", " = ", _drAnagragraficaIva.KeyDic);
            objConditions.AddNewCondition("AND", strTableName, "Sys_NumArc", " = ", _drAnagragraficaIva.Sys_NumArc);
            // The filter text repeats the same two conditions with the values in single quotes, so
            // both forms select the same rows.
            strQuery4Ds = string.Format("ChiavePadre='{0}' AND Sys_NumArc='{1}'", _drAnagragraficaIva.KeyDic, _drAnagragraficaIva.Sys_NumArc);
        }

        /// <summary>
        /// Works like _PrepareCondition but matches ChiavePadreDic instead of ChiavePadre. The
        /// prefix comes from the parent name strTabPadre, which must therefore contain an
        /// underscore followed by three characters.
        /// </summary>
        private void _PrepareConditionSon(string strTableName, string strTabPadre, out Conditions objConditions, out string strQuery4Ds, short shrNumInter = 0)
        {
            string strChiaveCustom = shrNumInter.ToString().PadLeft(4, '0');
            string strChiaveCustomNoZero = strTabPadre.Split('_')[1].Substring(0, 3) + strChiaveCustom;

            objConditions = new Conditions();
            objConditions.AddNewCondition("", strTableName, "ChiavePadreDic", " = ", _drAnagragraficaIva.KeyDic);
            objConditions.AddNewCondition("AND", strTableName, "Sys_NumArc", " = ", _drAnagragraficaIva.Sys_NumArc);
            strQuery4Ds = string.Format("ChiavePadreDic='{0}' AND Sys_NumArc='{1}'", _drAnagragraficaIva.KeyDic, _drAnagragraficaIva.Sys_NumArc);
        }

        /// <summary>
        /// Derives Ricalcolo and PronSta from X802_PronSta. "X" gives Ricalcolo "P"; "T" blanks
        /// PronSta and gives "P". "M" blanks PronSta and gives "P" only when PronSta was "X",
        /// otherwise "X". Any other value gives "X". The comparisons are exact, so lower-case or
        /// padded codes fall to the last case.
        /// </summary>
        private void _SetQuadriCompilatiBase(dsTmpTraIva.X802DatRow dr802)
        {
            if (dr802.X802_PronSta == "X")
                _drQuadriCompilatiIva.Ricalcolo = "P";
            else if (dr802.X802_PronSta == "T")
            {
                _drQuadriCompilatiIva.PronSta = " ";
                _drQuadriCompilatiIva.Ricalcolo = "P";
            }
            else if (dr802.X802_PronSta == "M")
            {
                if (_drQuadriCompilatiIva.PronSta == "X")
                {
                    _drQuadriCompilatiIva.PronSta = " ";
                    _drQuadriCompilatiIva.Ricalcolo = "P";
                }
                else
                    _drQuadriCompilatiIva.Ricalcolo = "X";
            }
            else
                _drQuadriCompilatiIva.Ricalcolo = "X";

            // Marks RichL and sets the three ChkLst_TraCont flags so that only the Yes flag is
            // "X". The current date and time are stamped before _AggDatiUltVarDich receives the
            // row.
            _drQuadriCompilatiIva.RichL = "X";
            _drQuadriCompilatiIva.ChkLst_TraContYes = "X";
            _drQuadriCompilatiIva.ChkLst_TraContNo = " ";
            _drQuadriCompilatiIva.ChkLst_TraContUnNec = " ";
            _drQuadriCompilatiIva.Var_DataContab = Calcoli.RetCurDate();
            _drQuadriCompilatiIva.Var_OraContab = Calcoli.RetCurTime();
            _AggDatiUltVarDich(_drQuadriCompilatiIva);
        }

        /// <summary>
        /// Deletes the stored rows of one table for the current KeyDic and Sys_NumArc. The code is
        /// trimmed and upper-cased, so " vp " matches "VP". Any code other than P or VP returns
        /// without touching the database.
        /// </summary>
        private void _AzzeraQua(string strQua)
        {
            Rac.SQLHelper sfh = null;
            switch (strQua.Trim().ToUpper())
            {
                case  "P":
                    // The dataset is created only to read its table name. The fixed key values are
                    // matched literally.
                    sfh = new Rac.SQLHelper(0, new dsIVA_053()._IVA_053.TableName);
                    sfh.AddConfCampoPrincValore("", "ChiavePadreDic", Rac.SQLHelper.TipoConfronto.UgualeA, _drAnagragraficaIva.KeyDic);
                    sfh.AddConfCampoPrincValore("AND ", "ChiavePadreCustom", Rac.SQLHelper.TipoConfronto.UgualeA, "0180000");
                    sfh.AddConfCampoPrincValore("AND ", "ChiaveCustom", Rac.SQLHelper.TipoConfronto.UgualeA, "053");
                    break;
                case "VP":
                    sfh = new Rac.SQLHelper(0, new dsIVA_021()._IVA_021.TableName);
                    sfh.AddConfCampoPrincValore("", "ChiavePadre", Rac.SQLHelper.TipoConfronto.UgualeA, _drAnagragraficaIva.KeyDic);
                    sfh.AddConfCampoPrincValore("AND ", "ChiaveCustom", Rac.SQLHelper.TipoConfronto.UgualeA, "0210000");
                    break;
                default:
                    return;
            }
            // Sys_NumArc is added after the switch so both branches share it. Delete is set before
            // CreateSQL so the statement is built with it.
            sfh.AddConfCampoPrincValore("AND ", "Sys_NumArc", Rac.SQLHelper.TipoConfronto.UgualeA, _drAnagragraficaIva.Sys_NumArc);
            sfh.Delete = true;
            var objCmd = new ComandiDB();
            // Both branches run against the database named on the IVA_001 table.
            objCmd.EseguiCommand(dsAnagraficaIva._IVA_001.NomeDatabase, sfh.CreateSQL());
        }

        /// <summary>
        /// Replaces the contents of colTabCustom with a fixed list of 21 three-digit codes, in the
        /// order shown. Clearing first means repeated calls add no duplicates. The list includes
        /// "011", the prefix _VA puts in the ChiaveCustom of its rows.
        /// </summary>
        private void _TablesWithCustom(TrasferimentiEventHandler.colorId objColorID)
        {
            objColorID.colTabCustom.Clear();

            objColorID.colTabCustom.Add("001");
            objColorID.colTabCustom.Add("088");
            objColorID.colTabCustom.Add("010");

            objColorID.colTabCustom.Add("011");
            objColorID.colTabCustom.Add("013");
            objColorID.colTabCustom.Add("014");
            objColorID.colTabCustom.Add("015");
            objColorID.colTabCustom.Add("016");
            objColorID.colTabCustom.Add("017");
            objColorID.colTabCustom.Add("018");
            objColorID.colTabCustom.Add("019");

            objColorID.colTabCustom.Add("022");
            objColorID.colTabCustom.Add("023");
            objColorID.colTabCustom.Add("024");
            objColorID.colTabCustom.Add("025");
            objColorID.colTabCustom.Add("026");

            objColorID.colTabCustom.Add("028");
            objColorID.colTabCustom.Add("032");
            objColorID.colTabCustom.Add("043");
            objColorID.colTabCustom.Add("053");
            objColorID.colTabCustom.Add("055");
        }

        /// <summary>
        /// Attenzione!! per usare questo metodo bisogna attivare il
        /// _objTrasferimentiEventHandler.ColorId.AddEventHandler(_dsAnagraficaIva._IVA_058);
        /// </summary>
        private void XmlCampoNoZero(DataRowBase dr, string strNomeCampo, object Value, bool bolSomma = false)
        {
            // Branches on the runtime type name of Value, so Value must not be null. When bolSomma
            // is set, the stored column must hold the same type, or the unboxing cast throws
            // InvalidCastException.
            switch (Value.GetType().ToString().ToLower())
            {
                case "system.decimal":
                    // A zero value is written with the ColorId handler suspended, so that write
                    // does not trigger the handler.
                    if ((decimal)Value == decimal.Zero)
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;

                    if (bolSomma)
                    {
                        // If a stored value exists, Value is added to it; otherwise Value is used.
                        // For example, stored 10 and Value 5 gives 15, and no stored value with
                        // Value 5 gives 5.
                        dr[strNomeCampo] = ((dr[strNomeCampo] != DBNull.Value) ? (decimal)dr[strNomeCampo] : decimal.Zero) + (decimal)Value;
                    }
                    else
                    {
                        dr[strNomeCampo] = Value;
                    }
                    break;
                case "system.int16":
                    if ((short)Value == 0)
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;

                    if (bolSomma)
                    {
                        // The Int16 sum is computed as an int and cast back to short.
                        dr[strNomeCampo] = (short)((dr[strNomeCampo] != DBNull.Value ? (short)dr[strNomeCampo] : (short)0) + (short)Value);
                    }
                    else
                    {
                        dr[strNomeCampo] = Value;
                    }
                    break;
                case "system.int32":
                    if ((int)Value == 0)
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;

                    if (bolSomma)
                    {
                        dr[strNomeCampo] = (dr[strNomeCampo] != DBNull.Value ? (int)dr[strNomeCampo] : 0) + (int)Value;
                    }
                    else
                    {
                        dr[strNomeCampo] = Value;
                    }
                    break;
                case "system.int64":
                    if ((long)Value == 0)
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;

                    if (bolSomma)
                    {
                        dr[strNomeCampo] = (dr[strNomeCampo] != DBNull.Value ? (long)dr[strNomeCampo] : 0L) + (long)Value;
                    }
                    else
                    {
                        dr[strNomeCampo] = Value;
                    }
                    break;
                // Strings ignore bolSomma and always overwrite. Null, empty or whitespace text is
                // written with the handler suspended.
                case "system.string":
                    if (string.IsNullOrWhiteSpace((string)Value))
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;

                    dr[strNomeCampo] = Value;
                    break;
                // Values of any other type are written with the handler left active, even when
                // they are default values.
                default:
                    dr[strNomeCampo] = Value;
                    break;
            }
            // The flag is reset to false after every write, whatever its value was before the
            // call.
            _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
        }

        #endregion private method

        /// <summary>
        /// Transfers dr802 into the IVA_011 row whose ChiaveCustom is "011" plus shrNumInterc
        /// padded to four digits, so 3 gives "0110003". When strQuater parses to 1, several amounts
        /// are added to the stored ones instead of replacing them. The row is kept only if its
        /// AreaUpd is set and no field failed validity; otherwise its changes are undone.
        /// </summary>
        private void _VA (string strQuater, short shrNumInterc, dsTmpTraIva.X802DatRow dr802)
        {
            var dt802 = _dsTmpTraIva.X802Dat;

            var dsIVA_011 = new dsIVA_011();
            dsIVA_011._IVA_011Row dr011 = null;

            Conditions objConditions;
            string strFilter;
            _PrepareCondition(dsIVA_011._IVA_011.TableName, out objConditions, out strFilter, shrNumInterc);
            // Both the conditions and the filter are passed in. The null-conditional test below
            // treats a null rows the same as an empty one.
            dsIVA_011 = (dsIVA_011)_objDsContanier.Load(dsIVA_011, dsIVA_011._IVA_011.TableName, objConditions, strFilter, out var rows, true);
            string strChiaveCustom = "011" + shrNumInterc.ToString().PadLeft(4, '0');

            // The loaded rows cover every number for this declaration and archive, so the row is
            // picked by its ChiaveCustom. No match leaves dr011 null.
            if (rows?.Length > 0) dr011 = (dsIVA_011._IVA_011Row)rows.ToList().Find(x => x[dsIVA_011._IVA_011.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);

            if (dr011 == null)
            {
                // A new row stays detached and is added to its table only at the end, if it is
                // written. Sys_NumDic is parsed from KeyDic, which must be an integer string, or
                // int.Parse throws FormatException.
                dr011 = dsIVA_011._IVA_011.New_IVA_011Row();
                dr011.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr011.ChiaveCustom = strChiaveCustom;
                dr011.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                dr011.Sys_NumDic = int.Parse(dr011.ChiavePadre);
                dr011.AreaUpd = false;
            }
            // ADD
            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr011);
            _objTrasferimentiEventHandler.ColorId.CreateShadow();
            // The first group of fields is written only for a new row or when X802_BarAna is set;
            // otherwise an existing row keeps its stored values.
            if (dr802.X802_BarAna || dr011.RowState == DataRowState.Detached)
            {
                dr011.A1ParIva = OkCampoString(dr802, dt802.X802_A1ParIvaColumn);
                dr011.DataFus = OkCampoString(dr802, dt802.X802_DataFusColumn);
                dr011.A1Bar = OkCampoString(dr802, dt802.X802_A1BarColumn);
                dr011.A1Bar2 = OkCampoString(dr802, dt802.X802_A1Bar2Column);
                XmlCampoNoZero(dr011, dsIVA_011._IVA_011.A1CredColumn.ColumnName, OkCampoLong(dr802, dt802.X802_A1CredColumn), false);
                dr011.A1ParIva2 = OkCampoString(dr802, dt802.X802_A1ParIva2Column);
            }
            // These two fields are overwritten only when the trimmed source text is non-empty, so
            // blank input keeps the stored value.
            if (!string.IsNullOrEmpty(dr802.X802_A2Codifica.Trim())) dr011.A2Codifica = OkCampoString(dr802, dt802.X802_A2CodificaColumn);
            if (!string.IsNullOrEmpty(dr802.X802_A2DesAtt.Trim())) dr011.A2DesAtt = OkCampoString(dr802, dt802.X802_A2DesAttColumn);
            dr011.A3 = OkCampoString(dr802, dt802.X802_A3Column);
            dr011.A4c1 = OkCampoString(dr802, dt802.X802_A4c1Column);
            dr011.A4c2 = OkCampoString(dr802, dt802.X802_A4c2Column);
            dr011.A4ParIva = OkCampoString(dr802, dt802.X802_A4ParIvaColumn);
            dr011.A5Acqc1 = OkCampoLong(dr802, dt802.X802_A5Acqc1Column);
            dr011.A5Acqc2 = OkCampoLong(dr802, dt802.X802_A5Acqc2Column);
            dr011.A5Serc1 = OkCampoLong(dr802, dt802.X802_A5Serc1Column);
            dr011.A5Serc2 = OkCampoLong(dr802, dt802.X802_A5Serc2Column);
            XmlCampoNoZero(dr011, dsIVA_011._IVA_011.A10Column.ColumnName, OkCampoShort(dr802, dt802.X802_A10Column), false);
            dr011.A11 = OkCampoString(dr802, dt802.X802_A11Column);
            // Variazione su questi campi
            XmlCampoNoZero(dr011, dsIVA_011._IVA_011.A12AnnoColumn.ColumnName, OkCampoString(dr802, dt802.X802_A12AnnoColumn), false);
            XmlCampoNoZero(dr011, dsIVA_011._IVA_011.A12ImpColumn.ColumnName, OkCampoLong(dr802, dt802.X802_A12ImpColumn), false);
            // With strQuater 1 the amount accumulates: stored 100 and source 40 give 140. Any
            // other strQuater replaces the stored value, giving 40.
            if (Calcoli.ValShort(strQuater) == 1)
                dr011.A13 = dr011.A13 + OkCampoLong(dr802, dt802.X802_A13Column);
            else
                dr011.A13 = OkCampoLong(dr802, dt802.X802_A13Column);
            dr011.A14Bar = OkCampoString(dr802, dt802.X802_A14BarColumn);
            dr011.AttPrev = OkCampoString(dr802, dt802.X802_AttPrevColumn);
            dr011.F24_Studi = OkCampoLong(dr802, dt802.X802_F24_StudiColumn);
            dr011.F32_Studi = OkCampoLong(dr802, dt802.X802_F32_StudiColumn);
            dr011.F25_Studi_c1 = OkCampoLong(dr802, dt802.X802_F25_Studi_c1Column);
            dr011.F25_Studi_c2 = OkCampoLong(dr802, dt802.X802_F25_Studi_c2Column);
            dr011.F25_Studi_c3 = OkCampoLong(dr802, dt802.X802_F25_Studi_c3Column);
            dr011.F26_Studi = OkCampoLong(dr802, dt802.X802_F26_StudiColumn);
            dr011.F27_Studi = OkCampoLong(dr802, dt802.X802_F27_StudiColumn);
            dr011.F35_StudiA = OkCampoLong(dr802, dt802.X802_F35_StudiAColumn);
            dr011.BarNoVG = OkCampoString(dr802, dt802.X802_BarNoVGColumn);

            // The A15 and Ac3 handling runs only when FisDiv on _drAnagragraficaIva is non-zero.
            if (_drAnagragraficaIva.FisDiv != 0)
            {
                bool bolA3OBlank = false;

                // bolA3OBlank becomes true when X802_A_TipoTras or any of the Ac3 source fields is
                // non-zero.
                if (Calcoli.ValShort(dr802.X802_A_TipoTras) != 0) bolA3OBlank = true;
                if (Calcoli.ValShort(dr802.X802_Ac3_GG) != 0) bolA3OBlank = true;
                if (dr802.X802_Ac3_Beni != 0) bolA3OBlank = true;
                if (dr802.X802_Ac3_Imm != 0) bolA3OBlank = true;
                if (dr802.X802_Ac3_ImmA10 != 0) bolA3OBlank = true;
                if (dr802.X802_Ac3_ImmAb != 0) bolA3OBlank = true;
                if (dr802.X802_Ac3_Altre != 0) bolA3OBlank = true;
                if (dr802.X802_Ac3_Comuni != 0) bolA3OBlank = true;
                if (dr802.X802_Ac3_Ricavi != 0) bolA3OBlank = true;
                if (dr802.X802_Ac3_IncRim != 0) bolA3OBlank = true;
                if (dr802.X802_Ac3_Prov != 0) bolA3OBlank = true;

                // CalcA15 is set to 1 and A15 is written only when all those fields are zero and
                // X802_A15 is non-zero.
                if (!bolA3OBlank)
                {
                    // Se siamo bloccati non scrivo il flag ma imposto A15
                    if (Calcoli.ValShort(dr802.X802_A15.ToString()) != 0)
                    {
                        dr011.CalcA15 = 1;
                        XmlCampoNoZero(dr011, dsIVA_011._IVA_011.A15Column.ColumnName, OkCampoShort(dr802, dt802.X802_A15Column), false);
                    }
                }

                // se il flag e' a zero, e non siamo bloccati i dati vanno trattati per scrivere il flag
                if (shrNumInterc == 0)
                {
                    // The Ac3 fields are copied only for number 0, with X802_A15 zero and
                    // X802_A_TipoTras equal to 1. Ac3_GG is always replaced, while the amounts
                    // follow the same strQuater rule as A13.
                    if (Calcoli.ValShort(dr802.X802_A15.ToString()) == 0)
                    {
                        if (Calcoli.ValShort(dr802.X802_A_TipoTras) == 1)
                        {
                            dr011.Ac3_GG = OkCampoShort(dr802, dt802.X802_Ac3_GGColumn);
                            if (Calcoli.ValShort(strQuater) == 1)
                            {
                                dr011.Ac3_Beni = dr011.Ac3_Beni + OkCampoLong(dr802, dt802.X802_Ac3_BeniColumn);
                                dr011.Ac3_Imm = dr011.Ac3_Imm + OkCampoLong(dr802, dt802.X802_Ac3_ImmColumn);
                                dr011.Ac3_ImmA10 = dr011.Ac3_ImmA10 + OkCampoLong(dr802, dt802.X802_Ac3_ImmA10Column);
                                dr011.Ac3_ImmAb = dr011.Ac3_ImmAb + OkCampoLong(dr802, dt802.X802_Ac3_ImmAbColumn);
                                dr011.Ac3_Altre = dr011.Ac3_Altre + OkCampoLong(dr802, dt802.X802_Ac3_AltreColumn);
                                dr011.Ac3_Comuni = dr011.Ac3_Comuni + OkCampoLong(dr802, dt802.X802_Ac3_ComuniColumn);
                                dr011.Ac3_Ricavi = dr011.Ac3_Ricavi + OkCampoLong(dr802, dt802.X802_Ac3_RicaviColumn);
                                dr011.Ac3_IncRim = dr011.Ac3_IncRim + OkCampoLong(dr802, dt802.X802_Ac3_IncRimColumn);
                                dr011.Ac3_Prov = dr011.Ac3_Prov + OkCampoLong(dr802, dt802.X802_Ac3_ProvColumn);
                            }
                            else
                            {
                                dr011.Ac3_Beni = OkCampoLong(dr802, dt802.X802_Ac3_BeniColumn);
                                dr011.Ac3_Imm = OkCampoLong(dr802, dt802.X802_Ac3_ImmColumn);
                                dr011.Ac3_ImmA10 = OkCampoLong(dr802, dt802.X802_Ac3_ImmA10Column);
                                dr011.Ac3_ImmAb = OkCampoLong(dr802, dt802.X802_Ac3_ImmAbColumn);
                                dr011.Ac3_Altre = OkCampoLong(dr802, dt802.X802_Ac3_AltreColumn);
                                dr011.Ac3_Comuni = OkCampoLong(dr802, dt802.X802_Ac3_ComuniColumn);
                                dr011.Ac3_Ricavi = OkCampoLong(dr802, dt802.X802_Ac3_RicaviColumn);
                                dr011.Ac3_IncRim = OkCampoLong(dr802, dt802.X802_Ac3_IncRimColumn);
                                dr011.Ac3_Prov = OkCampoLong(dr802, dt802.X802_Ac3_ProvColumn);
                            }
                        }
                    }
                }
            }

            //transferimenti di IVA
            if (dr011.AreaUpd && _bolWriteQua)
            {
                // This is the only place a new row is added to its table. It happens only when
                // AreaUpd is set and _bolWriteQua is still true, and RichA is then marked "X".
                if (dr011.RowState == DataRowState.Detached)
                    dsIVA_011._IVA_011.Add_IVA_011Row(dr011);

                // ControllaForzaturaQuadro receives the row's ForzaDati together with the dataset
                // that holds the row.
                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr011.ForzaDati, dsIVA_011);
                _drQuadriCompilatiIva.RichA = "X";
            }

            // When a field failed validity, changes to a loaded row are rejected and the shadow is
            // restored. A new detached row is simply left out of the table.
            if (!_bolWriteQua && dr011.RowState == DataRowState.Modified)
                dr011.RejectChanges();

            if (!_bolWriteQua)
                _objTrasferimentiEventHandler.ColorId.RestoreShadow();
            //REMOVE
            _objTrasferimentiEventHandler.ColorId.CloseShadow();
            // The handler is removed after the shadow is closed, ending the pairing that began
            // when the row was attached.
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr011);
        }
    }
}
