/*
 * Imports the personal-data records of a fixed-format ASCII file into IVA declarations, either
 * creating a new declaration or applying a variation to one already in the archive.
 * _TrasAnagrafica loads the file into the temporary X801Anagra table. For each row,
 * _RecuperoDichiarazione validates the tax code and type and looks for an existing declaration
 * through _FindKeyUnivoca or _CercaByKeyCodFis, which load it into _drAnagragraficaIva and
 * _drQuadriCompilatiIva. A new declaration gets the next free KeyDic and is filled by _Fronte; an
 * existing one is updated by _VarFro. Each write runs inside a ColorId that is created, loaded,
 * customized, saved and released, with record locks remembered in lstLockedDich.
 */
using System.Data;
using System.Linq;
using System.Windows.Forms;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using RALNELIA.Iva.Base.Serv_PerSysTracont;
using Bridator.Iva.Base.Serv_Persistenza;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Framework.Base.Acda_AccessoBase;
using Bridator.Framework.Base.Acda_Accesso;
using Serv_Iva = Bridator.Iva.Base.Serv_Persistenza;
using Bridator.Framework.Base.Pres_Utenti;
using System;



namespace RALNELIA.Iva.Base.Doap_TraIva
{
	public partial class DoapTraIva 
	{
#region "Trasferimenti: metodi dei quadri"

