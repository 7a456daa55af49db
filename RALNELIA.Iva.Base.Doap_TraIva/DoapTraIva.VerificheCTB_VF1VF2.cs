/*
 * Verifies the link to an accounting company and moves X802 amounts into the IVA_022 and IVA_025
 * rows of the current declaration. _ExtCercaCTB resolves a company code from the registry's fiscal
 * code, and _ControlloAziendaCTB checks that company's yearly record for the automatic VAT export
 * flag. Both keep their query result in a DataSet field, so the query only runs while that field
 * is null. _GetTabParamOK reads one parameter column from IVA_070. _VF1, _VF2 and _VF2_D each load
 * or create the row for one shrNumInterc, copy values into it inside a shadow opened on
 * _objTrasferimentiEventHandler.ColorId, and either keep the changes and flag the section or roll
 * them back, depending on _bolWriteQua.
 */
using System;
using System.Linq;
using System.Data;
using Bridator.Iva.Base.Serv_Persistenza;
using RALNELIA.Iva.Base.Serv_PerSysTracont;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using Bridator.Framework.Base.Serv_Utility;


namespace RALNELIA.Iva.Base.Doap_TraIva
{
	public partial class DoapTraIva
	{
		#region methods

		#region _VERIFICHE
		/// <summary>
		/// Returns the PK_CodiceAzienda of the single company whose registry record matches the
		/// fiscal code. It returns an empty string when the lookup yields no row or more than one,
		/// and it logs each check's outcome.
		/// </summary>
		string _ExtCercaCTB()
		{
			string strRetVal = "";
			string strSQL;
			bool bolOk = true;

			// modifica per controllare i primi 16 gg e 1 sub size
			var strCodiceFiscale = _drAnagragraficaIva.KeyCodFis.PadRight(17);//Nuova formattazione codice fiscale

			// Azienda
			if (_dsResult_ExtCercaCTB == null)
			{
				// KeyCodFis was padded to 17 characters so that Left(16) gives the fiscal code and
				// Right(1) the sub-id character. For a 16-character code the 17th character is a
				// space, which selects rows with a blank or NULL A001_SubIns below. Quotes are
				// doubled so the values stay inside the SQL string literals.
				strSQL = "SELECT TabAna.*, TabCtb.* " +
					"FROM " + _PrepareTable("ITANAGRAARC", "A001DatiAnagrafica") + " AS TabAna " +
					"INNER JOIN " + _PrepareTable("ITCONTABTAB", "T001Aziende") + " AS TabCtb " +
					"ON TabAna.PK_NumIdAna = TabCtb.T001_NumIdAna " +
					"WHERE TabAna.A001_CodFis = '" + strCodiceFiscale.Left(16).Replace("'", "''") + "' ";

				// Sub-id partita IVA
				if (strCodiceFiscale.Right(1) != " ")
					strSQL += "AND TabAna.A001_SubIns = '" + strCodiceFiscale.Right(1).Replace("'", "''") + "'";
				else
					strSQL += "AND (TabAna.A001_SubIns = ' ' OR TabAna.A001_SubIns IS NULL)";

				var objCDB = new Bridator.Framework.Base.Acda_AccessoBase.ComandiDB();
				// With a single shared database the query runs there; otherwise it runs against
				// the separate ITANAGRAARC database.
				var strDb = (_objDbConfig.DbUnico) ? _objDbConfig.NomeDbUnico : "ITANAGRAARC";
				_dsResult_ExtCercaCTB = objCDB.EseguiAggregazione(strDb, strSQL);
			}

			// A null DataSet, a missing table or an empty table all count as a failed lookup.
			if ((_dsResult_ExtCercaCTB == null) || (_dsResult_ExtCercaCTB.Tables.Count == 0) || (_dsResult_ExtCercaCTB.Tables[0].Rows.Count == 0))
				bolOk = false;
			PrintLog_Jaltevia("ExtCercaCTB - Azienda presente " + (bolOk ? "OK" : "FALLITO"));
			if (bolOk)
			{
				// More than one match also fails, so an ambiguous fiscal code yields an empty
				// string rather than picking one of the rows.
				bolOk = (_dsResult_ExtCercaCTB.Tables[0].Rows.Count == 1);
				PrintLog_Jaltevia("ExtCercaCTB - Test una sola azienda " + (bolOk ? "OK" : "FALLITO"));

			}
			if (bolOk)
				strRetVal = _dsResult_ExtCercaCTB.Tables[0].Rows[0]["PK_CodiceAzienda"].ToString();
			PrintLog_Jaltevia("ExtCercaCTB - End");
			return strRetVal;
		}



