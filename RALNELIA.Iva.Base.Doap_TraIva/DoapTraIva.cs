/*
 * Copies the values of one temporary X805AE row into the IVA_023, IVA_019 and IVA_018 section rows
 * of the current declaration, and finds or creates a matching IVA_024 row. The constructor stores
 * the configuration and picks the current IVA_001 and IVA_088 rows through _SetCurrRecordsAna.
 * _AntiElusione relies on those rows and on _objTrasferimentiEventHandler being set. Each section
 * goes through the same cycle: load it through the shared DSContainer, find the row by its custom
 * key, create a detached row if none is found, attach the ColorId handler and copy the values. The
 * row is then added, and the IVA_088 row flagged, only when AreaUpd is set, after which the
 * handler is detached.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using RALNELIA.Iva.Base.Serv_PerSysTracont;
using Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Iva.Base.Serv_Persistenza;

namespace RALNELIA.Iva.Base.Doap_TraIva
{
    public partial class DoapTraIva
    {
        #region trasf event handler

        /// <summary>
        /// Supplies the ColorId object that _AntiElusione attaches to each section row before
        /// copying and detaches afterwards. Neither constructor assigns it, so it must be set
        /// before _AntiElusione runs.
        /// </summary>
        private TrasferimentiEventHandler _objTrasferimentiEventHandler;
        
        #endregion

        #region field

        /// <summary>
        /// Public dataset handed to the constructor; _SetCurrRecordsAna picks the current IVA_001
        /// and IVA_088 rows from it.
        /// </summary>
        public dsAnagraficaIva dsAnagraficaIva = null;
        /// <summary>
        /// Current declaration row. Its KeyDic and Sys_NumArc become the parent key, archive number
        /// and numeric declaration number of every section row that _AntiElusione creates.
        /// </summary>
        private dsAnagraficaIva._IVA_001Row _drAnagragraficaIva = null;
        /// <summary>
        /// Current IVA_088 row. _AntiElusione reads ChkLst_TraContYes and sets RichH or RichL on
        /// it, so it must not be null when that method runs.
        /// </summary>
        private dsAnagraficaIva._IVA_088Row _drQuadriCompilatiIva = null;
        private DataSet _dsCodCampiPrincipale = null;
        private StreamWriter _swFileLogJaltevia = null;
        private bool _bolAccessoJaltevia;
        private string _strNumArcIva = "";
        private string _strCurrDichIva = "";
        private bool _bolUtenteAutorizzato = false;
        private short _shrFormCount = 0;
        /// <summary>
        /// Public result flag; the constructor resets it to false.
        /// </summary>
        public bool Eseguito = false;
        public short Tentativo = 0;
        private dynamic _objProgram;
        private DataSetBase _dsResult_ExtCercaCTB = null;
        private DataSetBase _dsResult_ControlloAziendaCTB = null;
        private DbConfig _objDbConfig;
        private Configuration _objConf = null;
        private dsTmpTraIva _dsTmpTraIva;
        private string _strAzienda;
        private dynamic _clsNet = null;
        private int _FormHwnd = 0;
        private bool _bolOpenCont = false;
        private StreamWriter _swFileLogCont = null;
        private bool _bolOpenContDich = false;
        private StreamWriter _swFileLogContDich = null;
        private bool _bolOpenAnti = false;
        private StreamWriter _swFileLogAnti = null;
        private bool _bolOpenAntiDich = false;
        private StreamWriter _swFileLogAntiDich = null;
        private DataSetBase _dsElencoDich;
        private dsIVA_070._IVA_070Row _dr070;
        private string _strCurrCodFis = "";
        private bool _bolWriteQua = false;
        private int _intFlagQuadroChiuso = 0;
        /// <summary>
        /// Created at declaration, so these collections are never null, even after the
        /// parameterless constructor.
        /// </summary>
        private List<string> _lstDichDelete = new List<string>();
        private Dictionary<string, string> _dctPronStaDatIva = new Dictionary<string, string>();
        private Provenienza _eProvenienza;
        /// <summary>
        /// Static, so one value is shared by every instance of the class.
        /// </summary>
        private static Profile _objProfile;

        private string _strDrvPrgIva = "";
        private string _strDrvArcIva = "";
        private string _strDCon = "";
        private string _strPCon = "";
        private string _strSimulazione = "";
        private short _shrTipoDichiarazione = 0;

        /// <summary>
        /// One loader per instance, used for every section table that _AntiElusione loads.
        /// </summary>
        DSContainer _objDsContanier = new DSContainer();
        
        private bool _bolContabilita = false;
        private bool _bolAntiElusione = false;

        private bool _bolContabilitaVL = false;

        private DataSetBase _dsT160Comuni = null;

        #endregion

        #region constructor

        /// <summary>
        /// Leaves every field at its initializer and picks no current rows, so _AntiElusione cannot
        /// be used on an instance built this way until those rows are set.
        /// </summary>
        public DoapTraIva() { }

        public DoapTraIva(dsAnagraficaIva objdsAnagraficaIva,
            string strNumArc,
            DataSet dsCodCampiPrincipale,
            bool bolUtenteAutorizzato,
            bool bolAccessoJaltevia,
            short shrFormCount,
            DbConfig objDbConfig,
            Configuration objConf,
            object clsNET,
            int FormHwnd)

        {
            _strNumArcIva = strNumArc;

            dsAnagraficaIva = objdsAnagraficaIva;

            // Called without key or archive, so it takes the first IVA_001 row and, if present,
            // the first IVA_088 row of the dataset just stored.
            _SetCurrRecordsAna(dsAnagraficaIva);

            _dsCodCampiPrincipale = dsCodCampiPrincipale;
            _bolUtenteAutorizzato = bolUtenteAutorizzato;
            _bolAccessoJaltevia = bolAccessoJaltevia;
            _shrFormCount = shrFormCount;
            _objDbConfig = objDbConfig;
            _objConf = objConf;
            _clsNet = clsNET;
            _FormHwnd = FormHwnd;
            Eseguito = false;

            // Stored as dynamic, so any member used on it is resolved at run time.
            _objProgram = SHRGestioneUtenti.GetProg(SHRGestioneUtenti.Procedure.Iva, SHRGestioneUtenti.ProcedureAnno.Attuale, "");            
        }

        /// <summary>
        /// Picks the current rows in one of two ways: by key and archive number, or by falling back
        /// to the first row of each table.
        /// </summary>
        private void _SetCurrRecordsAna(dsAnagraficaIva objdsAnagraficaIva, string strKeyDic = "", string strNumArc = "")
        {

            // Both values must be non-empty for the lookup by key; if only one is supplied, the
            // first-row branch is used instead.
            if (strKeyDic != "" && strNumArc != "")
            {
                _drAnagragraficaIva = objdsAnagraficaIva._IVA_001.FindByKey(strKeyDic, strNumArc);
                // The IVA_088 lookup uses the same key and archive plus the fixed custom key
                // "0880000".
                _drQuadriCompilatiIva = objdsAnagraficaIva._IVA_088.FindByKey(strKeyDic, "0880000", strNumArc);
            }
            else if (objdsAnagraficaIva._IVA_001.Rows.Count > 0)
            {
                // If IVA_001 is empty, neither branch runs and both fields keep their previous
                // values.
                _drAnagragraficaIva = objdsAnagraficaIva._IVA_001[0];

                // The IVA_088 row is only replaced when that table has rows; otherwise the field
                // keeps its previous value.
                if (objdsAnagraficaIva._IVA_088.Rows.Count > 0)
                    _drQuadriCompilatiIva = objdsAnagraficaIva._IVA_088[0];
            }


        }

        #endregion

        #region properties

        #endregion

        #region event

        #endregion

        #region funzioni private
        
        /// <summary>
        /// Moves one X805AE row into section rows whose custom keys are built from shrNumInterc.
        /// IVA_023 gets the credit, debit, Sub, Liq and AccDov values, IVA_019 gets L21, L31 and
        /// sometimes L23, and IVA_018 gets Provenienza. It ends by calling _AzzeraQua("VP") when
        /// Provenienza is "X".
        /// </summary>
        private void _AntiElusione(short shrNumInterc, dsTmpTraIva.X805AERow dr805)
        {
            Bridator.Framework.Base.Serv_DefBase.Conditions condition;
            string strFilterItem;

            dsTmpTraIva.X805AEDataTable tb = _dsTmpTraIva.X805AE;

            dsIVA_023 ds023 = new dsIVA_023();
            dsIVA_023._IVA_023Row dr023 = null;
            DataRow[] dr;
            dsIVA_023._IVA_023DataTable tb023 = ds023._IVA_023;

            // Builds the load condition and filter for this table and shrNumInterc; the same pair
            // of variables is reused for every later section.
            _PrepareCondition(ds023._IVA_023.TableName, out condition, out strFilterItem, shrNumInterc);

            // The matching rows come back through dr, and the result is cast with "as", so a
            // dataset of another type yields null.
            ds023 = _objDsContanier.Load(ds023, ds023._IVA_023.TableName, condition, strFilterItem, out dr, true) as dsIVA_023;

            // The key is the table code followed by shrNumInterc padded to four digits, e.g. 7
            // gives "0230007". Values over four digits are not cut, so 12345 gives "02312345".
            var strChiaveCustom = "023" + shrNumInterc.ToString().PadLeft(4, '0');

            // When Load returns no row array, or no row has this key, a new row is built below.
            if(dr != null)
                dr023 = dr.ToList().Find(x => x[ds023._IVA_023.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom) as dsIVA_023._IVA_023Row;

            //aggiunta riga IVA_023
            if (dr023 == null)
            {
                dr023 = ds023._IVA_023.New_IVA_023Row();
                dr023.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr023.ChiaveCustom = strChiaveCustom;
                dr023.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                // int.Parse requires KeyDic to be integer text, e.g. "15" gives 15; any other text
                // throws FormatException.
                dr023.Sys_NumDic = int.Parse(dr023.ChiavePadre);
                // A new row starts with AreaUpd false.
                dr023.AreaUpd = false;
            }

            dsIVA_024 ds024 = new dsIVA_024();
            dsIVA_024._IVA_024Row dr024 = null;
            dsIVA_024._IVA_024DataTable tb024 = ds024._IVA_024;

            _PrepareCondition(ds024._IVA_024.TableName, out condition, out strFilterItem, shrNumInterc);

            ds024 = _objDsContanier.Load(ds024, ds024._IVA_024.TableName, condition, strFilterItem, out dr, true) as dsIVA_024;

            strChiaveCustom = "024" + shrNumInterc.ToString().PadLeft(4, '0');

            if (dr != null)
                dr024 = dr.ToList().Find(x => x[ds024._IVA_024.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom) as dsIVA_024._IVA_024Row;

            //aggiunta riga IVA_024
            if (dr024 == null)
            {
                dr024 = ds024._IVA_024.New_IVA_024Row();
                dr024.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr024.ChiaveCustom = strChiaveCustom;
                dr024.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                dr024.Sys_NumDic = int.Parse(dr024.ChiavePadre);
                dr024.AreaUpd = false;
            }

            // The handler is attached before the assignments, and AreaUpd is only read after them
            // while it is still attached.
            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr023);

            dr023.Gen_Crediti = dr805.X805_Gen_Crediti;
            dr023.Feb_Crediti = dr805.X805_Feb_Crediti;
            dr023.Mar_Crediti = dr805.X805_Mar_Crediti;
            dr023.I_Crediti = dr805.X805_I_Crediti;
            dr023.Apr_Crediti = dr805.X805_Apr_Crediti;
            dr023.Mag_Crediti = dr805.X805_Mag_Crediti;
            dr023.Giu_Crediti = dr805.X805_Giu_Crediti;
            dr023.II_Crediti = dr805.X805_II_Crediti;
            dr023.Lug_Crediti = dr805.X805_Lug_Crediti;
            dr023.Ago_Crediti = dr805.X805_Ago_Crediti;
            dr023.Set_Crediti = dr805.X805_Set_Crediti;
            dr023.III_Crediti = dr805.X805_III_Crediti;
            dr023.Ott_Crediti = dr805.X805_Ott_Crediti;
            dr023.Nov_Crediti = dr805.X805_Nov_Crediti;
            dr023.Dic_Crediti = dr805.X805_Dic_Crediti;
            dr023.IV_Crediti = dr805.X805_IV_Crediti;

            dr023.Gen_Debiti = dr805.X805_Gen_Debiti;
            dr023.Feb_Debiti = dr805.X805_Feb_Debiti;
            dr023.Mar_Debiti = dr805.X805_Mar_Debiti;
            dr023.I_Debiti = dr805.X805_I_Debiti;
            dr023.Apr_Debiti = dr805.X805_Apr_Debiti;
            dr023.Mag_Debiti = dr805.X805_Mag_Debiti;
            dr023.Giu_Debiti = dr805.X805_Giu_Debiti;
            dr023.II_Debiti = dr805.X805_II_Debiti;
            dr023.Lug_Debiti = dr805.X805_Lug_Debiti;
            dr023.Ago_Debiti = dr805.X805_Ago_Debiti;
            dr023.Set_Debiti = dr805.X805_Set_Debiti;
            dr023.III_Debiti = dr805.X805_III_Debiti;
            dr023.Ott_Debiti = dr805.X805_Ott_Debiti;
            dr023.Nov_Debiti = dr805.X805_Nov_Debiti;
            dr023.Dic_Debiti = dr805.X805_Dic_Debiti;
            dr023.IV_Debiti = dr805.X805_IV_Debiti;

            // Sub and Liq values pass through Tracont.OkBarr, while credits, debits and AccDov are
            // copied unchanged.
            dr023.Gen_Sub = Tracont.OkBarr(dr805.X805_Gen_Sub);
            dr023.Feb_Sub = Tracont.OkBarr(dr805.X805_Feb_Sub);
            dr023.Mar_Sub = Tracont.OkBarr(dr805.X805_Mar_Sub);
            dr023.I_Sub = Tracont.OkBarr(dr805.X805_I_Sub);
            dr023.Apr_Sub = Tracont.OkBarr(dr805.X805_Apr_Sub);
            dr023.Mag_Sub = Tracont.OkBarr(dr805.X805_Mag_Sub);
            dr023.Giu_Sub = Tracont.OkBarr(dr805.X805_Giu_Sub);
            dr023.II_Sub = Tracont.OkBarr(dr805.X805_II_Sub);
            dr023.Lug_Sub = Tracont.OkBarr(dr805.X805_Lug_Sub);
            dr023.Ago_Sub = Tracont.OkBarr(dr805.X805_Ago_Sub);
            dr023.Set_Sub = Tracont.OkBarr(dr805.X805_Set_Sub);
            dr023.III_Sub = Tracont.OkBarr(dr805.X805_III_Sub);
            dr023.Ott_Sub = Tracont.OkBarr(dr805.X805_Ott_Sub);
            dr023.Nov_Sub = Tracont.OkBarr(dr805.X805_Nov_Sub);
            dr023.Dic_Sub = Tracont.OkBarr(dr805.X805_Dic_Sub);
            dr023.IV_Sub = Tracont.OkBarr(dr805.X805_IV_Sub);

            dr023.I_Liq = Tracont.OkBarr(dr805.X805_I_Liq);
            dr023.II_Liq = Tracont.OkBarr(dr805.X805_II_Liq);
            dr023.III_Liq = Tracont.OkBarr(dr805.X805_III_Liq);
            dr023.IV_Liq = Tracont.OkBarr(dr805.X805_IV_Liq);

            dr023.AccDov = dr805.X805_AccDov;

            // A detached row is added to its table only when AreaUpd is true; otherwise a new row
            // stays detached and outside ds023.
            if (dr023.AreaUpd)
            {
                if (dr023.RowState == DataRowState.Detached)
                    ds023._IVA_023.Add_IVA_023Row(dr023);
                
                // The IVA_024 row gets no values in this method. Its attachment depends on the
                // IVA_023 row's AreaUpd, not on its own.
                if(dr024.RowState == DataRowState.Detached)
                    ds024._IVA_024.Add_IVA_024Row(dr024);

                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr023.ForzaDati, ds023);
                // The IVA_023 change sets RichH, the same flag the IVA_018 block sets.
                _drQuadriCompilatiIva.RichH = "X";
            }

            // Removed in both branches, so each row is attached only while its own values are
            // copied.
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr023);

            #region quadro TR                        

            dsIVA_019 ds019 = new dsIVA_019();
            dsIVA_019._IVA_019Row dr019 = null;
            dsIVA_019._IVA_019DataTable tb019 = ds019._IVA_019;

            _PrepareCondition(ds019._IVA_019.TableName, out condition, out strFilterItem, shrNumInterc);

            ds019 = _objDsContanier.Load(ds019, ds019._IVA_019.TableName, condition, strFilterItem, out dr, true) as dsIVA_019;

            // The same key scheme is used with the code "019", e.g. shrNumInterc 7 gives
            // "0190007".
            strChiaveCustom = "019" + shrNumInterc.ToString().PadLeft(4, '0');

            if (dr != null)
                dr019 = dr.ToList().Find(x => x[ds019._IVA_019.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom) as dsIVA_019._IVA_019Row;

            //aggiunta riga IVA_019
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

            // Convert.ToInt64 throws OverflowException for values outside the long range.
            dr019.L21 = Convert.ToInt64(dr805.X805_L21);
            dr019.L31 = Convert.ToInt64(dr805.X805_L31);
            // L23 is copied only when ChkLst_TraContYes is not "X"; otherwise the row keeps its
            // current L23, which is the column default on a new row.
            if(_drQuadriCompilatiIva.ChkLst_TraContYes != "X")
                dr019.L23 = Convert.ToInt64(dr805.X805_L23);

            if (dr019.AreaUpd)
            {
                if (dr019.RowState == DataRowState.Detached)
                    ds019._IVA_019.Add_IVA_019Row(dr019);

                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr019.ForzaDati, ds019);
                // The IVA_019 change sets RichL, not RichH.
                _drQuadriCompilatiIva.RichL = "X";
            }

            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr019);

            #endregion

            dsIVA_018 ds018 = new dsIVA_018();
            dsIVA_018._IVA_018Row dr018 = null;
            dsIVA_018._IVA_018DataTable tb018 = ds018._IVA_018;

            _PrepareCondition(ds018._IVA_018.TableName, out condition, out strFilterItem, shrNumInterc);

            ds018 = _objDsContanier.Load(ds018, ds018._IVA_018.TableName, condition, strFilterItem, out dr, true) as dsIVA_018;

            strChiaveCustom = "018" + shrNumInterc.ToString().PadLeft(4, '0');

            if (dr != null)
                dr018 = dr.ToList().Find(x => x[ds018._IVA_018.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom) as dsIVA_018._IVA_018Row;

            //aggiunta riga IVA_018
            if (dr018 == null)
            {
                dr018 = ds018._IVA_018.New_IVA_018Row();
                dr018.ChiavePadre = _drAnagragraficaIva.KeyDic;
                dr018.ChiaveCustom = strChiaveCustom;
                dr018.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
                dr018.Sys_NumDic = int.Parse(dr018.ChiavePadre);
                dr018.AreaUpd = false;
            }

            // IVA_018 gets the same handler registration as the other sections. Only the
            // Provenienza value is transferred to it.
            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr018);

            // Provenienza is the only value transferred to IVA_018.
            dr018.Provenienza = Tracont.OkBarr(dr805.X805_Provenienza);

            // Unlike IVA_023 and IVA_019, no ControllaForzaturaQuadro call is made for IVA_018.
            if (dr018.AreaUpd)
            {
                if (dr018.RowState == DataRowState.Detached)
                    ds018._IVA_018.Add_IVA_018Row(dr018);               
                
                _drQuadriCompilatiIva.RichH = "X";
            }

            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr018);

            // Runs whether or not AreaUpd was set, because it tests the value just assigned, after
            // the handler has been removed.
            if (dr018.Provenienza == "X")
                _AzzeraQua("VP");
        }

        #endregion
    }
}