		/// <summary>
		/// Results go to _Message with quadro "A". Code 1 follows a write, 3 means the file regime
		/// differs from the stored one, 4 means the stored declaration has PronSta "X", and 13
		/// means the lookup passed but loaded no declaration. Rows rejected by
		/// _RecuperoDichiarazione, rows whose new key exceeds 9999 and rows whose lock fails
		/// produce no message here.
		/// </summary>
		private void _TrasAnagrafica(string strFileIn, bool bolLockUpdate, string strMessage, string strNoCollF24)
		{
			string strQua = "A";
			Tracont.FileAsciiToDs(_dsTmpTraIva, strFileIn, _dsTmpTraIva.X801Anagra.TableName);
			foreach (dsTmpTraIva.X801AnagraRow dr801 in _dsTmpTraIva.X801Anagra)
			{
				// The 17-character key is matched against KeyCodFis in the declaration list. It is
				// the tax code without leading blanks, padded to 16, followed by the one-character
				// SubIns. For example, "12345678901" with an empty SubIns becomes the 11 digits
				// followed by six blanks.
				string strKeyCodFis = dr801.X801_CodFis.TrimStart().PadRight(16) + dr801.X801_SubIns.PadRight(1);
				short intTipoDich = 0;
				// A non-numeric type leaves 0, which the lookup treats as no type given.
				short.TryParse(dr801.X801_TipoDich, out intTipoDich);
				// _FindKeyUnivoca reads this field, so it must be set before the lookup.
				_strSimulazione = (dr801.X801_Simulazione) ? "X" : " ";
				bool bolTrovato = false, bolAggiorna = false;

				DoapTraIva.Modalita eModalita;
				// The callee's first ref flag is set when an existing declaration was found and
				// loaded, and it lands in bolTrovato. Its second flag is raised by
				// _CercaByKeyCodFis when scanned rows already have PronSta and that check is on,
				// and it lands in bolAggiorna. A false result means the key was blank or invalid,
				// and the row is skipped.
				if (_RecuperoDichiarazione(strKeyCodFis, strQua, intTipoDich, out eModalita, ref bolTrovato, ref bolAggiorna))
				{
					// A new declaration is built when nothing was found, and also when bolAggiorna
					// was raised even though a declaration exists.
					if (eModalita == DoapTraIva.Modalita.Inserimento || bolAggiorna)
					{
						// Type 0, meaning not given or unparsable, is stored as type 1.
						_shrTipoDichiarazione = (intTipoDich == 0) ? (short)1 : intTipoDich;
						int intKeyDicCalc = 0, intKeyDicDB = 0;

						// The new key is one past the larger of two maxima. The first is the
						// aggregate over KeyDic read from the database for the current archive.
						// The second is the maximum among in-memory rows, which include
						// declarations created earlier in this same import and not yet saved.
						ComandiDB sel = new ComandiDB();
						SQLHelper.SelectColumns selcol = new SQLHelper.SelectColumns();
						selcol.AddColumnPrinc(dsAnagraficaIva._IVA_001.KeyDicColumn.ColumnName,true);
						SQLHelper sh = new SQLHelper(0, dsAnagraficaIva._IVA_001.TableName, selcol);
						sh.AddConfCampoValore("",dsAnagraficaIva._IVA_001.TableName,dsAnagraficaIva._IVA_001.Sys_NumArcColumn.ColumnName, SQLHelper.TipoConfronto.AND,_strNumArcIva);
						DataSetBase dssel = sel.EseguiAggregazione(dsAnagraficaIva._IVA_001.NomeDatabase, sh.CreateSQL());
						// An empty result comes back as DBNull and leaves the database value at 0.
						if (dssel.Tables[0].Rows[0][0] != System.Convert.DBNull)
							intKeyDicDB = Calcoli.ValInt(dssel.Tables[0].Rows[0][0].ToString());

						// KeyDic is held as text and converted after Max; DBNull means no rows for
						// this archive are in memory yet.
						object objKeyDic = dsAnagraficaIva._IVA_001.Compute("Max(KeyDic)", "Sys_NumArc = '" + _strNumArcIva + "'");
						int intKeyDic = 0;
						if (objKeyDic != System.DBNull.Value)
							intKeyDic = System.Convert.ToInt16((string)objKeyDic);
						if(intKeyDic > intKeyDicDB)
							intKeyDicCalc = intKeyDic;
						else	
							intKeyDicCalc = intKeyDicDB;
						// Example: a database value of 12 and an in-memory "0015" pick 15, so the
						// new key is 16, formatted as "0016".
						intKeyDicCalc++;
						_strCurrDichIva = string.Format("{0:D4}", intKeyDicCalc);
						// Only keys 1 to 9999 fit the four-digit format; a larger key skips the
						// row, although _strCurrDichIva already holds the five-digit text.
						if (intKeyDicCalc > 0 && !(intKeyDicCalc > 9999))
						{
							bool bolLock = true;
							// Keys already in lstLockedDich are reused without calling LockRecord
							// again, and a successful lock is added to the list.
							if (! _objDsContanier.lstLockedDich.Contains(_strCurrDichIva))
							{
								if (SHRGestioneUtenti.LockRecord(_strCurrDichIva, 1, true, "ARC", false, _strNumArcIva, SHRGestioneUtenti.Procedure.Iva, SHRGestioneUtenti.ProcedureAnno.Iva))
								{
									_objDsContanier.lstLockedDich.Add(_strCurrDichIva);
									bolLock = true;
								}
								else 
									bolLock = false;
							}
							if (bolLock)
							{
								// The ColorId must be created, loaded from XML and given its
								// custom tables with CurrCustom "0000" before _Fronte writes. It
								// is then saved and set to null, so the next row starts with a
								// fresh one.
								_objTrasferimentiEventHandler.create_ColorId("CTB", SHRGestioneUtenti.Procedure.Iva, 
                                    SHRGestioneUtenti.ProcedureAnno.Iva, _strNumArcIva,
								_strCurrDichIva, _dsCodCampiPrincipale, null);
								_objTrasferimentiEventHandler.ColorId.ClrLoadXML(true);
                                
								_TablesWithCustom(_objTrasferimentiEventHandler.ColorId);
								_objTrasferimentiEventHandler.ColorId.CurrCustom = "0000";
								_Fronte(dr801, intKeyDicCalc.ToString().PadLeft(4, '0'), strNoCollF24);
								_Message(_strCurrDichIva, 1, strQua, strKeyCodFis, 0, "");
								_objTrasferimentiEventHandler.ColorId.ClrSaveXml();
								_objTrasferimentiEventHandler.ColorId = null;
							}
						}
					}
					else
					{
						//assegnare variabili
						_strCurrDichIva = _drAnagragraficaIva.KeyDic;
						// _GetDsAnagrafica loaded _drAnagragraficaIva during the lookup, and its
						// key and type become the current ones.
						_shrTipoDichiarazione = _drAnagragraficaIva.TipoDich;
						if (bolTrovato)
						{
							// A declaration whose PronSta is "X" is left untouched and reported
							// with code 4.
							if (_drQuadriCompilatiIva.PronSta != "X")
							{
								bool bolInseriscieQuadro = false;
								// _Fronte stores the regime as the file regime plus one, so the
								// row is applied only when the two agree. For example, stored 2
								// with file 1 applies, while stored 2 with file 0 gives code 3.
								// Stored values other than 1 to 3 never match.
								switch (_drAnagragraficaIva.Regime)
								{
									case 1:
										if (dr801.X801_Regime == 0)
											bolInseriscieQuadro = true;
										break;

									case 2:
										if (dr801.X801_Regime == 1)
											bolInseriscieQuadro = true;
										break;

									case 3:
										if (dr801.X801_Regime == 2)
											bolInseriscieQuadro = true;
										break;
								}
								if (bolInseriscieQuadro)
								{
									// With bolLockUpdate false the update runs without taking a
									// lock; with it true, a failed lock skips the row.
									if (bolLockUpdate)
									{
										if (!_objDsContanier.lstLockedDich.Contains(_strCurrDichIva))
										{
											if (SHRGestioneUtenti.LockRecord(_strCurrDichIva, 1, true, "ARC", false, _strNumArcIva, SHRGestioneUtenti.Procedure.Iva, SHRGestioneUtenti.ProcedureAnno.Iva))
											{
												_objDsContanier.lstLockedDich.Add(_strCurrDichIva);
												bolInseriscieQuadro = true;
											}
											else
												bolInseriscieQuadro = false;
										}
									}
									if (bolInseriscieQuadro)
									{
										 _objTrasferimentiEventHandler.create_ColorId("CTB", SHRGestioneUtenti.Procedure.Iva,
                                            SHRGestioneUtenti.ProcedureAnno.Iva, _strNumArcIva,
											_strCurrDichIva, _dsCodCampiPrincipale, null);
										_objTrasferimentiEventHandler.ColorId.ClrLoadXML(true);
										_TablesWithCustom(_objTrasferimentiEventHandler.ColorId);
										_objTrasferimentiEventHandler.ColorId.CurrCustom = "0000";
										// _VarFro changes only the sections flagged in the file
										// row instead of rebuilding the declaration.
										_VarFro(dr801, strMessage);
										_Message(_strCurrDichIva, 1, strQua, strKeyCodFis, 0, "");
										_objTrasferimentiEventHandler.ColorId.ClrSaveXml();
										_objTrasferimentiEventHandler.ColorId = null;
									}
								}
								else
								{
									_Message(_strCurrDichIva, 3, strQua, strKeyCodFis, 0, "");
								}
							}
							else
							{
								_Message(_strCurrDichIva, 4, strQua, strKeyCodFis, 0, "");
							}
						}
						else
						{
							_Message(_strCurrDichIva, 13, strQua, strKeyCodFis, 0, "");
						}
					}
				}
			}
			//Clear dataset temporaneo
			_dsTmpTraIva.X801Anagra.Clear();
		}

