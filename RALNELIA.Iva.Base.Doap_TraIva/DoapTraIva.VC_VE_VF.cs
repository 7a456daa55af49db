/*
 * Copies one X802Dat record from the temporary dataset into the persisted rows of quadri VC, VE
 * and VF, held in tables IVA_013, IVA_016 and IVA_017. Each of the three methods follows the same
 * path. It loads the table's rows for the given interc number, then finds the row whose
 * ChiaveCustom matches, or creates a detached one. Next it attaches the ColorId handler and a
 * shadow, copies the fields through the OkCampo helpers, and finally either adds and flags the row
 * or reverts it. The methods share the instance fields _dsTmpTraIva, _objDsContanier,
 * _drAnagragraficaIva, _drQuadriCompilatiIva and the _bolWriteQua switch, which decides for every
 * quadro whether changes are kept.
 */
using System;
using System.Data;
using System.Linq;

using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using RALNELIA.Iva.Base.Serv_PerSysTracont;

using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Iva.Base.Serv_Persistenza;

namespace RALNELIA.Iva.Base.Doap_TraIva
{
	/// <summary>
	/// Descrizione di riepilogo per Doap_TraIva.
	/// </summary>
	public partial class DoapTraIva
	{
		
		#region Trasferimento Int 802 in Quadri

