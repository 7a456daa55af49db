/*
 * Checks legacy archive files on disk and the conditions for a conversion, and loads the data the
 * conversion reads: the list of declarations, the anagraphic records, the municipality table and
 * record 070. _CheckFile reports problems through a ref error code and sets the shared flags
 * _bolContabilita, _bolContabilitaVL and _bolAntiElusione, which it never resets. _GetDsAnagrafica
 * keeps loaded records in the dsAnagraficaIva cache so they are not read again. _RetDatiComune
 * only returns data after _LoadTabComuni has filled _dsT160Comuni. The OkCampo wrappers give typed
 * access to row values through _OkCampo.
 */
using System;
using System.Data;
using System.IO;
using System.Windows.Forms;
using System.Linq;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using Bridator.Iva.Base.Serv_Persistenza;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Framework.Base.Acda_AccessoBase;
using Bridator.Framework.Base.Serv_Utility;
using Bridator.Framework.Base.Pres_Utenti;
using Microsoft.CSharp.RuntimeBinder;
using Bridator.Framework.Base.Acda_Accesso;

namespace RALNELIA.Iva.Base.Doap_TraIva
{
    public partial class DoapTraIva
    {
        private void _CheckFile(string strDCon, string strPCon, string strNomeFile, long lngLenRec, ref int intErrore)
        {
            // Joins the drive letter, a colon, the folder and a trailing backslash, then swaps the
            // backslashes for the platform separator; for example "C" and "\ARCH" give "C:\ARCH\"
            // on Windows.
            string strCompletePath = (strDCon + ":" + strPCon + @"\").Replace('\\', Path.DirectorySeparatorChar);
            string strBaseFileName = strNomeFile + ".*";
            string[] strRetVal = Directory.GetFiles(strCompletePath, strBaseFileName);
            if (strRetVal != null && strRetVal.Length > 0)
            {
                // Only the first match is examined. Its length is checked only when its name has
                // no extension; a first match that has an extension sets error code 2 and shows no
                // message.
                if (!Path.GetFileName(strRetVal[0]).Contains('.'))
                {
                    FileInfo objInfo = new FileInfo(strRetVal[0]);
                    long lngFileLen = objInfo.Length;
                    // A valid file is a whole number of fixed-length records. With 100-byte
                    // records, a 1000-byte file gives remainder 0 and passes, a 1001-byte file
                    // gives 1 and goes to the trailing-byte check, and a 1005-byte file fails at
                    // once. A record length of zero makes this modulo throw DivideByZeroException.
                    long lngResto = lngFileLen%lngLenRec;
                    if (lngResto != 0)
                    {
                        // A single extra byte is accepted only if it is character 26 (Ctrl-Z), the
                        // DOS end-of-file marker.
                        if (lngResto == 1)
                        {
                            byte[] byteBuffer = new byte[1];
                            char chrFF = Convert.ToChar(26);
                            // This File.Open overload asks for read/write access, so the check
                            // fails with an exception on a read-only or locked file.
                            using (BinaryReader objBinRead = new BinaryReader(File.Open(strRetVal[0], FileMode.Open)))
                            {
                                long lngPosDaLeggere = lngFileLen - 1;
                                objBinRead.BaseStream.Seek(lngPosDaLeggere, SeekOrigin.Begin);
                                objBinRead.Read(byteBuffer, 0, 1);
                                if (Convert.ToChar(byteBuffer[0]) != chrFF)
                                {
                                    // intErrore is only ever assigned on a failure, so the
                                    // caller's value stays as it was when the file passes. Message
                                    // 95147 has its %1 placeholder replaced by the file name.
                                    intErrore = 1;
                                    MessageBox.Show(_objConf.GetStringa("95147").Replace("%1", strNomeFile));
                                }
                                objBinRead.Close();
                            }
                        }
                        else
                        {
                            intErrore = 1;
                            MessageBox.Show(_objConf.GetStringa("95147").Replace("%1", strNomeFile));
                        }
                    }
                }
                else
                {
                    intErrore = 2;
                }
                // The flags depend only on which archive was found, whatever error code was set
                // above. IVADAT and IVA_VL both mark accounting data, IVA_VL also sets the VL
                // flag, and IVA_AE and IVA_VP set the anti-avoidance flag.
                switch (strNomeFile.ToUpper())
                {
                    case "ANAGRA":
                        break;
                    case "IVADAT":
                    case "IVA_VL":
                        _bolContabilita = true;
                        if (strNomeFile.ToUpper() == "IVA_VL")
                        {
                            _bolContabilitaVL = true;
                        }
                        break;
                    case "IVA_AE":
                    case "IVA_VP":
                        _bolAntiElusione = true;
                        break;
                }
            }
        }

        /// <summary>
        /// Returns true only when every check passes in turn. There must be no FLAGCONV.TXT marker,
        /// _GetTabParamOK(true) must succeed, the consolidated IVA program file must exist unless
        /// the program is external, and the IVA_001 archive of dsAnagraficaIvaPrec must not be
        /// empty. Each later check runs only while the result is still true.
        /// </summary>
        private bool _CheckConversione(string strTableName)
        {
            bool out_bolRetVal = true;
            dynamic objInfo;
            if (out_bolRetVal)
            {
                if (File.Exists(((string)(_objProgram.ArchiveDrive + CommonLibrary.Path.Tab + "\\FLAGCONV.TXT")).Replace('\\', Path.DirectorySeparatorChar)))
                {
                    out_bolRetVal = false;
                }
            }
            if (out_bolRetVal)
            {
                out_bolRetVal = _GetTabParamOK(true);
            }

            // GetProg is called even when an earlier check has already failed. objInfo is dynamic,
            // so External, Drive, CompletePath and FileName are resolved at run time, and a
            // missing member throws RuntimeBinderException.
            objInfo = SHRGestioneUtenti.GetProg(SHRGestioneUtenti.Procedure.Iva,
                    SHRGestioneUtenti.ProcedureAnno.Consolidato, "");
            if (out_bolRetVal)
            {
                if (objInfo.External)
                {
                }
                else if (!File.Exists(((string)(objInfo.Drive + objInfo.CompletePath + "\\" + objInfo.FileName)).Replace('\\', Path.DirectorySeparatorChar)))
                {
                    out_bolRetVal = false;
                }
            }
            if (out_bolRetVal)
            {
                // The dataset is created only to supply the table and database names for the
                // emptiness test.
                dsAnagraficaIvaPrec objControllo = new dsAnagraficaIvaPrec();
                if (Utils.ArchivioVuoto(objControllo._IVA_001.TableName, objControllo._IVA_001.NomeDatabase, "TAB", true))
                {
                    out_bolRetVal = false;
                }
            }

            return out_bolRetVal;
        }

        #region Elenco dichiarazioni

        /// <summary>
        /// Builds a SELECT over the main IVA_001 columns plus PronSta from IVA_088. The join pairs
        /// KeyDic with ChiavePadre and matches Sys_NumArc on both sides, and rows are filtered on
        /// _strNumArcIva. Results are ordered by declaration type, then by its progressive number,
        /// and the query result replaces _dsElencoDich.
        /// </summary>
        private void _RetElencoDich()
        {
            dsAnagraficaIva objDsAnag = new dsAnagraficaIva();
            ComandiDB objComDB = new ComandiDB();
            _dsElencoDich = new DataSetBase();

            SQLHelper.SelectColumns objQuery = new SQLHelper.SelectColumns();
            objQuery.AddColumnPrinc(objDsAnag._IVA_001.KeyDicColumn.ColumnName);
            objQuery.AddColumnPrinc(objDsAnag._IVA_001.KeyCodFisColumn.ColumnName);
            objQuery.AddColumnPrinc(objDsAnag._IVA_001.ReddIrapColumn.ColumnName);
            objQuery.AddColumnPrinc(objDsAnag._IVA_001.TipoDichColumn.ColumnName);
            objQuery.AddColumnPrinc(objDsAnag._IVA_001.TipoDichIrapColumn.ColumnName);
            objQuery.AddColumnPrinc(objDsAnag._IVA_001.TipoDichCNMColumn.ColumnName);
            objQuery.AddColumnPrinc(objDsAnag._IVA_001.TipoDichSemp770Column.ColumnName);
            objQuery.AddColumnPrinc(objDsAnag._IVA_001.CorrIntParz770Column.ColumnName);
            objQuery.AddColumnPrinc(objDsAnag._IVA_001.ImpDalColumn.ColumnName);
            objQuery.AddColumnPrinc(objDsAnag._IVA_001.ImpAlColumn.ColumnName);
            objQuery.AddColumnPrinc(objDsAnag._IVA_001.SimulazioneColumn.ColumnName);
            objQuery.AddColumnPrinc(objDsAnag._IVA_001.PrgTipoDichCNMColumn.ColumnName);
            objQuery.AddColumnPrinc(objDsAnag._IVA_001.PrgTipoDichIrapColumn.ColumnName);
            objQuery.AddColumnPrinc(objDsAnag._IVA_001.PrgTipoDichRedColumn.ColumnName);
            objQuery.AddColumn(objDsAnag._IVA_088.TableName, objDsAnag._IVA_088.PronStaColumn.ColumnName);

            SQLHelper objSQLHelper = new SQLHelper(SQLHelper._TipoComm.Select, objDsAnag._IVA_001.TableName, objQuery);
            int idJoinIVA_088 = objSQLHelper.NewJoinStatement(objDsAnag._IVA_088.TableName, objDsAnag._IVA_001.KeyDicColumn.ColumnName,
                objDsAnag._IVA_088.ChiavePadreColumn.ColumnName);
            objSQLHelper.AddJoinOtherCondition(idJoinIVA_088, objDsAnag._IVA_001.Sys_NumArcColumn.ColumnName,
                objDsAnag._IVA_088.Sys_NumArcColumn.ColumnName);

            objSQLHelper.AddConfCampoValore("", objDsAnag._IVA_001.TableName, objDsAnag._IVA_001.Sys_NumArcColumn.ColumnName,
                SQLHelper.TipoConfronto.Equal, _strNumArcIva);
            objSQLHelper.AddOrderByPrinc(objDsAnag._IVA_001.TipoDichColumn.ColumnName);
            objSQLHelper.AddOrderByPrinc(objDsAnag._IVA_001.PrgTipoDichRedColumn.ColumnName);
            _dsElencoDich = objComDB.EseguiAggregazione(objDsAnag._IVA_001.NomeDatabase, objSQLHelper.CreateSQL());


        }

        #endregion


        #region Controlli codici fiscali

        /// <summary>
        /// Accepts only a 17-character field and validates its first 16 characters, trimmed. Text
        /// starting with a digit must be 11 characters long, and any other text must be 16. For
        /// example "12345678901" padded to 17 passes as an 11-digit code. intNumMsg is 10 on a
        /// wrong length; a field of 17 blanks returns false with intNumMsg still 0.
        /// </summary>
        private bool _CheckCF_PI(string strCodFis, out int intNumMsg)
        {
            string strCFInterm = "";
            intNumMsg = 0;
            bool out_bolRetVal = false;
            if (strCodFis.Length == 17)
            {
                strCFInterm = strCodFis.Left(16).Trim();
            }
            else
            {
                intNumMsg = 10;
                return false;
            }

            if (strCFInterm.Length > 0)
            {
                short xRetVal;
                if (short.TryParse(strCFInterm.Left(1), out xRetVal))
                {
                    if (strCFInterm.Length == 11)
                    {
                        out_bolRetVal = true;
                    }
                    else
                    {
                        intNumMsg = 10;
                    }
                }
                else
                {
                    if (strCFInterm.Length == 16)
                    {
                        out_bolRetVal = true;
                    }
                    else
                    {
                        intNumMsg = 10;
                    }

                }
            }
            return out_bolRetVal;
        }

        /// <summary>
        /// A record already held in the cache, matched by declaration key and archive number, is
        /// reused without a database read. Otherwise the record and its dependent tables are read
        /// hierarchically and merged into the cache, and both paths finish by making it the current
        /// record.
        /// </summary>
        private void _GetDsAnagrafica(string strKeyDic, string strNumArc)
        {
            if (dsAnagraficaIva != null)
            {
                if (dsAnagraficaIva._IVA_001.FindByKey(strKeyDic, strNumArc) != null)
                {
                    _SetCurrRecordsAna(dsAnagraficaIva, strKeyDic, strNumArc);
                    return;
                }
            }
            else
            {
                dsAnagraficaIva = new dsAnagraficaIva();
            }


            dsAnagraficaIva objAnagraficaIva = new dsAnagraficaIva();

            Conditions objCondition = new Conditions();
            objCondition.AddNewCondition("", objAnagraficaIva._IVA_001.TableName,
                objAnagraficaIva._IVA_001.KeyDicColumn.ColumnName, "=", strKeyDic);
            objCondition.AddNewCondition("AND", objAnagraficaIva._IVA_001.TableName,
                objAnagraficaIva._IVA_001.Sys_NumArcColumn.ColumnName, "=", strNumArc);

            objAnagraficaIva =
                (dsAnagraficaIva)(AcdaGenerico.FindByGerarchico(objAnagraficaIva,
                    objAnagraficaIva._IVA_001.TableName, objCondition));

            dsAnagraficaIva = (dsAnagraficaIva)(GestioneDataSet.EseguiMerge(dsAnagraficaIva, objAnagraficaIva));

            _SetCurrRecordsAna(dsAnagraficaIva, strKeyDic, strNumArc);
        }

        #endregion


        #region Gestione tabella comuni e recupero dati

        private void _LoadTabComuni()
        {
            string strSQL = "SELECT * FROM " + _strPrepareTable("ITBD2004TAB", "T160Comuni");
            ComandiDB objComDB = new ComandiDB();
            // In a single-database setup the municipality table is read from the unified database;
            // otherwise it is read from ITBD2004TAB.
            string strDB = _objDbConfig.DbUnico ? _objDbConfig.NomeDbUnico : "ITBD2004TAB";
            _dsT160Comuni = objComDB.EseguiAggregazione(strDB, strSQL);
        }

        private void _RetDatiComune(string strCodCom, out string strDesCom,
            out string strCapCom, out string strProCom)
        {
            strDesCom = "";
            strCapCom = "";
            strProCom = "";
            // All three outputs stay empty when the table was never loaded or has no rows.
            if (_dsT160Comuni == null || _dsT160Comuni.Tables.Count == 0 || _dsT160Comuni.Tables[0].Rows.Count == 0)
            {
                return;
            }
            // The filter matches only a PK_CodiceCat equal to the code followed by one space, so
            // "A123" matches a stored "A123 ". Only the first matching row is used.
            string strWhere = string.Format("PK_CodiceCat = '{0} '", strCodCom);
            DataRow[] arrDr = _dsT160Comuni.Tables[0].Select(strWhere);
            if (arrDr != null && arrDr.Length > 0)
            {
                strDesCom = arrDr[0]["T160_Comune"].ToString();
                strCapCom = arrDr[0]["T160_Cap"].ToString();
                strProCom = arrDr[0]["T160_Provincia"].ToString();
            }

        }

        /// <summary>
        /// Only SQL Server 2000 without a single database gets the database-qualified form, for
        /// example ("ITBD2004TAB", "T160Comuni") gives "[ITBD2004TAB]..T160Comuni". Every other
        /// configuration returns the bare table name.
        /// </summary>
        internal string _strPrepareTable(string strDatabase, string strTable)
        {
            string strRetVal = "";
            if (!_objDbConfig.DbUnico && _objDbConfig.TipoSql == DbConfig.enSupportedSql.SQLServer2000)
            {
                strRetVal = "[" + strDatabase + "]..";
            }
            else if (_objDbConfig.DbUnico && _objDbConfig.TipoSql == DbConfig.enSupportedSql.JET)
            {
                strRetVal = "";
            }
            else if (_objDbConfig.DbUnico && _objDbConfig.TipoSql == DbConfig.enSupportedSql.SQLServerOleDb)
            {
                strRetVal = "";
            }
            return strRetVal + strTable;
        }

        #endregion

        #region record 070
        /// <summary>
        /// Reads the row whose parent key is "070" and uses the first one if several match. When
        /// none exists, a new row with that key is built instead, so callers always get a row.
        /// AreaUpd is set to false in both cases.
        /// </summary>
        private dsIVA_070._IVA_070Row _RdTab070()
        {
            dsIVA_070._IVA_070Row objRetVal;
            dsIVA_070 objDs = new dsIVA_070();
            Conditions objCondition = new Conditions();
            objCondition.AddNewCondition("", objDs._IVA_070.TableName, objDs._IVA_070.ChiavePadreColumn.ColumnName, "=", "070");
            objDs = (dsIVA_070)(AcdaGenerico.FindBySingola(objDs, objDs._IVA_070.TableName, objCondition));

            if (objDs._IVA_070.Count == 0)
            {
                objRetVal = objDs._IVA_070.New_IVA_070Row();
                objRetVal.ChiavePadre = "070";
                objRetVal.AreaUpd = false;
            }
            else
            {
                objRetVal = objDs._IVA_070[0];
                objRetVal.AreaUpd = false;
            }
            return objRetVal;
        }



        #endregion

        #region Gestione funzioni OkCampo

        /// <summary>
        /// Each wrapper unboxes the object returned by _OkCampo with a direct cast. That cast only
        /// works when the boxed value has exactly the requested type, so _OkCampo must return a
        /// string, Int16, Int32, Int64 or Decimal to match the TypeCode passed in, or
        /// InvalidCastException is thrown.
        /// </summary>
        private string OkCampoString(DataRow drRD, DataColumn dcRD)
        {
            return (string)_OkCampo(TypeCode.String, drRD, dcRD);
        }

        private short OkCampoShort(DataRow drRD, DataColumn dcRD)
        {
            return (short)_OkCampo(TypeCode.Int16, drRD, dcRD);
        }

        private int OkCampoInt(DataRow drRD, DataColumn dcRD)
        {
            return (int)_OkCampo(TypeCode.Int32, drRD, dcRD);
        }

        private long OkCampoLong(DataRow drRD, DataColumn dcRD)
        {
            return (long)_OkCampo(TypeCode.Int64, drRD, dcRD);
        }

        private decimal OkCampoDecimal(DataRow drRD, DataColumn dcRD)
        {
            return (decimal)_OkCampo(TypeCode.Decimal, drRD, dcRD);
        }

        #endregion

    }
}