		/// <summary>
		/// Validates the key and type, then searches for an existing declaration. eModalita starts
		/// as Inserimento and becomes Variazione on a match. The result is true whenever validation
		/// passes, whether or not a declaration was found. Messages are sent only for quadri A, Q
		/// and L (the _CheckCF_PI code, or 12) and for E and P (110 or 112); other quadri fail
		/// silently.
		/// </summary>
		private bool _RecuperoDichiarazione(string strCodFis, string strQua, int intTipoDich, out DoapTraIva.Modalita eModalita, ref bool bolAggiorna, ref bool bolDivPront)
		{
			int intErr = 0;
			eModalita = DoapTraIva.Modalita.Inserimento;
			// A blank key is rejected without a message.
			if (strCodFis.Trim() == "") return false;
            if (!_CheckCF_PI(strCodFis, out intErr))
            {
				switch(strQua)
				{
					case "A":
					case "Q":
					case "L":
						_Message("", intErr, strQua, strCodFis, 0, "");
						break;
					case "E":
					case "P":
						_Message("", 110, strQua, strCodFis, 0, "");
						break;
				}
				return false;
			}
			else if (intTipoDich < 0 || intTipoDich > 5)
			{
				switch(strQua)
				{
					case "A":
					case "Q":
					case "L":
						_Message("", 12, strQua, strCodFis, 0, "");
						break;
					case "E":
					case "P":
						_Message("", 112, strQua, strCodFis, 0, "");
						break;
				}
				return false;
			}
			else
			{
				// Type 0 searches by tax code alone, without the PronSta check. A given type first
				// looks for the exact key with simulation flag and type, then falls back to the
				// tax code with the check enabled.
				if (intTipoDich == 0)
				{
					if (_CercaByKeyCodFis(strCodFis, ref eModalita, false, ref bolDivPront))
						bolAggiorna = true;
				}
				else
				{
					if (_FindKeyUnivoca(strCodFis, intTipoDich))
					{
						eModalita = DoapTraIva.Modalita.Variazione;
						bolAggiorna = true;
					}
					else
						bolAggiorna = _CercaByKeyCodFis(strCodFis, ref eModalita, true, ref bolDivPront);
				}

			}
			return true;
		}