		/// <summary>
		/// Returns true only when all of these hold: the company's A055 record for the
		/// CommonLibrary.Ambient.Anno_Prec year exists exactly once, A055_ExpAutoIva is set, and,
		/// if A055_ExpAutoIvaData holds a date, _CheckDataOraVar accepts it against the accounting
		/// date and time on _drQuadriCompilatiIva. The result is kept in
		/// _dsResult_ControlloAziendaCTB, so strAzienda only affects the query while that field is
		/// null.
		/// </summary>
		bool _ControlloAziendaCTB(string strAzienda)
		{
			bool bolRetVal = true;
			if (_dsResult_ControlloAziendaCTB == null)
			{
				// The table name is built from ITCONTABARC- plus the company code. In
				// single-database mode the rows of every company share one table, so Pk_IdArc is
				// filtered too, with strAzienda inserted without quotes.
				string strSQL = "SELECT * " +
				"FROM " + _PrepareTable("ITCONTABARC-" + strAzienda, "A055DatiAziendaAnnuali") + " AS Tab55 " +
				"WHERE PK_Anno = " + CommonLibrary.Ambient.Anno_Prec + " " + (_objDbConfig.DbUnico ? " AND Tab55.Pk_IdArc = " + strAzienda : "");
				var objCDB = new Bridator.Framework.Base.Acda_AccessoBase.ComandiDB();
				var strDb = (_objDbConfig.DbUnico) ? _objDbConfig.NomeDbUnico : "ITCONTABARC-" + strAzienda;
				_dsResult_ControlloAziendaCTB = objCDB.EseguiAggregazione(strDb, strSQL);
			}

			if ((_dsResult_ControlloAziendaCTB == null) || (_dsResult_ControlloAziendaCTB.Tables.Count == 0) || (_dsResult_ControlloAziendaCTB.Tables[0].Rows.Count == 0))
				bolRetVal = false;

			if (bolRetVal)
				bolRetVal = (_dsResult_ControlloAziendaCTB.Tables[0].Rows.Count == 1);
			if (bolRetVal)
				bolRetVal = (bool)(_dsResult_ControlloAziendaCTB.Tables[0].Rows[0]["A055_ExpAutoIva"]);

			if (bolRetVal)
			{
				// A DBNull date converts to an empty string, so a missing date leaves the result
				// true; a date equal to DateTime.MinValue is treated the same way.
				string strTmp = _dsResult_ControlloAziendaCTB.Tables[0].Rows[0]["A055_ExpAutoIvaData"].ToString();
				if (!string.IsNullOrEmpty(strTmp.Trim()))
				{
					if ((DateTime)_dsResult_ControlloAziendaCTB.Tables[0].Rows[0]["A055_ExpAutoIvaData"] > DateTime.MinValue)
						bolRetVal = _CheckDataOraVar((DateTime)_dsResult_ControlloAziendaCTB.Tables[0].Rows[0]["A055_ExpAutoIvaData"],
							                         _drQuadriCompilatiIva.Var_DataContab,
							                         _drQuadriCompilatiIva.Var_OraContab);
				}
			}
			return bolRetVal;
		}

		/// <summary>
		/// Reads the first row of IVA_070, selecting CollegaConta or, when bolChkConversione is
		/// true, CheckConversione. It returns true when that value is 0 or DBNull. Rows[0] is read
		/// directly, so the table must yield at least one row, and a non-null value must be a
		/// short. For example, a stored 1 returns false, and a NULL leaves the default 0 and
		/// returns true.
		/// </summary>
		static bool _GetTabParamOK(bool bolChkConversione = false)
		{
			short m_shrCollegaConta = 0;
			var dsParCm = new dsIVA_070();
			var objCDB = new Bridator.Framework.Base.Acda_AccessoBase.ComandiDB();
			Bridator.Framework.Base.Serv_DefBase.DataSetBase dsResult;
			var objSelCol = new Bridator.Framework.Base.Acda_Accesso.SQLHelper.SelectColumns();
			if (!bolChkConversione)
				objSelCol.AddColumnPrinc(dsParCm._IVA_070.CollegaContaColumn.ColumnName);
			else
				objSelCol.AddColumnPrinc(dsParCm._IVA_070.CheckConversioneColumn.ColumnName);
			var objSQLHelper = new Bridator.Framework.Base.Acda_Accesso.SQLHelper(0, dsParCm._IVA_070.TableName, objSelCol);
			dsResult = objCDB.EseguiAggregazione(dsParCm._IVA_070.NomeDatabase, objSQLHelper.CreateSQL());
			if (dsResult.Tables[0].Rows[0][0] != System.Convert.DBNull)
				m_shrCollegaConta = (short)dsResult.Tables[0].Rows[0][0];

			return m_shrCollegaConta == 0;
		}