		/// <summary>
		/// Trasferimento quadro VC
		/// </summary>
		private void _VC(Int16 shrNumInterc, dsTmpTraIva.X802DatRow dr802, string strPar3, bool bolFlagconversione)
		{
			Conditions objConditions;
			string strFilter;
			// The column objects of X802Dat are read from the shared temporary dataset, so dr802
			// must be a row of that same table for the OkCampo lookups to address its columns.
			dsTmpTraIva.X802DatDataTable t802 = _dsTmpTraIva.X802Dat;
			dsIVA_013 objdsIVA_013 = new dsIVA_013();
			dsIVA_013._IVA_013Row dr013 = null;
			DataRow[] drs;
			dsIVA_013._IVA_013DataTable Tab013 = objdsIVA_013._IVA_013;

			// _PrepareCondition builds the conditions and filter from the table name and interc
			// number, and they are passed as they stand to the load below.
			_PrepareCondition(objdsIVA_013._IVA_013.TableName, out objConditions, out strFilter, shrNumInterc);
			// The loaded dataset replaces the freshly created one, and drs receives the rows
			// selected by the filter, or null.
			objdsIVA_013 = (dsIVA_013)_objDsContanier.Load(objdsIVA_013, objdsIVA_013._IVA_013.TableName, objConditions, strFilter, out drs, true);

			// The key is the table code followed by the interc number padded to four digits. For
			// example, 5 becomes "0005", giving "0130005". Numbers of five digits are not cut, so
			// 12345 gives "01312345".
			string strChiaveCustom = "013" + shrNumInterc.ToString().PadLeft(4, '0');

			// Find returns the first row whose ChiaveCustom equals the key, so if several rows
			// match, the later ones are ignored. When no row matches, or drs is null, dr013 stays
			// null and a new row is built.
			if (drs != null) dr013 = (dsIVA_013._IVA_013Row)drs.ToList().Find(x => x[objdsIVA_013._IVA_013.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);

			if (dr013 == null)
			{
				// The new row is created from the loaded table but not added to it, so it stays
				// Detached until the add step in the write branch.
				dr013 = objdsIVA_013._IVA_013.New_IVA_013Row();
				dr013.ChiavePadre = _drAnagragraficaIva.KeyDic;
				dr013.ChiaveCustom = strChiaveCustom;
				dr013.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
				// Sys_NumDic is the parent key parsed as an integer, so a KeyDic that is not a
				// valid Int32 text makes Int32.Parse throw here.
				dr013.Sys_NumDic = Int32.Parse(dr013.ChiavePadre);
				// A new row starts with AreaUpd false, and the add step below runs only if AreaUpd
				// is true when it is checked after the field copies.
				dr013.AreaUpd = false;
			}

			// The handler and the shadow are set up before any field is assigned, so every copy
			// below happens while they are in place. There is no try/finally, so if a copy throws,
			// the cleanup calls at the end of the method do not run.
			_objTrasferimentiEventHandler.ColorId.AddEventHandler(dr013);
			_objTrasferimentiEventHandler.ColorId.CreateShadow();

			//dati del quadro
			dr013.GenC1 = OkCampoLong(dr802, t802.X802_GenC1Column);
			dr013.GenC2 = OkCampoLong(dr802, t802.X802_GenC2Column);
			dr013.FebC1 = OkCampoLong(dr802, t802.X802_FebC1Column);
			dr013.FebC2 = OkCampoLong(dr802, t802.X802_FebC2Column);
			dr013.MarC1 = OkCampoLong(dr802, t802.X802_MarC1Column);
			dr013.MarC2 = OkCampoLong(dr802, t802.X802_MarC2Column);
			dr013.AprC1 = OkCampoLong(dr802, t802.X802_AprC1Column);
			dr013.AprC2 = OkCampoLong(dr802, t802.X802_AprC2Column);
			dr013.MagC1 = OkCampoLong(dr802, t802.X802_MagC1Column);
			dr013.MagC2 = OkCampoLong(dr802, t802.X802_MagC2Column);
			dr013.GiuC1 = OkCampoLong(dr802, t802.X802_GiuC1Column);
			dr013.GiuC2 = OkCampoLong(dr802, t802.X802_GiuC2Column);
			dr013.LugC1 = OkCampoLong(dr802, t802.X802_LugC1Column);
			dr013.LugC2 = OkCampoLong(dr802, t802.X802_LugC2Column);
			dr013.AgoC1 = OkCampoLong(dr802, t802.X802_AgoC1Column);
			dr013.AgoC2 = OkCampoLong(dr802, t802.X802_AgoC2Column);
			dr013.SetC1 = OkCampoLong(dr802, t802.X802_SetC1Column);
			dr013.SetC2 = OkCampoLong(dr802, t802.X802_SetC2Column);
			dr013.OttC1 = OkCampoLong(dr802, t802.X802_OttC1Column);
			dr013.OttC2 = OkCampoLong(dr802, t802.X802_OttC2Column);
			dr013.NovC1 = OkCampoLong(dr802, t802.X802_NovC1Column);
			dr013.NovC2 = OkCampoLong(dr802, t802.X802_NovC2Column);
			dr013.DicC1 = OkCampoLong(dr802, t802.X802_DicC1Column);
			dr013.DicC2 = OkCampoLong(dr802, t802.X802_DicC2Column);
			dr013.GenC3 = OkCampoLong(dr802, t802.X802_GenC3Column);
			dr013.GenC4 = OkCampoLong(dr802, t802.X802_GenC4Column);
			dr013.FebC3 = OkCampoLong(dr802, t802.X802_FebC3Column);
			dr013.FebC4 = OkCampoLong(dr802, t802.X802_FebC4Column);
			dr013.MarC3 = OkCampoLong(dr802, t802.X802_MarC3Column);
			dr013.MarC4 = OkCampoLong(dr802, t802.X802_MarC4Column);
			dr013.AprC3 = OkCampoLong(dr802, t802.X802_AprC3Column);
			dr013.AprC4 = OkCampoLong(dr802, t802.X802_AprC4Column);
			dr013.MagC3 = OkCampoLong(dr802, t802.X802_MagC3Column);
			dr013.MagC4 = OkCampoLong(dr802, t802.X802_MagC4Column);
			dr013.GiuC3 = OkCampoLong(dr802, t802.X802_GiuC3Column);
			dr013.GiuC4 = OkCampoLong(dr802, t802.X802_GiuC4Column);
			dr013.LugC3 = OkCampoLong(dr802, t802.X802_LugC3Column);
			dr013.LugC4 = OkCampoLong(dr802, t802.X802_LugC4Column);
			dr013.AgoC3 = OkCampoLong(dr802, t802.X802_AgoC3Column);
			dr013.AgoC4 = OkCampoLong(dr802, t802.X802_AgoC4Column);
			dr013.SetC3 = OkCampoLong(dr802, t802.X802_SetC3Column);
			dr013.SetC4 = OkCampoLong(dr802, t802.X802_SetC4Column);
			dr013.OttC3 = OkCampoLong(dr802, t802.X802_OttC3Column);
			dr013.OttC4 = OkCampoLong(dr802, t802.X802_OttC4Column);
			dr013.NovC3 = OkCampoLong(dr802, t802.X802_NovC3Column);
			dr013.NovC4 = OkCampoLong(dr802, t802.X802_NovC4Column);
			dr013.DicC3 = OkCampoLong(dr802, t802.X802_DicC3Column);
			dr013.DicC4 = OkCampoLong(dr802, t802.X802_DicC4Column);
			// Columns C5 and C6 are copied only when strPar3 is "1" and bolFlagconversione is
			// false. Otherwise an existing row keeps its stored values, and a new row keeps
			// whatever the table gives it.
			if (strPar3 == "1" && !bolFlagconversione)
			{
				dr013.GenC5 = OkCampoLong(dr802, t802.X802_GenC5Column);
				dr013.GenC6 = OkCampoLong(dr802, t802.X802_GenC6Column);
				dr013.FebC5 = OkCampoLong(dr802, t802.X802_FebC5Column);
				dr013.FebC6 = OkCampoLong(dr802, t802.X802_FebC6Column);
				dr013.MarC5 = OkCampoLong(dr802, t802.X802_MarC5Column);
				dr013.MarC6 = OkCampoLong(dr802, t802.X802_MarC6Column);
				dr013.AprC5 = OkCampoLong(dr802, t802.X802_AprC5Column);
				dr013.AprC6 = OkCampoLong(dr802, t802.X802_AprC6Column);
				dr013.MagC5 = OkCampoLong(dr802, t802.X802_MagC5Column);
				dr013.MagC6 = OkCampoLong(dr802, t802.X802_MagC6Column);
				dr013.GiuC5 = OkCampoLong(dr802, t802.X802_GiuC5Column);
				dr013.GiuC6 = OkCampoLong(dr802, t802.X802_GiuC6Column);
				dr013.LugC5 = OkCampoLong(dr802, t802.X802_LugC5Column);
				dr013.LugC6 = OkCampoLong(dr802, t802.X802_LugC6Column);
				dr013.AgoC5 = OkCampoLong(dr802, t802.X802_AgoC5Column);
				dr013.AgoC6 = OkCampoLong(dr802, t802.X802_AgoC6Column);
				dr013.SetC5 = OkCampoLong(dr802, t802.X802_SetC5Column);
				dr013.SetC6 = OkCampoLong(dr802, t802.X802_SetC6Column);
				dr013.OttC5 = OkCampoLong(dr802, t802.X802_OttC5Column);
				dr013.OttC6 = OkCampoLong(dr802, t802.X802_OttC6Column);
				dr013.NovC5 = OkCampoLong(dr802, t802.X802_NovC5Column);
				dr013.NovC6 = OkCampoLong(dr802, t802.X802_NovC6Column);
				dr013.DicC5 = OkCampoLong(dr802, t802.X802_DicC5Column);
				dr013.DicC6 = OkCampoLong(dr802, t802.X802_DicC6Column);
			}
			dr013.C14c1 = OkCampoLong(dr802, t802.X802_C14c1Column);
			// Both C14 strings are written in full mode (strPar3 "1" without conversion) or on a
			// new Detached row. For an existing row in any other mode, the stored C14Solare and
			// C14Mensile are left as they are.
			if ((strPar3 == "1" && !bolFlagconversione) || dr013.RowState == DataRowState.Detached)
			{
				dr013.C14Solare = OkCampoString(dr802, t802.X802_C14SolareColumn);
				dr013.C14Mensile = OkCampoString(dr802, t802.X802_C14MensileColumn);
			}

			// Changes are kept only when the row is marked with AreaUpd and quadro writing is
			// enabled. In that case the row is attached if new, checked against its ForzaDati
			// value, and quadro C is flagged as compiled.
			if (dr013.AreaUpd && _bolWriteQua)
			{
				// Rows that came from the load already belong to the table, so only a Detached row
				// is added.
				if (dr013.RowState == DataRowState.Detached) objdsIVA_013._IVA_013.Add_IVA_013Row(dr013);
				_objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr013.ForzaDati, objdsIVA_013);
				_drQuadriCompilatiIva.RichC = "X";
			}

			// When writing is disabled, a loaded row that the copies turned Modified is reverted
			// to its original values. Detached, Added and Unchanged rows are not touched here.
			if (!_bolWriteQua && dr013.RowState == DataRowState.Modified) dr013.RejectChanges();
			// The shadow is restored only when nothing is written. It is closed and the handler
			// removed in every case, in the reverse order of setup, so the row is no longer tied
			// to the handler after the method returns.
			if (!_bolWriteQua) _objTrasferimentiEventHandler.ColorId.RestoreShadow();
			_objTrasferimentiEventHandler.ColorId.CloseShadow();
			_objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr013);
		}