		/// <summary>
		/// Selects the listed declarations whose key, padded to 17, matches. It picks the first row
		/// with an empty PronSta, or the last row when every PronSta is filled. With the check
		/// enabled, bolDivPront is raised as soon as a scanned row with a filled PronSta is passed
		/// over. The chosen row is loaded through _GetDsAnagrafica.
		/// </summary>
		private bool _CercaByKeyCodFis(string strCodFis, ref DoapTraIva.Modalita eModalita, bool bolAbilitaControlloDivPront, ref bool bolDivPront)
		{
			DataRow[] rows = _dsElencoDich.Tables[0].Select("KeyCodFis = '" + strCodFis.PadRight(17) + "'");
			DataRow dr = null;
			bool bolTrovato = false;
			if (rows != null && rows.Length > 0)
			{
				eModalita = DoapTraIva.Modalita.Variazione;
				for (int i = 0; i < rows.Length; i++)
				{
					dr = rows[i];
					if (dr["PronSta"] == System.DBNull.Value)
					{
						break;
					}
					if (bolAbilitaControlloDivPront)
						bolDivPront = true;
				}
			}
			// _RecuperoDichiarazione passes eModalita in as Inserimento, so it is Variazione here
			// only when rows were found and dr is set.
			if (eModalita == DoapTraIva.Modalita.Variazione)
			{
				_GetDsAnagrafica(dr["KeyDic"].ToString(), _strNumArcIva);
				bolTrovato = true;
			}
			return bolTrovato;
		}

		/// <summary>
		/// Looks up the exact key built from the tax code, the current _strSimulazione and the
		/// declaration type, and loads the first match, if any, through _GetDsAnagrafica.
		/// </summary>
		private bool _FindKeyUnivoca(string strCodFis, int intTipoDich)
		{			
			DataRow dr;
			ChiaveUnivoca chiave = new ChiaveUnivoca();
			chiave.KeyCodFis = strCodFis;
			chiave.Simulazione = _strSimulazione;
			chiave.TipoDich = intTipoDich;
			dr = (_dsElencoDich.Tables[0].Select(chiave.GetQuery4Dataset())).FirstOrDefault();
			if(dr!=null)
			{
				_GetDsAnagrafica(dr["KeyDic"].ToString(), _strNumArcIva);
				return true;
			}
			else
				return false;
		}

