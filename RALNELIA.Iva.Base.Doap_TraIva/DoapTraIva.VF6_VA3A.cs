/*
 * Copies values from one X802Dat transfer row into a stored section record, with _VF6 filling an
 * IVA_028 row and _VA3A an IVA_043 row, each chosen by interchange number. Both methods load
 * candidate rows through _objDsContanier, then look for the row whose ChiaveCustom matches a key
 * built from the table code and the zero-padded number; if there is none, they build a new,
 * detached row. Field writes are enclosed by registering the row with ColorId and creating a
 * shadow, and ColorId is torn down in reverse order at the end. After the writes, the row is added
 * and the section marked compiled only when AreaUpd and _bolWriteQua are both true; when
 * _bolWriteQua is false, changes are rejected and the shadow restored.
 */
using System.Data;
using System.Linq;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using RALNELIA.Iva.Base.Serv_PerSysTracont;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Framework.Base.Serv_Utility;
using Bridator.Iva.Base.Serv_Persistenza;

namespace RALNELIA.Iva.Base.Doap_TraIva
{
	public partial class DoapTraIva
	{
		/// <summary>
		/// Maps the X802 F-section values into the IVA_028 row for shrNumInterc. The four F_4Fc1 to
		/// F_4Ic1 fields are written, as short values, only when strPar3 is "1" and
		/// bolFlagconversione is false.
		/// </summary>
		private void _VF6(short shrNumInterc, dsTmpTraIva.X802DatRow dr802, string strPar3, bool bolFlagconversione)
		{
			Conditions objConditions;
			string strCondition;
			dsTmpTraIva.X802DatDataTable dt802 = _dsTmpTraIva.X802Dat;
			// This empty dataset only serves as the target passed to Load; the variable is then
			// replaced by the instance Load returns, which the later New_IVA_028Row and
			// Add_IVA_028Row calls use.
			dsIVA_028 objDocF6_028 = new dsIVA_028();
			dsIVA_028._IVA_028Row dr028 = null;
			DataRow[] drFound028;
			dsIVA_028._IVA_028DataTable dt028 = objDocF6_028._IVA_028;
			// Builds the conditions and condition string for this table and interchange number
			// that Load filters on.
			_PrepareCondition(objDocF6_028._IVA_028.TableName, out objConditions, out strCondition, shrNumInterc);
			// Load returns the dataset as object, so the cast is needed, and it hands back the
			// matching rows through drFound028, which may be null.
			objDocF6_028 = (dsIVA_028)_objDsContanier.Load(objDocF6_028, objDocF6_028._IVA_028.TableName,
							objConditions,
							strCondition, out drFound028, true);
			// ricerco il quadro
			string strChiaveCustom = "028" + shrNumInterc.ToString().PadLeft(4, '0');
			// Find returns null when no row has the key, so both a null array and no match lead to
			// a new row. Example: shrNumInterc 7 gives "0007" and the key "0280007"; 12345 is not
			// padded and gives "02812345".
			if (drFound028 != null)
				dr028 =
 (dsIVA_028._IVA_028Row)drFound028.ToList().Find(x => x[objDocF6_028._IVA_028.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);
			// creo il quadro se non presente
			if (dr028 == null)
			{
				// The new row stays detached until the write branch adds it, so it is simply
				// discarded if nothing is written.
				dr028 = objDocF6_028._IVA_028.New_IVA_028Row();
				dr028.ChiavePadre = this._drAnagragraficaIva.KeyDic;
				dr028.ChiaveCustom = strChiaveCustom;
				dr028.Sys_NumArc = this._drAnagragraficaIva.Sys_NumArc;
				// int.Parse throws FormatException if KeyDic is not a plain integer string, which
				// stops the whole method before any handler is registered.
				dr028.Sys_NumDic = int.Parse(dr028.ChiavePadre);
				// A new row starts with AreaUpd false, so it is added later only if something
				// other than the assignments in this method sets AreaUpd during the field writes.
				dr028.AreaUpd = false;
			}
			// The handler and shadow must be in place before the first field write, and they are
			// removed and closed at the end in the reverse order. F_3 and F_5_VarDetr below are
			// assigned directly, while every other field goes through XmlCampoNoZero with its
			// column name.
			this._objTrasferimentiEventHandler.ColorId.AddEventHandler(dr028);
			// *crea Ombra per il Follow*
			this._objTrasferimentiEventHandler.ColorId.CreateShadow();

			//FF_1_TotOperAmm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_1Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_1Column), false);

			//FF_2_TotOperAmm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_2Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_2Column), false);

			//FF_3_TotOperAmm
			dr028.F_3 = OkCampoDecimal(dr802, dt802.X802_F_3Column);

			//FF_5_TotOperAmm
			dr028.F_5_VarDetr = OkCampoDecimal(dr802, dt802.X802_F_5_VarDetrColumn);

			//F_4Ac2_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Ac2_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Ac2_ImmColumn), false);

			//F_4Ac3_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Ac3_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Ac3_ImmColumn), false);

			//F_4Ac4_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Ac4_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Ac4_ImmColumn), false);

			// Unlike every other field, these four are read with OkCampoShort. When the condition
			// fails, they keep whatever value the loaded row already had.
			if (strPar3 == "1" && !bolFlagconversione)
			{
				//F_4Fc1
				XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Fc1Column.ColumnName, OkCampoShort(dr802, dt802.X802_F_4Fc1Column), false);

				//F_4Gc1
				XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Gc1Column.ColumnName, OkCampoShort(dr802, dt802.X802_F_4Gc1Column), false);

				//F_4Hc1
				XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Hc1Column.ColumnName, OkCampoShort(dr802, dt802.X802_F_4Hc1Column), false);