		#endregion

		#region _DATI

		/// <summary>
		/// Copies the G1 amounts of dr802 into the IVA_022 row for shrNumInterc, creating that row
		/// when none exists. The amounts are kept only when _bolWriteQua is set. G1_12 is copied
		/// only when strPar3 is "1" and bolFlagconversione is false; otherwise the row keeps its
		/// previous G1_12.
		/// </summary>
		void _VF1(short shrNumInterc, dsTmpTraIva.X802DatRow dr802, string strPar3, bool bolFlagconversione)
		{
			Bridator.Framework.Base.Serv_DefBase.Conditions objCondition;
			string strFilter;

			dsTmpTraIva.X802DatDataTable dt802 = _dsTmpTraIva.X802Dat;

			// Cerca dati in iva_022
			var dsIVA_022 = new dsIVA_022();
			dsIVA_022._IVA_022Row dr022 = null;

			System.Data.DataRow[] foundRows;
			var dt022 = dsIVA_022._IVA_022;
			// The container load returns candidate rows through foundRows, and the row used is
			// then picked by ChiaveCustom.
			_PrepareCondition(dsIVA_022._IVA_022.TableName, out objCondition, out strFilter, shrNumInterc);
			dsIVA_022 = (dsIVA_022)_objDsContanier.Load(dsIVA_022, dsIVA_022._IVA_022.TableName, objCondition, strFilter, out foundRows, true);
			// The key is the table code plus shrNumInterc padded to four digits, so 7 gives
			// "0220007". _VF2 and _VF2_D build the same shape with "025".
			string strChiaveCustom = "022" + shrNumInterc.ToString().PadLeft(4, '0');
			if (foundRows != null)
				// SUCCESSIVA
				dr022 = (dsIVA_022._IVA_022Row)foundRows.ToList().Find(x => x[dsIVA_022._IVA_022.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);
			if (dr022 == null)
			{
				// PRIMA VOLTA
				dr022 = dsIVA_022._IVA_022.New_IVA_022Row();
				dr022.ChiavePadre = _drAnagragraficaIva.KeyDic;
				dr022.ChiaveCustom = strChiaveCustom;
				dr022.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
				dr022.Sys_NumDic = int.Parse(dr022.ChiavePadre);
				dr022.AreaUpd = false;
			}

			// The handler is attached and the shadow opened before any field is assigned, so the
			// assignments below are tracked and can be undone with RestoreShadow. The matching
			// CloseShadow and RemoveEventHandler run at the end of the method.
			_objTrasferimentiEventHandler.ColorId.AddEventHandler(dr022);

			_objTrasferimentiEventHandler.ColorId.CreateShadow();
			// Inizializza quadro ed areapers

			dr022.G1_1Cor = OkCampoDecimal(dr802, dt802.X802_G1_1CorColumn);
			dr022.G1_1Cos = OkCampoDecimal(dr802, dt802.X802_G1_1CosColumn);
			dr022.G1_2Cor = OkCampoDecimal(dr802, dt802.X802_G1_2CorColumn);
			dr022.G1_2Cos = OkCampoDecimal(dr802, dt802.X802_G1_2CosColumn);
			dr022.G1_3Cor = OkCampoDecimal(dr802, dt802.X802_G1_3CorColumn);
			dr022.G1_3Cos = OkCampoDecimal(dr802, dt802.X802_G1_3CosColumn);
			dr022.G1_4DiCui = OkCampoDecimal(dr802, dt802.X802_G1_4DiCuiColumn);
			dr022.G1_4DiCuiArt1 = OkCampoDecimal(dr802, dt802.X802_G1_4DiCuiArt1Column);
			dr022.G1_6 = OkCampoDecimal(dr802, dt802.X802_G1_6Column);
			if (strPar3 == "1" && !bolFlagconversione)
				dr022.G1_12 = OkCampoDecimal(dr802, dt802.X802_G1_12Column);
			// This block runs only when AreaUpd is true after the assignments and writing is
			// enabled. A new row is then added to the table, the forced-data check runs, and
			// section S1 is marked as requested with "X".
			if (dr022.AreaUpd && _bolWriteQua)
			{
				if (dr022.RowState == DataRowState.Detached)
					dsIVA_022._IVA_022.Add_IVA_022Row(dr022);

				_objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr022.ForzaDati, dsIVA_022);
				_drQuadriCompilatiIva.RichF_S1 = "X";
			}

			// Richiamo la routine solo se richiesta la transazione
			if (!_bolWriteQua && dr022.RowState == DataRowState.Modified)
				dr022.RejectChanges();

			
			// When not writing, changes to an existing row were just rejected and the shadow is
			// restored here. A new row was never added to the table, so it is simply dropped.
			if (!_bolWriteQua) _objTrasferimentiEventHandler.ColorId.RestoreShadow();

			_objTrasferimentiEventHandler.ColorId.CloseShadow();

			_objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr022);

		}