		/// <summary>
		/// Builds a new declaration from a header row in _IVA_001, a compiled-quadri row in
		/// _IVA_088 and a row in _IVA_019, all tied to strKeyDic and the current archive, then
		/// copies the file fields into them. Field writes run with the ColorId event handler
		/// attached to dr001 and dr088. The handler is detached before the last-variation data and
		/// the check-list defaults are written.
		/// </summary>
		private void _Fronte(dsTmpTraIva.X801AnagraRow dr801, string strKeyDic, string strNoCollF24)
		{
			Conditions objConditions;
			string strFiltroStandard;

			dsAnagraficaIva._IVA_001Row dr001 = dsAnagraficaIva._IVA_001.New_IVA_001Row();
			dr001.KeyDic = strKeyDic;
			dr001.Sys_NumArc = _strNumArcIva;
			dsAnagraficaIva._IVA_001.Add_IVA_001Row(dr001);

			dsAnagraficaIva._IVA_088Row dr088 = dsAnagraficaIva._IVA_088.New_IVA_088Row();
			dr088.ChiavePadre = strKeyDic;
			dr088.ChiaveCustom = "0880000";	//indica via file di reset
			dr088.Sys_NumArc = _strNumArcIva;
			// The numeric declaration number is parsed from the key, so "0016" gives 16.
			dr088.Sys_NumDic = int.Parse(dr088.ChiavePadre);
			dsAnagraficaIva._IVA_088.Add_IVA_088Row(dr088);

			// The new rows become the current records before any field is written.
			_SetCurrRecordsAna(dsAnagraficaIva, dr001.KeyDic, _strNumArcIva);
			_objDsContanier.DichCorr = dr001.KeyDic;

			Serv_Iva.dsIVA_019 dsLetInt = new Serv_Iva.dsIVA_019();
			// The existing _IVA_019 rows are loaded under the standard conditions, and the new row
			// is added to the same dataset.
			_PrepareCondition(dsLetInt._IVA_019.TableName,out objConditions,out strFiltroStandard,0);
			Serv_Iva.dsIVA_019._IVA_019Row dr019;
			DataRow[] rows019;
			dsLetInt = (Serv_Iva.dsIVA_019) _objDsContanier.Load(dsLetInt, 
			dsLetInt._IVA_019.TableName, objConditions,strFiltroStandard, out rows019, true);

			dr019 = dsLetInt._IVA_019.New_IVA_019Row();
			dr019.ChiavePadre = strKeyDic;
			dr019.ChiaveCustom = "0190000";	//indica via file di reset
			dr019.Sys_NumArc = _strNumArcIva;
			dr019.Sys_NumDic = int.Parse(dr019.ChiavePadre);
			dsLetInt._IVA_019.Add_IVA_019Row(dr019);

			//aggiungo l'EH ai record principali
			_objTrasferimentiEventHandler.ColorId.AddEventHandler(dr001, dr088);


			//comune a tutti
			dr001.CodFis = dr801.X801_CodFis.TrimStart().PadRight(11);
			
			//disabilito il controllo del'EH per eseguire due assegnazioni tra loro controllate
			_objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
			dr001.SubIns = dr801.X801_SubIns;
			_objTrasferimentiEventHandler.ColorId.SuspendHandler = false;

			dr001.TipoDich = _shrTipoDichiarazione;

			if(dr001.TipoDich==0)
				dr001.TipoDich=1;

			dr001.Simulazione = Tracont.OkBarr(dr801.X801_Simulazione);
			// Only 0 and 1 are kept; any other value becomes 0, which selects the natural-person
			// fields below.
			short shrFisDiv = Calcoli.ValShort(dr801.X801_FisDiv.ToString());
			if (shrFisDiv != 0 && shrFisDiv != 1)
				shrFisDiv = 0;
			dr001.FisDiv = shrFisDiv;
			// File regime 0, 1 or 2 is stored as 1, 2 or 3, and anything else as 1.
			// _TrasAnagrafica relies on this offset when it compares regimes for a variation.
			switch (dr801.X801_Regime)
			{
				case 0:
				case 1:
				case 2:
					dr001.Regime = (short)(Calcoli.ValShort(dr801.X801_Regime.ToString())+1);   //1,2,3
					break;
				default:
					dr001.Regime = 1;
					break;
			}
			dr001.ParIva = dr801.X801_ParIva;
			dr001.Artig = Tracont.OkBarr(dr801.X801_Artig);
			dr001.AmmStr = Tracont.OkBarr(dr801.X801_AmmStr);
			dr001.DataCes = Tracont.DateTimeToString(dr801.X801_DataCes);
			dr001.DatIniAtt = Tracont.DateTimeToString(dr801.X801_DatIniAtt);
			//Aggiornamento della gestione delle mail lettere che contengono anche . e _
			dsAnagraficaIva.UcaseString = false;
			dr001.EMail = dr801.X801_EMail;
			dsAnagraficaIva.UcaseString = true;
			dr001.Telefono = dr801.X801_Telefono;
			dr001.Fax = dr801.X801_Fax;

			// FisDiv 0 fills surname, name and birth data, then calls _ScriviDatiFis_PF. FisDiv 1
			// fills RagSoc and Natura, then calls the two _SD writers.
			if (shrFisDiv == 0)
			{
				dr001.Cognome = dr801.X801_Cognome;
				dr001.Nome = dr801.X801_Nome;
				dr001.DatNas = Tracont.DateTimeToString(dr801.X801_DatNas);
				dr001.Sesso = dr801.X801_Sesso;
				dr001.CodComNas = dr801.X801_CodComNas;
				dr001.ComNas = dr801.X801_ComNas;
				dr001.ProNas = dr801.X801_ProNas;
				_ScriviDatiFis_PF(dr001, dr801);
			}
			else
			{
				dr001.RagSoc = dr801.X801_RagSoc;
                dr001.Natura = Calcoli.ValShort(dr801.X801_Natura.ToString());
				_ScriviDatiLeg_SD(dr001, dr801);
				_ScriviDatiFis_SD(dr001, dr801);
			}
			_ScriviDatiSoggNoRes(dr001, dr801);
			_ScriviDatiAltroDic(dr001, dr801);

			// All five Inc blocks are copied here unconditionally, whereas in _VarFro each block
			// depends on its VarResI flag.
			dr001.CodFisInc = dr801.X801_CodFisInc;
			dr001.CognomeInc = dr801.X801_CognomeInc;
			dr001.NomeInc = dr801.X801_NomeInc;
			dr001.SessoInc = dr801.X801_SessoInc;
			dr001.DatNasInc = Tracont.DateTimeToString(dr801.X801_DatNasInc);
			dr001.CodComNasInc = dr801.X801_CodComNasInc;
			dr001.ComNasInc = dr801.X801_ComNasInc;
			dr001.ProNasInc = dr801.X801_ProNasInc;
			dr001.TipoSoggInc = Calcoli.ValShort(dr801.X801_TipoSoggInc.ToString());
			dr001.CodFisInc2 = dr801.X801_CodFisInc2;
			dr001.CognomeInc2 = dr801.X801_CognomeInc2;
			dr001.NomeInc2 = dr801.X801_NomeInc2;
			dr001.SessoInc2 = dr801.X801_SessoInc2;
			dr001.DatNasInc2 = Tracont.DateTimeToString(dr801.X801_DatNasInc2);
			dr001.CodComNasInc2 = dr801.X801_CodComNasInc2;
			dr001.ComNasInc2 = dr801.X801_ComNasInc2;
			dr001.ProNasInc2 = dr801.X801_ProNasInc2;
			dr001.TipoSoggInc2 = Calcoli.ValShort(dr801.X801_TipoSoggInc2.ToString());
			dr001.CodFisInc3 = dr801.X801_CodFisInc3;
			dr001.CognomeInc3 = dr801.X801_CognomeInc3;
			dr001.NomeInc3 = dr801.X801_NomeInc3;
			dr001.SessoInc3 = dr801.X801_SessoInc3;
			dr001.DatNasInc3 = Tracont.DateTimeToString(dr801.X801_DatNasInc3);
			dr001.CodComNasInc3 = dr801.X801_CodComNasInc3;
			dr001.ComNasInc3 = dr801.X801_ComNasInc3;
			dr001.ProNasInc3 = dr801.X801_ProNasInc3;
			dr001.TipoSoggInc3 = Calcoli.ValShort(dr801.X801_TipoSoggInc3.ToString());
			dr001.CodFisInc4 = dr801.X801_CodFisInc4;
			dr001.CognomeInc4 = dr801.X801_CognomeInc4;
			dr001.NomeInc4 = dr801.X801_NomeInc4;
			dr001.SessoInc4 = dr801.X801_SessoInc4;
			dr001.DatNasInc4 = Tracont.DateTimeToString(dr801.X801_DatNasInc4);
			dr001.CodComNasInc4 = dr801.X801_CodComNasInc4;
			dr001.ComNasInc4 = dr801.X801_ComNasInc4;
			dr001.ProNasInc4 = dr801.X801_ProNasInc4;
			dr001.TipoSoggInc4 = Calcoli.ValShort(dr801.X801_TipoSoggInc4.ToString());
			dr001.CodFisInc5 = dr801.X801_CodFisInc5;
			dr001.CognomeInc5 = dr801.X801_CognomeInc5;
			dr001.NomeInc5 = dr801.X801_NomeInc5;
			dr001.SessoInc5 = dr801.X801_SessoInc5;
			dr001.DatNasInc5 = Tracont.DateTimeToString(dr801.X801_DatNasInc5);
			dr001.CodComNasInc5 = dr801.X801_CodComNasInc5;
			dr001.ComNasInc5 = dr801.X801_ComNasInc5;
			dr001.ProNasInc5 = dr801.X801_ProNasInc5;
			dr001.TipoSoggInc5 = Calcoli.ValShort(dr801.X801_TipoSoggInc5.ToString());
			_ScriviDatiIncRes(dr001, dr801);
			_ScriviDatiIncRes2(dr001, dr801);
			_ScriviDatiIncRes3(dr001, dr801);
			_ScriviDatiIncRes4(dr001, dr801);
			_ScriviDatiIncRes5(dr001, dr801);
			// SocFuse is kept only for stored regime 3, which is file regime 2.
			if (dr001.Regime == 3)
				dr001.SocFuse = Tracont.OkBarr(dr801.X801_SocFuse);

			_ScriviDatiParVers(dr088, dr801);
			_ScriviDatiTipoPred(dr088, dr801);
			// Detaching the handler here means _AggDatiUltVarDich and the check-list defaults
			// write without it.
			_objTrasferimentiEventHandler.ColorId.RemoveEventHandler();
			_AggDatiUltVarDich(dr088);
			_InsDatiDefaultCheckList(dr001, dr088, strNoCollF24);
			dr019.Versamento = 1;

			// KeyCodFis is rebuilt from the stored CodFis, padded to 11 above and to 16 here, plus
			// SubIns. This gives the same 17-character shape the lookups use.
			dr001.KeyCodFis = dr001.CodFis.PadRight(16) + dr001.SubIns.PadRight(1);
			// KeyRagSoc is the trimmed surname, a blank and the name for natural persons, and
			// otherwise RagSoc padded to 40.
			if(dr001.FisDiv==0)
                dr001.KeyRagSoc = dr001.Cognome.TrimEnd() + " " + dr001.Nome;
			else
                dr001.KeyRagSoc = dr001.RagSoc.PadRight(40);
		}