				//F_4Ic1
				XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Ic1Column.ColumnName, OkCampoShort(dr802, dt802.X802_F_4Ic1Column), false);

			}
			//F_4Bc2_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Bc2_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Bc2_ImmColumn), false);

			//F_4Bc3_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Bc3_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Bc3_ImmColumn), false);

			//F_4Bc4_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Bc4_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Bc4_ImmColumn), false);

			//F_4Cc2_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Cc2_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Cc2_ImmColumn), false);

			//F_4Cc3_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Cc3_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Cc3_ImmColumn), false);

			//F_4Cc4_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Cc4_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Cc4_ImmColumn), false);

			//F_4Dc2_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Dc2_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Dc2_ImmColumn), false);

			//F_4Dc3_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Dc3_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Dc3_ImmColumn), false);

			//F_4Dc4_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Dc4_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Dc4_ImmColumn), false);

			//F_4Ec2_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Ec2_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Ec2_ImmColumn), false);

			//F_4Ec3_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Ec3_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Ec3_ImmColumn), false);

			//F_4Ec4_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Ec4_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Ec4_ImmColumn), false);

			//F_4Fc2
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Fc2Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Fc2Column), false);

			//F_4Fc3
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Fc3Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Fc3Column), false);

			//F_4Fc2_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Fc2_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Fc2_ImmColumn), false);

			//F_4Fc3_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Fc3_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Fc3_ImmColumn), false);

			//F_4Fc4_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Fc4_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Fc4_ImmColumn), false);

			//F_4Gc2
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Gc2Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Gc2Column), false);

			//F_4Gc3
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Gc3Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Gc3Column), false);

			//F_4Gc2_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Gc2_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Gc2_ImmColumn), false);

			//F_4Gc3_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Gc3_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Gc3_ImmColumn), false);

			//F_4Gc4_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Gc4_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Gc4_ImmColumn), false);

			//F_4Hc2
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Hc2Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Hc2Column), false);

			//F_4Hc3
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Hc3Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Hc3Column), false);

			//F_4Hc2_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Hc2_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Hc2_ImmColumn), false);

			//F_4Hc3_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Hc3_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Hc3_ImmColumn), false);

			//F_4Hc4_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Hc4_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Hc4_ImmColumn), false);

			//F_4Ic2
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Ic2Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Ic2Column), false);

			//F_4Ic3
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Ic3Column.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Ic3Column), false);

			//F_4Ic2_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Ic2_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Ic2_ImmColumn), false);

			//F_4Ic3_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Ic3_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Ic3_ImmColumn), false);

			//F_4Ic4_Imm
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4Ic4_ImmColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4Ic4_ImmColumn), false);

			//F_4M
			XmlCampoNoZero(dr028, objDocF6_028._IVA_028.F_4MColumn.ColumnName, OkCampoDecimal(dr802, dt802.X802_F_4MColumn), false);

			// Both flags are required. If _bolWriteQua is true but AreaUpd is false, neither this
			// branch nor the reject below runs: an existing row keeps its in-memory changes
			// unmarked, and a new row stays detached.
			if (dr028.AreaUpd && _bolWriteQua)
			{
				// Loaded rows already belong to the table; adding one again would throw, so only a
				// freshly built row is added.
				if (dr028.RowState == DataRowState.Detached)
					objDocF6_028._IVA_028.Add_IVA_028Row(dr028);
				// Receives the row's ForzaDati value together with the whole dataset, after the
				// row has been attached.
				this._objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr028.ForzaDati, objDocF6_028);
				// Flags the F section as compiled in the shared summary row.
				this._drQuadriCompilatiIva.RichF_S6 = "X";
			}
			// A detached new row has RowState Detached, not Modified, so only loaded rows that
			// were changed are reverted here.
			if (!this._bolWriteQua && dr028.RowState == DataRowState.Modified)
				dr028.RejectChanges();

			// RestoreShadow runs only on the non-writing path, while CloseShadow below runs on
			// every path.
			if (!this._bolWriteQua)
				// *ripristina stato ombra*
				this._objTrasferimentiEventHandler.ColorId.RestoreShadow();

			// *chiude Ombra*
			this._objTrasferimentiEventHandler.ColorId.CloseShadow();
			// Unregisters the same row that was registered before the writes, leaving ColorId free
			// for the next section.
			this._objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr028);
		}

		/// <summary>
		/// Follows the same load, find-or-create, write and commit pattern as _VF6, but for IVA_043
		/// with key prefix "043". Every A3 field is assigned directly with OkCampoDecimal, with no
		/// conditional group and no XmlCampoNoZero. A commit marks RichA_S3A.
		/// </summary>
		private void _VA3A(short shrNumInterc, dsTmpTraIva.X802DatRow dr802)
		{
			Conditions objConditions;
			string strCondition;
			dsTmpTraIva.X802DatDataTable dt802 = _dsTmpTraIva.X802Dat;
			dsIVA_043 objDocA3_043 = new dsIVA_043();
			dsIVA_043._IVA_043Row dr043 = null;
			DataRow[] drFound043;
			dsIVA_043._IVA_043DataTable dt043 = objDocA3_043._IVA_043;
			// Conditions for the IVA_043 table and this interchange number.
			_PrepareCondition(objDocA3_043._IVA_043.TableName, out objConditions, out strCondition, shrNumInterc);
			// The cast and the reassignment matter because later row creation and addition use the
			// returned dataset.
			objDocA3_043 = (dsIVA_043)_objDsContanier.Load(objDocA3_043, objDocA3_043._IVA_043.TableName,
							objConditions,
							strCondition, out drFound043, true);
			// ricerco il quadro
			string strChiaveCustom = "043" + shrNumInterc.ToString().PadLeft(4, '0');
			// Example: shrNumInterc 12 yields "0012" and the key "0430012"; a null array or no
			// match leaves dr043 null.
			if (drFound043 != null)
				dr043 =
 (dsIVA_043._IVA_043Row)drFound043.ToList().Find(x => x[objDocA3_043._IVA_043.ChiaveCustomColumn.ColumnName].ToString() == strChiaveCustom);
			// creo il quadro se non presente
			if (dr043 == null)
			{
				dr043 = objDocA3_043._IVA_043.New_IVA_043Row();
				dr043.ChiavePadre = this._drAnagragraficaIva.KeyDic;
				dr043.ChiaveCustom = strChiaveCustom;
				dr043.Sys_NumArc = this._drAnagragraficaIva.Sys_NumArc;
				// Throws FormatException when KeyDic is not numeric, before ColorId is touched.
				dr043.Sys_NumDic = int.Parse(dr043.ChiavePadre);
				// A new row starts with AreaUpd false; it is committed only if something set
				// outside this method's direct assignments turns AreaUpd on during the writes.
				dr043.AreaUpd = false;
			}
			// The row is registered and the shadow created before the A3 assignments, matching the
			// teardown order at the end.
			this._objTrasferimentiEventHandler.ColorId.AddEventHandler(dr043);
			// *crea Ombra per il Follow*
			this._objTrasferimentiEventHandler.ColorId.CreateShadow();

			//A3_1Imp
			dr043.A3_1Imp = OkCampoDecimal(dr802, dt802.X802_A3_1ImpColumn);

			//A3_2Imp
			dr043.A3_2Imp = OkCampoDecimal(dr802, dt802.X802_A3_2ImpColumn);

			//A3_3Imp
			dr043.A3_3Imp = OkCampoDecimal(dr802, dt802.X802_A3_3ImpColumn);

			//A3_4Imp
			dr043.A3_4Imp = OkCampoDecimal(dr802, dt802.X802_A3_4ImpColumn);

			//A3_6
			dr043.A3_6 = OkCampoDecimal(dr802, dt802.X802_A3_6Column);

			//A3_7
			dr043.A3_7 = OkCampoDecimal(dr802, dt802.X802_A3_7Column);

			//A3_8
			dr043.A3_8 = OkCampoDecimal(dr802, dt802.X802_A3_8Column);

			//A3_9
			dr043.A3_9 = OkCampoDecimal(dr802, dt802.X802_A3_9Column);

			//A3_10
			dr043.A3_10 = OkCampoDecimal(dr802, dt802.X802_A3_10Column);

			//A3_11
			dr043.A3_11 = OkCampoDecimal(dr802, dt802.X802_A3_11Column);

			//A3_11Ind
			dr043.A3_11Ind = OkCampoDecimal(dr802, dt802.X802_A3_11IndColumn);

			//A3_13rip
			dr043.A3_13rip = OkCampoDecimal(dr802, dt802.X802_A3_13ripColumn);

			//A3_15Imp
			dr043.A3_15Imp = OkCampoDecimal(dr802, dt802.X802_A3_15ImpColumn);

			//A3_16Imp
			dr043.A3_16Imp = OkCampoDecimal(dr802, dt802.X802_A3_16ImpColumn);

			//A3_17Imp
			dr043.A3_17Imp = OkCampoDecimal(dr802, dt802.X802_A3_17ImpColumn);

			//A3_18Imp
			dr043.A3_18Imp = OkCampoDecimal(dr802, dt802.X802_A3_18ImpColumn);

			//A3_20
			dr043.A3_20 = OkCampoDecimal(dr802, dt802.X802_A3_20Column);

			//A3_21
			dr043.A3_21 = OkCampoDecimal(dr802, dt802.X802_A3_21Column);

			//A3_22
			dr043.A3_22 = OkCampoDecimal(dr802, dt802.X802_A3_22Column);

			//A3_23
			dr043.A3_23 = OkCampoDecimal(dr802, dt802.X802_A3_23Column);

			//A3_24
			dr043.A3_24 = OkCampoDecimal(dr802, dt802.X802_A3_24Column);

			//A3_24Ind
			dr043.A3_24Ind = OkCampoDecimal(dr802, dt802.X802_A3_24IndColumn);

			//A3_26rip
			dr043.A3_26rip = OkCampoDecimal(dr802, dt802.X802_A3_26ripColumn);

			// Commit happens only with both AreaUpd and _bolWriteQua true; otherwise a new row is
			// never attached to the table.
			if (dr043.AreaUpd && _bolWriteQua)
			{
				// Only a freshly built, still detached row needs adding, because loaded rows
				// already sit in _IVA_043.
				if (dr043.RowState == DataRowState.Detached)
					objDocA3_043._IVA_043.Add_IVA_043Row(dr043);
				// Receives ForzaDati and the full dataset once the row is part of the table.
				this._objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr043.ForzaDati, objDocA3_043);
				// Marks section A3A as compiled in the shared summary row.
				this._drQuadriCompilatiIva.RichA_S3A = "X";
			}
			// Reverts edits to loaded rows when not writing; new rows are Detached and are simply
			// dropped.
			if (!this._bolWriteQua && dr043.RowState == DataRowState.Modified)
				dr043.RejectChanges();

			// The shadow state is restored only when nothing is to be written.
			if (!this._bolWriteQua)
				// *ripristina stato ombra*
				this._objTrasferimentiEventHandler.ColorId.RestoreShadow();

			// *chiude Ombra*
			this._objTrasferimentiEventHandler.ColorId.CloseShadow();
			// Removing the handler last mirrors its registration before the writes.
			this._objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr043);
		}
	}
}
