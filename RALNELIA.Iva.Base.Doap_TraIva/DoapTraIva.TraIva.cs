/*
 * Imports a VAT archive from fixed-length text files into the program's datasets and database,
 * driven entirely by command-line arguments. TraIva parses the arguments, derives the drive and
 * path settings, loads messages and database configuration, logs the user in, and checks that the
 * archive and database are ready. It then runs the five file checks, transfers ANAGRA first and
 * the four quadri files after it, and writes every dataset held by _objDsContanier. Locks taken on
 * declarations are released whatever the outcome, and the log files are closed and optionally
 * printed at the end. The helpers build SQL fragments for the configured server type, compare
 * change timestamps, and create the 055 row for an intercalary number.
 */
using System;
using System.Linq;
using System.Data;
using System.Diagnostics;
using Bridator.Iva.Base.Serv_Persistenza;
using Bridator.Framework.Base.Serv_DefBase;
using System.Windows.Forms;
using Bridator.Framework.Base.Acda_Accesso;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using Bridator.Framework.Base.Serv_Utility;
using RALNELIA.Iva.Base.Serv_PerSysTracont;
using System.IO;
using Bridator.Framework.Base.Pres_Utenti;

namespace RALNELIA.Iva.Base.Doap_TraIva
{
    //============================================================================
    public partial class DoapTraIva
    {
        //-------------------------------------------------------------------
        private dsIVA_055._IVA_055Row _GetQuaCompIntercalari(short shrNumInterc)
        {
            RALNELIA.Iva.Base.Serv_PerSysTracont.dsTmpTraIva.X802DatDataTable x802DatTable = this._dsTmpTraIva.X802Dat;
            Conditions objConditions = null;

            dsIVA_055 ds055 = new dsIVA_055();
            dsIVA_055._IVA_055Row dr055 = null;
            string strChiaveCustom = "";

            dsIVA_055._IVA_055DataTable dt055 = ds055._IVA_055;

            string strChiave = "";
            this._PrepareCondition(ds055._IVA_055.TableName, out objConditions, out strChiave, shrNumInterc);
            // Load replaces ds055 with the dataset it returns and hands back the matching rows
            // through rows. A row created below is added to that returned dataset.
            ds055 = (dsIVA_055)this._objDsContanier.Load(ds055, ds055._IVA_055.TableName, objConditions, strChiave, out System.Data.DataRow[] rows);
            // The custom key is "055" followed by the number padded to four digits. For example, 7
            // gives "0550007".
            strChiaveCustom = "055" + shrNumInterc.ToString().PadLeft(4, '0');

            // Only a loaded row whose ChiaveCustom equals that key is reused. A null rows array,
            // or no match, leads to a new row.
            if (rows != null) dr055 = (dsIVA_055._IVA_055Row)rows.ToList().Find(x => x[ds055._IVA_055.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);

            if (dr055 == null)
            {
                dr055 = ds055._IVA_055.New_IVA_055Row();
                dr055.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr055.ChiaveCustom = strChiaveCustom;
                dr055.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                // Sys_NumDic is parsed from the parent key, so KeyDic must hold an integer string
                // or Int32.Parse throws.
                dr055.Sys_NumDic = Int32.Parse(dr055.ChiavePadre);
                dr055.AreaUpd = false;
                ds055._IVA_055.Add_IVA_055Row(dr055);
            }

            return dr055;
        }
        //-----------------------------------------------------------------------
        public bool TraIva(string[] aCommandLine)
        {
            bool bolReturn = false;
            bool bolLaunchOnline = false;

            // mantenere la modalità online
            if (aCommandLine.Contains("-ONLINE"))
            {
                bolLaunchOnline = true;
                // Only the first "-ONLINE" is removed, by its index, so the positional arguments
                // below shift back into place.
                var index = Array.IndexOf(aCommandLine, "-ONLINE");
                aCommandLine =
                    aCommandLine.Where((e, i) => i != index)
                        .ToArray();
            }

            bool bolGestioneCassetto;
            string strIdentificativoProcedura, strSchemaDatabase;

            int iPosSlashPrg;
            Stopwatch sw;
            bool bolLogin;
            string[] aKeys;
            bool bolOk;

            // Nine arguments are required, after "-ONLINE" is removed. Index 0 is never read;
            // indexes 9 and 10 are optional and default to 0.
            if (aCommandLine.Length < 9)
            {
                MessageBox.Show("Non sono stati indicati tutti i parametri di lancio");
                return false;
            }

            // Only the first character of each drive argument is kept and a colon is appended. For
            // example, "D:\X" becomes "D:".
            _strDrvPrgIva = aCommandLine[1].Left(1) + ":";
            _strDrvArcIva = aCommandLine[2].Left(1) + ":";
            _strDCon = aCommandLine[3];
            // A '~' in the source path argument stands for a space, so paths containing blanks can
            // be passed as a single argument.
            _strDCon = _strDCon.Replace('~', ' ');
            _strNumArcIva = aCommandLine[4];
            string strTipAdes = aCommandLine[5];
            string strDetAdes = aCommandLine[6];
            string strBolErrori = aCommandLine[7];
            strIdentificativoProcedura = aCommandLine[8];
            short shrUtente = 0;
            if (!(aCommandLine.Length < 10)) shrUtente = Calcoli.ValShort(aCommandLine[9]);
            short shrEliminaMessaggiXML = 0;
            if (!(aCommandLine.Length < 11)) shrEliminaMessaggiXML = Calcoli.ValShort(aCommandLine[10]);

            bolGestioneCassetto = true;
            strSchemaDatabase = "0";
            _eProvenienza = Provenienza.CTB_Terzi;

            // The non-short-circuit | evaluates both sides, but the result is the same as ||. The
            // "cassetto" handling is switched off for an online launch or for a numbered user
            // asking to delete XML messages.
            if ((shrEliminaMessaggiXML == 1 && shrUtente != 0) | bolLaunchOnline)
                bolGestioneCassetto = false;

            // A non-zero user or an online launch switches to schema "1" and the CTB_Quatelor
            // source. Otherwise the CTB_Terzi defaults above stay.
            if (shrUtente != 0 | bolLaunchOnline)
            {
                strSchemaDatabase = "1";
                _eProvenienza = Provenienza.CTB_Quatelor;
            }

            iPosSlashPrg = _strDCon.IndexOf("\\");
            if (iPosSlashPrg > 0)
                _strPCon = _strDCon.Substring(iPosSlashPrg, _strDCon.Length - iPosSlashPrg);
            else
                _strPCon = @"\";

            _strDCon = _strDCon.Left(1);

            string strPathRootSetup = SHRGestioneUtenti.GetPathRootSetup(_strDrvArcIva);

            if (String.IsNullOrEmpty(strPathRootSetup))
            {
                return false;
            }

            // The paths are built without a drive, for example "\root\year\IVA-year". The program
            // or archive drive is prepended where they are used.
            CommonLibrary.Path.Prg = @"\" + strPathRootSetup + @"\" + CommonLibrary.Ambient.Anno_Corr + @"\IVA-" +
                                     CommonLibrary.Ambient.Anno_Corr;
            CommonLibrary.Path.Tab = Path.Combine(CommonLibrary.Path.Prg, "ARCHIVI");
            CommonLibrary.Path.Log = Path.Combine(CommonLibrary.Path.Tab, "LOG");
            CommonLibrary.Path.Elab = Path.Combine(CommonLibrary.Path.Tab, "ELAB");
            CommonLibrary.Path.Tmp = Path.Combine(CommonLibrary.Path.Tab, "TMP");
            CommonLibrary.Path.Cfg = Path.Combine(CommonLibrary.Path.Tab, "CFG");
            CommonLibrary.Path.Arc = Path.Combine(CommonLibrary.Path.Tab, "xxx");

            Utils.CreatePath(_strDrvArcIva, _strNumArcIva);
            // The messages must be loaded here, before any _objConf.GetStringa call below.
            // _PrepareMessaggiXML does nothing if _objConf already exists.
            _PrepareMessaggiXML(_strDrvPrgIva + CommonLibrary.Path.Prg);
            _PrepareDBConfig(Path.Combine(_strDrvPrgIva + Path.DirectorySeparatorChar, strPathRootSetup));

            sw = new Stopwatch();
            sw.Reset();
            sw.Start();

            bolLogin = false;

            SHRGestioneUtenti.ANNO_PREC = CommonLibrary.Ambient.Anno_Prec;
            SHRGestioneUtenti.ANNO_CORR = CommonLibrary.Ambient.Anno_Corr;


            // A numbered user logs in directly. Otherwise a temporary user is used, and that path
            // also needs PrepareUtenti to succeed.
            if (shrUtente != 0)
                bolLogin = SHRGestioneUtenti.Accesso_NumUtente(_strDrvArcIva, shrUtente, SHRGestioneUtenti.Procedure.TRACONT);
            else
            {
                bolLogin = SHRGestioneUtenti.Accesso_UtenteTemp(_strDrvArcIva, strPathRootSetup,
                    SHRGestioneUtenti.Procedure.TRACONT);
                var objUtenti = SHRGestioneUtenti.UtentiInterface;
                if (!Configuration.PrepareUtenti(objUtenti, SHRGestioneUtenti.Procedure.TRACONT))
                    return false;
            }


            if (!bolLogin)
                return false;

            _objProgram = SHRGestioneUtenti.GetProg(SHRGestioneUtenti.Procedure.TRACONT, SHRGestioneUtenti.ProcedureAnno.AnnoCorrente, "");

            sw.Stop();

            // The profile must exist before any BeginTime_Net or EndTime_Net call. Timings are
            // paired as Begin followed by End with a label.
            _PrepareProfile();
            _objProfile.BeginTime_Net();

            if (!Utils.CopiaFilesDaInstallazioneInArchivi(_objProgram.Drive, _objProgram.ArchiveDrive, _objProgram.CompletePath))
                return false;

            // Tabella and NomeCampo are the key columns passed to ReaddsCodCampi for the
            // CODCAMPI.XML table.
            aKeys = new string[2];
            aKeys[0] = "Tabella";
            aKeys[1] = "NomeCampo";

            _dsCodCampiPrincipale = Utils.ReaddsCodCampi(_strDrvPrgIva + CommonLibrary.Path.Prg + @"\CODCAMPI.XML",
                aKeys);

            bolOk = true;

            if (bolOk)
            {
                if (!Utils.QppDirExist(_strDrvArcIva + CommonLibrary.Path.Tab))
                {
                    MessageBox.Show(_objConf.GetStringa("95149")
                        .Replace("%1", "ARCHIVI")
                        .Replace("%2", _strDrvArcIva + CommonLibrary.Path.Tab));
                    bolOk = false;
                }
            }

            if (!bolOk)
                return false;

            // With user number 0 no transfer takes place. Control falls through to _PrintFileLog,
            // and the method returns false.
            if (SHRGestioneUtenti.User.Number != 0)
            {
                //Controllo se ci sono dati nell'archivio PERSSISTXML_001 per quell'archivio
                dsAnagraficaIva = new dsAnagraficaIva();

                // The archive number is normalised to three digits. For example, "7" becomes
                // "007"; text that is not numeric, or a value above 999, becomes "001".
                if (Int32.TryParse(_strNumArcIva, out int iNumArc) && iNumArc <= 999)
                    _strNumArcIva = iNumArc.ToString().PadLeft(3, '0');
                else
                    _strNumArcIva = "001";

                if (Utils.ArchivioVuoto(dsAnagraficaIva._IVA_001.TableName, dsAnagraficaIva._IVA_001.NomeDatabase,
                    _strNumArcIva))
                {
                    MessageBox.Show(_objConf.GetStringa("123")
                        .Replace("%1", CommonLibrary.Ambient.Anno_Corr));
                    return false;
                }

                if (Utils.DbNonAggiornato(_strDrvPrgIva, CommonLibrary.Path.Prg,
                    SHRGestioneUtenti.GetKeyProcedura(SHRGestioneUtenti.Procedure.TRACONT)))
                {
                    MessageBox.Show(_objConf.GetStringa("135"));
                    return false;
                }

                _objProfile.BeginTime_Net();

                int iSorgenteTmp = 0;

                _dsTmpTraIva = new dsTmpTraIva();

                ///Controlli Iniziali
                _CheckFile(_strDCon, _strPCon, "ANAGRA", _dsTmpTraIva.X801Anagra.RetLenTab + 2, ref iSorgenteTmp);
                _CheckFile(_strDCon, _strPCon, "IVADAT", _dsTmpTraIva.X802Dat.RetLenTab + 2, ref iSorgenteTmp);
                _CheckFile(_strDCon, _strPCon, "IVA_AE", _dsTmpTraIva.X805AE.RetLenTab + 2, ref iSorgenteTmp);
                _CheckFile(_strDCon, _strPCon, "IVA_VL", _dsTmpTraIva.X806VL.RetLenTab + 2, ref iSorgenteTmp);
                _CheckFile(_strDCon, _strPCon, "IVA_VP", _dsTmpTraIva.X807VP.RetLenTab + 2, ref iSorgenteTmp);

                _objProfile.EndTime_Net("Controllo correttezza file ASCII");
                ///'********************* Fine controlli

                //Controllo se il primo caricamento non dia errori
                if (_CheckConversione(dsAnagraficaIva._IVA_001.TableName))
                {
                    // A failed conversion check forces state 3, which blocks the transfer. The
                    // message pointing to the error history is skipped when the error list will be
                    // printed anyway (strBolErrori "1").
                    iSorgenteTmp = 3;
                    if (strBolErrori != "1")
                    {
                        //Per fargli vedere lo storico degli errori
                        MessageBox.Show(_objConf.GetStringa("95213"));
                    }
                }


                // States 3 and 2 each log one message per active section, contabilità and
                // antielusione, with codes 9/109 and 8/108 respectively.
                if (iSorgenteTmp == 3)
                {
                    if (_bolContabilita)
                        _Message("", 9, " ", new string(' ', 17), 0, "");
                    if (_bolAntiElusione)
                        _Message("", 109, " ", new string(' ', 17), 0, "");
                }

                if (iSorgenteTmp == 2)
                {
                    if (_bolContabilita)
                        _Message("", 8, " ", new string(' ', 17), 0, "");
                    if (_bolAntiElusione)
                        _Message("", 108, " ", new string(' ', 17), 0, "");
                }

                //gestione della RET070
                _RetElencoDich();
                _dr070 = _RdTab070();
                if (iSorgenteTmp == 0)
                {
                    _LoadTabComuni();
                    _objTrasferimentiEventHandler = new TrasferimentiEventHandler();

                    // This is the root folder of the input files. For example, drive "C" and path
                    // "\DATI\CONT" give "C:\DATI\CONT\".
                    string Ps_StrRadiceInput = _strDCon + ":" + _strPCon + @"\";
                    try
                    {
                        _objProfile.BeginTime_Net();
                        _TrasAnagrafica(Ps_StrRadiceInput + "ANAGRA",
                            bolGestioneCassetto,
                            strSchemaDatabase,
                            strIdentificativoProcedura);

                        // The anagrafica is written, and the result merged back, before any quadri
                        // file is transferred. _RetElencoDich then runs again on the merged data.
                        dsAnagraficaIva = (dsAnagraficaIva)GestioneDataSet.EseguiMerge(this.dsAnagraficaIva,
                            (dsAnagraficaIva)AcdaBase.ScriviDati(dsAnagraficaIva));

                        _RetElencoDich();                        

                        _objProfile.EndTime_Net("ANAGRA");

                        _objProfile.BeginTime_Net();

                        // The four quadri files are transferred in turn into their own table of
                        // _dsTmpTraIva, each with the same cassetto and adesione options.
                        _TrasQuadri(Ps_StrRadiceInput,
                            "IVADAT",
                            this._dsTmpTraIva.X802Dat.TableName,
                            bolGestioneCassetto,
                            strDetAdes,
                            strTipAdes);
                        _objProfile.EndTime_Net("IVADAT");

                        _objProfile.BeginTime_Net();

                         _TrasQuadri(Ps_StrRadiceInput,
                             "IVA_AE",
                             this._dsTmpTraIva.X805AE.TableName,
                             bolGestioneCassetto,
                             strDetAdes,
                             strTipAdes);
                         _objProfile.EndTime_Net("IVA_AE");

                        _objProfile.BeginTime_Net();

                         _TrasQuadri(Ps_StrRadiceInput,
                             "IVA_VL",
                             this._dsTmpTraIva.X806VL.TableName,
                             bolGestioneCassetto,
                             strDetAdes,
                             strTipAdes);
                         _objProfile.EndTime_Net("IVA_VL");

                         _objProfile.BeginTime_Net();
                         
                         _TrasQuadri(Ps_StrRadiceInput,
                             "IVA_VP",
                             this._dsTmpTraIva.X807VP.TableName,
                             bolGestioneCassetto,
                             strDetAdes,
                             strTipAdes);
                         _objProfile.EndTime_Net("IVA_VP");
                         
                         // A second write and merge saves anagrafica changes made during the
                         // quadri transfers.
                         dsAnagraficaIva = (dsAnagraficaIva)GestioneDataSet.EseguiMerge(this.dsAnagraficaIva,
                             (dsAnagraficaIva)AcdaBase.ScriviDati(dsAnagraficaIva));
                         
                         // Chiudo i file di log
                         if (_swFileLogContDich != null)
                             _swFileLogContDich.Close();

                        if (_swFileLogAntiDich != null)
                            _swFileLogAntiDich.Close();

                        //==================================================
                        foreach (DataSetBase item in _objDsContanier.colContainer.Values)
                        {
                            if (item != null)
                            {
                                AcdaBase.ScriviDati(item);
                            }
                        }
                        //==================================================
                        bolReturn = true;
                    }
                    catch (Exception ex)
                    {
                        // For CTB_Terzi the error is shown and false is returned. For the other
                        // source the exception propagates to the caller, after the finally block
                        // runs.
                        if (_eProvenienza == Provenienza.CTB_Terzi)
                        {
                            MessageBox.Show(ex.Message);
                        }
                        else
                        {
                            throw ex;
                        }
                    }
                    finally
                    {
                        // Each declaration locked during the transfer is unlocked here on success,
                        // on a shown error and on a rethrow alike.
                        foreach (string item in _objDsContanier.lstLockedDich)
                        {
                            SHRGestioneUtenti.UnLockRecord(item, 1, true, "ARC", _strNumArcIva, SHRGestioneUtenti.Procedure.TRACONT);
                        }    
                    }
                    
                }

                // These two logs are closed outside the try, so they are closed even when the
                // transfer was skipped because of a non-zero state.
                if (_swFileLogCont != null)
                    _swFileLogCont.Close();

                if (_swFileLogAnti != null)
                    _swFileLogAnti.Close();
            }


            // This runs for every path that reaches here, including user number 0 and a blocked
            // transfer.
            _PrintFileLog(strBolErrori);

            _objProfile.EndTime_Net("Tempo Totale TRACONT");

            // bolReturn is true only when the transfer and the writing of the data completed.
            return bolReturn;
        }                             

        /// <summary>
        /// Stampa dei file di log
        /// </summary>
        private void _PrintFileLog(string strListaErr)
        {
            //STAMPA FILE LOG
            if (strListaErr == "1")
            {
                // The IMPOR log is printed only when the contabilità log was opened, and the
                // IMPANT log only when the antielusione log was opened.
                if (_bolOpenCont)
                {
                    string strNomeFile = Utils.CreateFullNameFile(FileTypeForCreate.Log, "IMPOR", ".TXT",
                        false);
                    Utils.PrintFile(strNomeFile, true, _strDrvPrgIva);
                }

                if (_bolOpenAnti)
                {
                    string strNomeFile = Utils.CreateFullNameFile(FileTypeForCreate.Log, "IMPANT", ".TXT",
                        false);
                    Utils.PrintFile(strNomeFile, true, _strDrvPrgIva);
                }
            }
        }


        /// <summary>
        /// Returns the table name, qualified only for SQL Server with separate databases. For
        /// example, ("IVA", "IVA_001") gives "[IVA]..IVA_001". A single SQL Server database, MySql
        /// or Oracle return the bare table name.
        /// </summary>
        private string _PrepareTable(string strDatabase, string strTable)
        {
            string strReturn = "";
            string strDb = "";


            if (!this._objDbConfig.DbUnico && this._objDbConfig.TipoSql == DbConfig.enSupportedSql.SqlServer)
            {
                strDb = "[" + strDatabase + "]..";
            }
            else if ((this._objDbConfig.DbUnico && this._objDbConfig.TipoSql == DbConfig.enSupportedSql.MySql) || (!this._objDbConfig.DbUnico && this._objDbConfig.TipoSql == DbConfig.enSupportedSql.MySql))
            {
                strDb = "";
            }


            strReturn = strDb + strTable;
            return strReturn;
        }

        /// <summary>
        /// Wraps a dd/MM/yyyy text into the server's date conversion expression; SQL Server style
        /// 105 is dd-mm-yyyy. For any other TipoSql the result stays empty. The text is
        /// concatenated unchanged inside the quotes.
        /// </summary>
        private string _PrepareDate(string strDate)
        {
            string strReturn = "";

            if (this._objDbConfig.TipoSql == DbConfig.enSupportedSql.SqlServer)
            {
                strReturn = "CONVERT(datetime,'" + strDate + "',105)";
            }
            else if (this._objDbConfig.TipoSql == DbConfig.enSupportedSql.MySql)
            {
                strReturn = "STR_TO_DATE('" + strDate + "','%d/%m/%Y %H:%i:%s')";
            }
            else if (this._objDbConfig.TipoSql == DbConfig.enSupportedSql.Oracle)
            {
                strReturn = "TO_DATE('" + strDate + "', 'DD/MM/YYYY HH24:MI:SS')";
            }


            return strReturn;
        }


        private bool _CheckDataOraVar(DateTime dtDataVarAnag, string strDataVarPrg, string strOraVarPrg)
        {
            // Both sides are turned into 14-digit yyyyMMddHHmmss strings, so string order matches
            // time order.
            string strDataVarTemp = dtDataVarAnag.ToString("yyyyMMdd") + dtDataVarAnag.ToString("HHmmss");

            string strDataOraPrg = "";


            // A blank program date becomes eight zeros and a blank time six zeros. Any set
            // anagrafica timestamp then counts as newer.
            if (!string.IsNullOrEmpty(strDataVarPrg.Trim()))
                strDataOraPrg = Calcoli.GiraDataGGMMAAAA(strDataVarPrg);
            else
                strDataOraPrg = "00000000";

            if (!string.IsNullOrEmpty(strOraVarPrg.Trim()))
                strDataOraPrg = strDataOraPrg + strOraVarPrg;
            else
                strDataOraPrg = strDataOraPrg + "000000";

            // Returns true only when the anagrafica change time is strictly later. Equal
            // timestamps give false.
            bool bolReturn = strDataVarTemp.CompareTo(strDataOraPrg) > 0 ? true : false;

            return bolReturn;
        }


        private void _PrepareMessaggiXML(string strDir)
        {
            // This is created once. A later call with a different folder keeps the messages
            // already loaded.
            if (_objConf == null)
            {
                _objConf = new Configuration();
                _objConf.LoadMsgFromXml(Path.Combine(strDir, "MESSAGGI.XML"));
            }
        }

        /// <summary>
        /// Because this method is static, _objProfile is shared by all instances, and the first
        /// instance to call it creates the profile.
        /// </summary>
        private static void _PrepareProfile()
        {
            if (_objProfile == null)
            {
                _objProfile = new Profile();
                _objProfile.EnableLogTiming_Net(null);
            }            
        }

        private void _PrepareDBConfig(string strDir)
        {
            // The configuration is initialised once, from the setup root folder. Later calls with
            // another folder keep the first configuration.
            if (_objDbConfig == null)
                this._objDbConfig = Configuration.InitializeDbConfig(strDir);
        }
    }
}