		/// <summary>
		/// Applies a variation to the declaration already loaded in _drAnagragraficaIva and
		/// _drQuadriCompilatiIva, writing only what the file row flags. Unlike _Fronte, it leaves
		/// TipoPred and the check-list defaults alone. It ends by letting ColorId check forced
		/// quadri against ForzaDati.
		/// </summary>
		private void _VarFro(dsTmpTraIva.X801AnagraRow dr801, string strMessage)
		{
			dsAnagraficaIva._IVA_001Row dr001 = _drAnagragraficaIva;
			dsAnagraficaIva._IVA_088Row dr088 = _drQuadriCompilatiIva;

			_objTrasferimentiEventHandler.ColorId.AddEventHandler(dr001, dr088);
			// The start-of-activity date is overwritten whatever the flags say.
			dr001.DatIniAtt = Tracont.DateTimeToString(dr801.X801_DatIniAtt);

			//La data di cessazione se presente nel file viene aggiornata solo se è presente come variazione nel file delle variazioni
            // strMessage = 0 "Modifica"
            if (strMessage == "0" && dr801.X801_VarDataCes)
				dr001.DataCes = Tracont.DateTimeToString(dr801.X801_DataCes);

			//nel caso venga inserito un nuovo numero di telefono o fax
			if (!string.IsNullOrWhiteSpace(dr801.X801_Telefono))
				dr001.Telefono = dr801.X801_Telefono;

			// Phone and fax are replaced only by non-blank values, so a blank field in the file
			// keeps the stored one.
			if (!string.IsNullOrWhiteSpace(dr801.X801_Fax))
				dr001.Fax = dr801.X801_Fax;

			// Each section writer runs only when its variation flag is set in the file row.
			if (dr801.X801_VarFisF)
                _ScriviDatiFis_PF(dr001, dr801);

			if (dr801.X801_VarLeg)
                _ScriviDatiLeg_SD(dr001, dr801);

			if (dr801.X801_VarFis)
                _ScriviDatiFis_SD(dr001, dr801);

			if (dr801.X801_VarNoRes)
                _ScriviDatiSoggNoRes(dr001, dr801);

			if (dr801.X801_VarDic)
                _ScriviDatiAltroDic(dr001, dr801);

			// Each Inc block is replaced as a whole only when its VarResI flag converts to "X".
			if (Tracont.OkBarr(dr801.X801_VarResI) == "X")
			{
				dr001.CodFisInc = dr801.X801_CodFisInc;
				dr001.CognomeInc = dr801.X801_CognomeInc;
				dr001.NomeInc = dr801.X801_NomeInc;
				dr001.SessoInc = dr801.X801_SessoInc;
				dr001.DatNasInc = Tracont.DateTimeToString(dr801.X801_DatNasInc);
				dr001.CodComNasInc = dr801.X801_CodComNasInc;
				dr001.ComNasInc = dr801.X801_ComNasInc;
				dr001.ProNasInc = dr801.X801_ProNasInc;
                dr001.TipoSoggInc = Calcoli.ValShort(dr801.X801_TipoSoggInc.ToString());
				_ScriviDatiIncRes(dr001, dr801);
			}

			if (Tracont.OkBarr(dr801.X801_VarResI2) == "X")
			{
				dr001.CodFisInc2 = dr801.X801_CodFisInc2;
				dr001.CognomeInc2 = dr801.X801_CognomeInc2;
				dr001.NomeInc2 = dr801.X801_NomeInc2;
				dr001.SessoInc2 = dr801.X801_SessoInc2;
				dr001.DatNasInc2 = Tracont.DateTimeToString(dr801.X801_DatNasInc2);
				dr001.CodComNasInc2 = dr801.X801_CodComNasInc2;
				dr001.ComNasInc2 = dr801.X801_ComNasInc2;
				dr001.ProNasInc2 = dr801.X801_ProNasInc2;
				dr001.TipoSoggInc2 = Calcoli.ValShort(dr801.X801_TipoSoggInc2.ToString());
				_ScriviDatiIncRes2(dr001, dr801);
			}

			if (Tracont.OkBarr(dr801.X801_VarResI3) == "X")
			{
				dr001.CodFisInc3 = dr801.X801_CodFisInc3;
				dr001.CognomeInc3 = dr801.X801_CognomeInc3;
				dr001.NomeInc3 = dr801.X801_NomeInc3;
				dr001.SessoInc3 = dr801.X801_SessoInc3;
				dr001.DatNasInc3 = Tracont.DateTimeToString(dr801.X801_DatNasInc3);
				dr001.CodComNasInc3 = dr801.X801_CodComNasInc3;
				dr001.ComNasInc3 = dr801.X801_ComNasInc3;
				dr001.ProNasInc3 = dr801.X801_ProNasInc3;
				dr001.TipoSoggInc3 = Calcoli.ValShort(dr801.X801_TipoSoggInc3.ToString());
				_ScriviDatiIncRes3(dr001, dr801);
			}

			if (Tracont.OkBarr(dr801.X801_VarResI4) == "X")
			{
				dr001.CodFisInc4 = dr801.X801_CodFisInc4;
				dr001.CognomeInc4 = dr801.X801_CognomeInc4;
				dr001.NomeInc4 = dr801.X801_NomeInc4;
				dr001.SessoInc4 = dr801.X801_SessoInc4;
				dr001.DatNasInc4 = Tracont.DateTimeToString(dr801.X801_DatNasInc4);
				dr001.CodComNasInc4 = dr801.X801_CodComNasInc4;
				dr001.ComNasInc4 = dr801.X801_ComNasInc4;
				dr001.ProNasInc4 = dr801.X801_ProNasInc4;
				dr001.TipoSoggInc4 = Calcoli.ValShort(dr801.X801_TipoSoggInc4.ToString());
				_ScriviDatiIncRes4(dr001, dr801);
			}

			if (Tracont.OkBarr(dr801.X801_VarResI5) == "X")
			{
				dr001.CodFisInc5 = dr801.X801_CodFisInc5;
				dr001.CognomeInc5 = dr801.X801_CognomeInc5;
				dr001.NomeInc5 = dr801.X801_NomeInc5;
				dr001.SessoInc5 = dr801.X801_SessoInc5;
				dr001.DatNasInc5 = Tracont.DateTimeToString(dr801.X801_DatNasInc5);
				dr001.CodComNasInc5 = dr801.X801_CodComNasInc5;
				dr001.ComNasInc5 = dr801.X801_ComNasInc5;
				dr001.ProNasInc5 = dr801.X801_ProNasInc5;
				dr001.TipoSoggInc5 = Calcoli.ValShort(dr801.X801_TipoSoggInc5.ToString());
				_ScriviDatiIncRes5(dr001, dr801);
			}

            // SocFuse follows the stored regime, not the regime in the file row.
            if (dr001.Regime == 3)
				dr001.SocFuse = Tracont.OkBarr(dr801.X801_SocFuse);

			// The payment periodicity is written while the handler is still attached; only
			// _AggDatiUltVarDich runs after the handler is removed.
			_ScriviDatiParVers(dr088, dr801);
			_objTrasferimentiEventHandler.ColorId.RemoveEventHandler();
			_AggDatiUltVarDich(dr088);
			//gestione obbligatorietà quadri

			_objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(_drAnagragraficaIva.ForzaDati, dsAnagraficaIva);
		}