		/// <summary>
		/// Follows the same flow as _VF1 for the G2 and X amounts, but targets the IVA_025 row and
		/// marks section S2. TipoReg is copied as a string, and G2_13 is copied only when strPar3
		/// is "1" and bolFlagconversione is false.
		/// </summary>
		void _VF2(short shrNumInterc, dsTmpTraIva.X802DatRow dr802, string strPar3, bool bolFlagconversione)
		{
			Bridator.Framework.Base.Serv_DefBase.Conditions objCondition;
			string strFilter;
			dsTmpTraIva.X802DatDataTable dt802 = _dsTmpTraIva.X802Dat;
			// Cerca dati in iva_025
			var dsIVA_025 = new dsIVA_025();
			dsIVA_025._IVA_025Row dr025 = null;

			System.Data.DataRow[] foundRows;
			var dt025 = dsIVA_025._IVA_025;
			_PrepareCondition(dsIVA_025._IVA_025.TableName, out objCondition, out strFilter, shrNumInterc);
			dsIVA_025 = (dsIVA_025)_objDsContanier.Load(dsIVA_025, dsIVA_025._IVA_025.TableName, objCondition, strFilter, out foundRows, true);
			string strChiaveCustom = "025" + shrNumInterc.ToString().PadLeft(4, '0');
			if (foundRows != null)
				// SUCCESSIVA
				dr025 = (dsIVA_025._IVA_025Row)foundRows.ToList().Find(x => x[dsIVA_025._IVA_025.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);
			if (dr025 == null)
			{
				// PRIMA VOLTA
				dr025 = dsIVA_025._IVA_025.New_IVA_025Row();
				dr025.ChiavePadre = _drAnagragraficaIva.KeyDic;
				dr025.ChiaveCustom = strChiaveCustom;
				dr025.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
				dr025.Sys_NumDic = int.Parse(dr025.ChiavePadre);
				dr025.AreaUpd = false;
			}

			_objTrasferimentiEventHandler.ColorId.AddEventHandler(dr025);

			_objTrasferimentiEventHandler.ColorId.CreateShadow();

			dr025.TipoReg = OkCampoString(dr802, dt802.X802_TipoRegColumn);
			dr025.G2_1 = OkCampoDecimal(dr802, dt802.X802_G2_1Column);
			dr025.G2_2Ali4 = OkCampoDecimal(dr802, dt802.X802_G2_2Ali4Column);
			dr025.G2_2Ali10 = OkCampoDecimal(dr802, dt802.X802_G2_2Ali10Column);
			dr025.G2_2Ali22 = OkCampoDecimal(dr802, dt802.X802_G2_2Ali22Column);
			dr025.G2_3 = OkCampoDecimal(dr802, dt802.X802_G2_3Column);
			dr025.G2_5 = OkCampoDecimal(dr802, dt802.X802_G2_5Column);
			// The DiCui amounts go through XmlCampoNoZero with the column name rather than a
			// direct property assignment.
			XmlCampoNoZero(dr025, dsIVA_025._IVA_025.G2_5_DiCuiColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_G2_5_DiCuiColumn));
			XmlCampoNoZero(dr025, dsIVA_025._IVA_025.G2_5_DiCuiArt1Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_G2_5_DiCuiArt1Column));
			dr025.G2_10Ali4 = OkCampoDecimal(dr802, dt802.X802_G2_10Ali4Column);
			dr025.G2_10Ali10 = OkCampoDecimal(dr802, dt802.X802_G2_10Ali10Column);
			dr025.G2_10Ali22 = OkCampoDecimal(dr802, dt802.X802_G2_10Ali22Column);
			dr025.G2_11 = OkCampoDecimal(dr802, dt802.X802_G2_11Column);
			dr025.G2_12 = OkCampoDecimal(dr802, dt802.X802_G2_12Column);
			XmlCampoNoZero(dr025, dsIVA_025._IVA_025.G2_12_DiCuiColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_G2_12_DiCuiColumn));
			XmlCampoNoZero(dr025, dsIVA_025._IVA_025.G2_12_DiCuiArt1Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_G2_12_DiCuiArt1Column));
			if (strPar3 == "1" && !bolFlagconversione)
				dr025.G2_13 = OkCampoDecimal(dr802, dt802.X802_G2_13Column);
			dr025.G2_16Ali4 = OkCampoDecimal(dr802, dt802.X802_G2_16Ali4Column);
			dr025.G2_16Ali10 = OkCampoDecimal(dr802, dt802.X802_G2_16Ali10Column);
			dr025.G2_16Ali22 = OkCampoDecimal(dr802, dt802.X802_G2_16Ali22Column);
			// CalcG2_16 becomes 1 when any of the three G2_16 amounts is non-zero, for example 0,
			// 150, 0. It is never reset here, so a reused row whose three amounts are all zero
			// keeps its previous value.
			if (dr025.G2_16Ali4 != 0 || dr025.G2_16Ali10 != 0 || dr025.G2_16Ali22 != 0)
				dr025.CalcG2_16 = 1;
			dr025.G2_17 = OkCampoDecimal(dr802, dt802.X802_G2_17Column);
			dr025.G2_20Ali4 = OkCampoDecimal(dr802, dt802.X802_G2_20Ali4Column);
			dr025.G2_20Ali10 = OkCampoDecimal(dr802, dt802.X802_G2_20Ali10Column);
			dr025.G2_20Ali22 = OkCampoDecimal(dr802, dt802.X802_G2_20Ali22Column);
			dr025.G2_21 = OkCampoDecimal(dr802, dt802.X802_G2_21Column);
			dr025.X1c1 = OkCampoDecimal(dr802, dt802.X802_X1c1Column);
			dr025.X1c2 = OkCampoDecimal(dr802, dt802.X802_X1c2Column);
			dr025.X1c3 = OkCampoDecimal(dr802, dt802.X802_X1c3Column);
			dr025.X2c1 = OkCampoDecimal(dr802, dt802.X802_X2c1Column);
			dr025.X2c2 = OkCampoDecimal(dr802, dt802.X802_X2c2Column);
			dr025.X2c3 = OkCampoDecimal(dr802, dt802.X802_X2c3Column);
			dr025.X3c1 = OkCampoDecimal(dr802, dt802.X802_X3c1Column);
			dr025.X3c2 = OkCampoDecimal(dr802, dt802.X802_X3c2Column);
			dr025.X3c3 = OkCampoDecimal(dr802, dt802.X802_X3c3Column);
			dr025.X4c1 = OkCampoDecimal(dr802, dt802.X802_X4c1Column);
			dr025.X4c2 = OkCampoDecimal(dr802, dt802.X802_X4c2Column);
			dr025.X4c3 = OkCampoDecimal(dr802, dt802.X802_X4c3Column);

			// Same write rule as in _VF1, but the flag set is RichF_S2.
			if (dr025.AreaUpd && _bolWriteQua)
			{
				if (dr025.RowState == DataRowState.Detached)
					dsIVA_025._IVA_025.Add_IVA_025Row(dr025);

				_objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr025.ForzaDati, dsIVA_025);
				_drQuadriCompilatiIva.RichF_S2 = "X";
			}

			// Richiamo la routine solo se richiesta la transazione
			if (!_bolWriteQua && dr025.RowState == DataRowState.Modified)
				dr025.RejectChanges();

			
			if (!_bolWriteQua) _objTrasferimentiEventHandler.ColorId.RestoreShadow();

			_objTrasferimentiEventHandler.ColorId.CloseShadow();

			_objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr025);
		}

		/// <summary>
		/// Writes the G2D amounts into the same IVA_025 row that _VF2 uses, since the key "025"
		/// plus the padded shrNumInterc is identical. The two methods therefore fill different
		/// columns of one record. Every value here passes through XmlCampoNoZero, and the write,
		/// rollback and S2 flag follow the same rules as _VF1.
		/// </summary>
		void _VF2_D(short shrNumInterc, dsTmpTraIva.X802DatRow dr802)
		{
			Bridator.Framework.Base.Serv_DefBase.Conditions objCondition;
			string strFilter;
			dsTmpTraIva.X802DatDataTable dt802 = _dsTmpTraIva.X802Dat;
			// Cerca dati in iva_025
			var dsIVA_025 = new dsIVA_025();
			dsIVA_025._IVA_025Row dr025 = null;

			System.Data.DataRow[] foundRows;
			var dt025 = dsIVA_025._IVA_025;
			_PrepareCondition(dsIVA_025._IVA_025.TableName, out objCondition, out strFilter, shrNumInterc);
			dsIVA_025 = (dsIVA_025)_objDsContanier.Load(dsIVA_025, dsIVA_025._IVA_025.TableName, objCondition, strFilter, out foundRows, true);
			string strChiaveCustom = "025" + shrNumInterc.ToString().PadLeft(4, '0');
			if (foundRows != null)
				// SUCCESSIVA
				dr025 = (dsIVA_025._IVA_025Row)foundRows.ToList().Find(x => x[dsIVA_025._IVA_025.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);
			if (dr025 == null)
			{
				// PRIMA VOLTA
				dr025 = dsIVA_025._IVA_025.New_IVA_025Row();
				dr025.ChiavePadre = _drAnagragraficaIva.KeyDic;
				dr025.ChiaveCustom = strChiaveCustom;
				dr025.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
				dr025.Sys_NumDic = int.Parse(dr025.ChiavePadre);
				dr025.AreaUpd = false;
			}

			_objTrasferimentiEventHandler.ColorId.AddEventHandler(dr025);

			_objTrasferimentiEventHandler.ColorId.CreateShadow();
			XmlCampoNoZero(dr025, dsIVA_025._IVA_025.G2D_1Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_G2D_1Column));
			XmlCampoNoZero(dr025, dsIVA_025._IVA_025.G2D_2Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_G2D_2Column));
			XmlCampoNoZero(dr025, dsIVA_025._IVA_025.G2D_2_DiCuiColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_G2D_2_DiCuiColumn));
			XmlCampoNoZero(dr025, dsIVA_025._IVA_025.G2D_2_DiCuiArt1Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_G2D_2_DiCuiArt1Column));
			XmlCampoNoZero(dr025, dsIVA_025._IVA_025.G2D_4_4Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_G2D_4_4Column));
			XmlCampoNoZero(dr025, dsIVA_025._IVA_025.G2D_4_10Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_G2D_4_10Column));
			XmlCampoNoZero(dr025, dsIVA_025._IVA_025.G2D_4_22Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_G2D_4_22Column));
			XmlCampoNoZero(dr025, dsIVA_025._IVA_025.G2D_5Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_G2D_5Column));

			if (dr025.AreaUpd && _bolWriteQua)
			{
				if (dr025.RowState == DataRowState.Detached)
					dsIVA_025._IVA_025.Add_IVA_025Row(dr025);

				_objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr025.ForzaDati, dsIVA_025);
				_drQuadriCompilatiIva.RichF_S2 = "X";
			}

			// Richiamo la routine solo se richiesta la transazione
			if (!_bolWriteQua && dr025.RowState == DataRowState.Modified)
				dr025.RejectChanges();

			
			// Rollback and cleanup mirror _VF1: the shadow is restored only when not writing, then
			// closed, and the handler removed.
			if (!_bolWriteQua) _objTrasferimentiEventHandler.ColorId.RestoreShadow();

			_objTrasferimentiEventHandler.ColorId.CloseShadow();

			_objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr025);
		}

		#endregion

		#endregion

	}
}