		/// <summary>
		/// Trasferimento quadro VE
		/// </summary>
		private void _VE(Int16 shrNumInterc, dsTmpTraIva.X802DatRow dr802)
		{
			Conditions objConditions;
			string strFilter;
			dsTmpTraIva.X802DatDataTable t802 = _dsTmpTraIva.X802Dat;
			dsIVA_016 objdsIVA_016 = new dsIVA_016();
			dsIVA_016._IVA_016Row dr016 = null;
			DataRow[] drs;
			dsIVA_016._IVA_016DataTable Tab016 = objdsIVA_016._IVA_016;

			_PrepareCondition(objdsIVA_016._IVA_016.TableName, out objConditions, out strFilter, shrNumInterc);
			// The same load as for VC, here on table IVA_016, with drs receiving the filtered rows
			// or null.
			objdsIVA_016 = (dsIVA_016)_objDsContanier.Load(objdsIVA_016, objdsIVA_016._IVA_016.TableName, objConditions, strFilter, out drs, true);

			// The key is "016" plus the four-digit padded interc number. For example, interc 42
			// gives "0160042".
			string strChiaveCustom = "016" + shrNumInterc.ToString().PadLeft(4, '0');

			// When no loaded row matches the key, dr016 stays null and is created below.
			if (drs != null) dr016 = (dsIVA_016._IVA_016Row)drs.ToList().Find(x => x[objdsIVA_016._IVA_016.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);

			if (dr016 == null)
			{
				// The new row stays Detached and starts with AreaUpd false, with the parent key
				// parsed as an Int32 for Sys_NumDic.
				dr016 = objdsIVA_016._IVA_016.New_IVA_016Row();
				dr016.ChiavePadre = _drAnagragraficaIva.KeyDic;
				dr016.ChiaveCustom = strChiaveCustom;
				dr016.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
				dr016.Sys_NumDic = Int32.Parse(dr016.ChiavePadre);
				dr016.AreaUpd = false;
			}

			// Setup runs before the copies, as in _VC. A throw during a copy leaves the handler
			// attached and the shadow open.
			_objTrasferimentiEventHandler.ColorId.AddEventHandler(dr016);
			_objTrasferimentiEventHandler.ColorId.CreateShadow();

			// Unlike _VC, quadro VE takes no mode parameters, so every listed field is copied on
			// each call.
			dr016.E1Imp = OkCampoLong(dr802, t802.X802_E1ImpColumn);
			dr016.E2Imp = OkCampoLong(dr802, t802.X802_E2ImpColumn);
			dr016.E3Imp = OkCampoLong(dr802, t802.X802_E3ImpColumn);
			dr016.E4Imp = OkCampoLong(dr802, t802.X802_E4ImpColumn);
			dr016.E5Imp = OkCampoLong(dr802, t802.X802_E5ImpColumn);
			dr016.E6Imp = OkCampoLong(dr802, t802.X802_E6ImpColumn);
			dr016.E7Imp = OkCampoLong(dr802, t802.X802_E7ImpColumn);
			dr016.E8Imp = OkCampoLong(dr802, t802.X802_E8ImpColumn);
			dr016.E9Imp = OkCampoLong(dr802, t802.X802_E9ImpColumn);
			dr016.E10Imp = OkCampoLong(dr802, t802.X802_E10ImpColumn);
			dr016.E11Imp = OkCampoLong(dr802, t802.X802_E11ImpColumn);
			dr016.E20Ins = OkCampoLong(dr802, t802.X802_E20InsColumn);
			dr016.E21Imp = OkCampoLong(dr802, t802.X802_E21ImpColumn);
			dr016.E22Ins = OkCampoLong(dr802, t802.X802_E22InsColumn);
			dr016.E23Ins = OkCampoLong(dr802, t802.X802_E23InsColumn);
			dr016.E25rip = OkCampoLong(dr802, t802.X802_E25ripColumn);
			dr016.E30Art8 = OkCampoLong(dr802, t802.X802_E30Art8Column);
			dr016.E30CessIntr = OkCampoLong(dr802, t802.X802_E30CessIntrColumn);
			dr016.E30CessRSM = OkCampoLong(dr802, t802.X802_E30CessRSMColumn);
			dr016.E30Div = OkCampoLong(dr802, t802.X802_E30DivColumn);
			dr016.E31 = OkCampoLong(dr802, t802.X802_E31Column);
			dr016.E32Ins = OkCampoLong(dr802, t802.X802_E32InsColumn);
			dr016.E33 = OkCampoLong(dr802, t802.X802_E33Column);
			dr016.E34OpNoSogg = OkCampoLong(dr802, t802.X802_E34OpNoSoggColumn);
			dr016.E35c2 = OkCampoLong(dr802, t802.X802_E35c2Column);
			dr016.E35c3 = OkCampoLong(dr802, t802.X802_E35c3Column);
			dr016.E35c4 = OkCampoLong(dr802, t802.X802_E35c4Column);
			dr016.E35c5 = OkCampoLong(dr802, t802.X802_E35c5Column);
			dr016.E35c6 = OkCampoLong(dr802, t802.X802_E35c6Column);
			dr016.E35c7 = OkCampoLong(dr802, t802.X802_E35c7Column);
			dr016.E35c8 = OkCampoLong(dr802, t802.X802_E35c8Column);
			dr016.E35c9 = OkCampoLong(dr802, t802.X802_E35c9Column);
			dr016.E36 = OkCampoLong(dr802, t802.X802_E36Column);
			dr016.E37Art32 = OkCampoLong(dr802, t802.X802_E37Art32Column);
			dr016.E37Altre = OkCampoLong(dr802, t802.X802_E37AltreColumn);
			dr016.E38 = OkCampoLong(dr802, t802.X802_E38Column);
			dr016.E39 = OkCampoLong(dr802, t802.X802_E39Column);
			dr016.E40 = OkCampoLong(dr802, t802.X802_E40Column);

			// When AreaUpd and _bolWriteQua are both set, the row is added if Detached, passed
			// with its dataset to ControllaForzaturaQuadro, and RichE is set to "X".
			if (dr016.AreaUpd && _bolWriteQua)
			{
				if (dr016.RowState == DataRowState.Detached) objdsIVA_016._IVA_016.Add_IVA_016Row(dr016);
				_objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr016.ForzaDati, objdsIVA_016);
				_drQuadriCompilatiIva.RichE = "X";
			}

			// When writing is disabled, a Modified row is reverted and the shadow is restored,
			// while the shadow is closed and the handler removed in every case.
			if (!_bolWriteQua && dr016.RowState == DataRowState.Modified) dr016.RejectChanges();
			if (!_bolWriteQua) _objTrasferimentiEventHandler.ColorId.RestoreShadow();
			_objTrasferimentiEventHandler.ColorId.CloseShadow();
			_objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr016);
		}

		/// <summary>
		/// Trasferimento quadro VF
		/// </summary>
		private void _VF(Int16 shrNumInterc, dsTmpTraIva.X802DatRow dr802)
		{
			Conditions objConditions;
			string strFilter;
			dsTmpTraIva.X802DatDataTable t802 = _dsTmpTraIva.X802Dat;
			dsIVA_017 objdsIVA_017 = new dsIVA_017();
			dsIVA_017._IVA_017Row dr017 = null;
			DataRow[] drs;
			dsIVA_017._IVA_017DataTable Tab017 = objdsIVA_017._IVA_017;

			_PrepareCondition(objdsIVA_017._IVA_017.TableName, out objConditions, out strFilter, shrNumInterc);
			// The same load as for VC, here on table IVA_017.
			objdsIVA_017 = (dsIVA_017)_objDsContanier.Load(objdsIVA_017, objdsIVA_017._IVA_017.TableName, objConditions, strFilter, out drs, true);

			// The key is "017" plus the four-digit padded interc number. For example, interc 7
			// gives "0170007".
			string strChiaveCustom = "017" + shrNumInterc.ToString().PadLeft(4, '0');

			// Matching is by ChiaveCustom text only, and the first match wins.
			if (drs != null) dr017 = (dsIVA_017._IVA_017Row)drs.ToList().Find(x => x[objdsIVA_017._IVA_017.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);

			if (dr017 == null)
			{
				// A new row is built Detached with AreaUpd false, and the parsed parent key goes
				// into Sys_NumDic.
				dr017 = objdsIVA_017._IVA_017.New_IVA_017Row();
				dr017.ChiavePadre = _drAnagragraficaIva.KeyDic;
				dr017.ChiaveCustom = strChiaveCustom;
				dr017.Sys_NumArc = _drAnagragraficaIva.Sys_NumArc;
				dr017.Sys_NumDic = Int32.Parse(dr017.ChiavePadre);
				dr017.AreaUpd = false;
			}

			// The handler and shadow are attached before any field assignment, and they are
			// released only by the last two calls of the method.
			_objTrasferimentiEventHandler.ColorId.AddEventHandler(dr017);
			_objTrasferimentiEventHandler.ColorId.CreateShadow();

			// Quadro VF mixes helper types: the CalSez and RipDaVE fields use OkCampoShort, F32,
			// F33 and the two F60 fields use OkCampoString, and the rest use OkCampoLong.
			dr017.F1Imp = OkCampoLong(dr802, t802.X802_F1ImpColumn);
			dr017.F2Imp = OkCampoLong(dr802, t802.X802_F2ImpColumn);
			dr017.F3Imp = OkCampoLong(dr802, t802.X802_F3ImpColumn);
			dr017.F4Imp = OkCampoLong(dr802, t802.X802_F4ImpColumn);
			dr017.F5Imp = OkCampoLong(dr802, t802.X802_F5ImpColumn);
			dr017.F6Imp = OkCampoLong(dr802, t802.X802_F6ImpColumn);
			dr017.F7Imp = OkCampoLong(dr802, t802.X802_F7ImpColumn);
			dr017.F8Imp = OkCampoLong(dr802, t802.X802_F8ImpColumn);
			dr017.F9Imp = OkCampoLong(dr802, t802.X802_F9ImpColumn);
			dr017.F10Imp = OkCampoLong(dr802, t802.X802_F10ImpColumn);
			dr017.F11Imp = OkCampoLong(dr802, t802.X802_F11ImpColumn);
			dr017.F12Imp = OkCampoLong(dr802, t802.X802_F12ImpColumn);
			dr017.F13Imp = OkCampoLong(dr802, t802.X802_F13ImpColumn);
			dr017.F17 = OkCampoLong(dr802, t802.X802_F17Column);
			dr017.F18Ins = OkCampoLong(dr802, t802.X802_F18InsColumn);
			dr017.F18c2 = OkCampoLong(dr802, t802.X802_F18c2Column);
			dr017.F19c1Man = OkCampoLong(dr802, t802.X802_F19c1ManColumn);
			dr017.F19c2Man = OkCampoLong(dr802, t802.X802_F19c2ManColumn);
			dr017.F20 = OkCampoLong(dr802, t802.X802_F20Column);
			dr017.F21 = OkCampoLong(dr802, t802.X802_F21Column);
			dr017.F22 = OkCampoLong(dr802, t802.X802_F22Column);
			dr017.F23Art32 = OkCampoLong(dr802, t802.X802_F23Art32Column);
			dr017.F23AltrAcq = OkCampoLong(dr802, t802.X802_F23AltrAcqColumn);
			dr017.F24 = OkCampoLong(dr802, t802.X802_F24Column);
			dr017.F26rip = OkCampoLong(dr802, t802.X802_F26ripColumn);
			dr017.F28AcqRsmC1 = OkCampoLong(dr802, t802.X802_F28AcqRsmC1Column);
			dr017.F28AcqRsmC2 = OkCampoLong(dr802, t802.X802_F28AcqRsmC2Column);
			dr017.F29c1 = OkCampoLong(dr802, t802.X802_F29c1Column);
			dr017.F29c2 = OkCampoLong(dr802, t802.X802_F29c2Column);
			dr017.F29c3 = OkCampoLong(dr802, t802.X802_F29c3Column);
			dr017.F29c4Man = OkCampoLong(dr802, t802.X802_F29c4ManColumn);
			// CalSez8 is not copied from the record. It is set only in the write branch below.
			dr017.CalSez4 = OkCampoShort(dr802, t802.X802_CalSez4Column);
			dr017.CalSez5 = OkCampoShort(dr802, t802.X802_CalSez5Column);
			dr017.CalSez6 = OkCampoShort(dr802, t802.X802_CalSez6Column);
			dr017.CalSez7 = OkCampoShort(dr802, t802.X802_CalSez7Column);
			dr017.CalSez9 = OkCampoShort(dr802, t802.X802_CalSez9Column);
			dr017.CalSez10 = OkCampoShort(dr802, t802.X802_CalSez10Column);
			dr017.F31c1 = OkCampoLong(dr802, t802.X802_F31c1Column);
			dr017.F31c2 = OkCampoLong(dr802, t802.X802_F31c2Column);
			dr017.F32 = OkCampoString(dr802, t802.X802_F32Column);
			dr017.F33 = OkCampoString(dr802, t802.X802_F33Column);
			dr017.F34OpEsentiEsc = OkCampoLong(dr802, t802.X802_F34OpEsentiEscColumn);
			dr017.F34c1 = OkCampoLong(dr802, t802.X802_F34c1Column);
			dr017.F34c2 = OkCampoLong(dr802, t802.X802_F34c2Column);
			dr017.F34c3 = OkCampoLong(dr802, t802.X802_F34c3Column);
			dr017.F34c4 = OkCampoLong(dr802, t802.X802_F34c4Column);
			dr017.F34c5 = OkCampoLong(dr802, t802.X802_F34c5Column);
			dr017.F34c6 = OkCampoLong(dr802, t802.X802_F34c6Column);
			dr017.F34c7 = OkCampoLong(dr802, t802.X802_F34c7Column);
			dr017.F34c8 = OkCampoLong(dr802, t802.X802_F34c8Column);
			dr017.F35 = OkCampoLong(dr802, t802.X802_F35Column);
			dr017.F36 = OkCampoLong(dr802, t802.X802_F36Column);
			dr017.RipDaVE = OkCampoShort(dr802, t802.X802_RipDaVEColumn);
			dr017.F38c1 = OkCampoLong(dr802, t802.X802_F38c1Column);
			dr017.F38c2 = OkCampoLong(dr802, t802.X802_F38c2Column);
			dr017.F39c1 = OkCampoLong(dr802, t802.X802_F39c1Column);
			dr017.F40c1 = OkCampoLong(dr802, t802.X802_F40c1Column);
			dr017.F41c1 = OkCampoLong(dr802, t802.X802_F41c1Column);
			dr017.F42c1 = OkCampoLong(dr802, t802.X802_F42c1Column);
			dr017.F43c1 = OkCampoLong(dr802, t802.X802_F43c1Column);
			dr017.F44c1 = OkCampoLong(dr802, t802.X802_F44c1Column);
			dr017.F45c1 = OkCampoLong(dr802, t802.X802_F45c1Column);
			dr017.F46c1 = OkCampoLong(dr802, t802.X802_F46c1Column);
			dr017.F47c1 = OkCampoLong(dr802, t802.X802_F47c1Column);
			dr017.F48c1 = OkCampoLong(dr802, t802.X802_F48c1Column);
			dr017.F49c1 = OkCampoLong(dr802, t802.X802_F49c1Column);
			dr017.F51Iva = OkCampoLong(dr802, t802.X802_F51IvaColumn);
			dr017.F53 = OkCampoLong(dr802, t802.X802_F53Column);
			dr017.F54 = OkCampoLong(dr802, t802.X802_F54Column);
			dr017.F60OpOcc = OkCampoString(dr802, t802.X802_F60OpOccColumn);
			dr017.F60 = OkCampoString(dr802, t802.X802_F60Column);
			dr017.F62c1 = OkCampoLong(dr802, t802.X802_F62c1Column);
			dr017.F62c2 = OkCampoLong(dr802, t802.X802_F62c2Column);


			// In the write branch CalSez8 is set to 1 before the row is attached and checked, so
			// the value is present when ControllaForzaturaQuadro sees the dataset. RichF is then
			// set to "X".
			if (dr017.AreaUpd && _bolWriteQua)
			{
				dr017.CalSez8 = 1;
				if (dr017.RowState == DataRowState.Detached) objdsIVA_017._IVA_017.Add_IVA_017Row(dr017);
				_objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr017.ForzaDati, objdsIVA_017);
				_drQuadriCompilatiIva.RichF = "X";
			}

			// The revert and restore steps run only when writing is disabled, and closing the
			// shadow and removing the handler always follow.
			if (!_bolWriteQua && dr017.RowState == DataRowState.Modified) dr017.RejectChanges();
			if (!_bolWriteQua) _objTrasferimentiEventHandler.ColorId.RestoreShadow();
			_objTrasferimentiEventHandler.ColorId.CloseShadow();
			_objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr017);
		}


		#endregion

	}

}