		/// <summary>
		/// Writes TipoPred only when RipTipoSog is set; the listed values 0 to 5 are copied and any
		/// other value becomes 0.
		/// </summary>
		private void _ScriviDatiTipoPred(Serv_Iva.dsAnagraficaIva._IVA_088Row dr088, dsTmpTraIva.X801AnagraRow dr801)
		{
			if (dr801.X801_RipTipoSog)
			{
				#region Controllo TipoPred
				switch (dr801.X801_TipoPred)
				{
					case 0:		//Nessuno
					case 1:		//Inps
					case 2:		//Cass
					case 3:		//Enasarco
					case 4:		//Fascp
					case 5:		//altro ente
						dr088.TipoPred = Calcoli.ValShort(dr801.X801_TipoPred.ToString());
						break;
					default:
						dr088.TipoPred = 0;
						break;
				}
				#endregion
			}
		}
		/// <summary>
		/// VersTrimMen is copied only when RipParVer is set; otherwise the stored value stays.
		/// </summary>
		private void _ScriviDatiParVers(Serv_Iva.dsAnagraficaIva._IVA_088Row dr088, dsTmpTraIva.X801AnagraRow dr801)
		{
			if (dr801.X801_RipParVer)
				dr088.VersTrimMen = Calcoli.ValShort(dr801.X801_VersTrimMen.ToString());
		}

#endregion
	}
}
