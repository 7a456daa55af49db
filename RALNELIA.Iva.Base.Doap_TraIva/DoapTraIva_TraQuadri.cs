/*
 * Loads one fixed-format ASCII file into a typed table of _dsTmpTraIva and, for each row, finds
 * the VAT return for the row's taxpayer key, optionally locks it, copies the row's data into that
 * return and logs a numbered result code through _Message. The file name picks the record kind:
 * IVADAT gives "Q", IVA_AE gives "E", IVA_VP gives "P" and IVA_VL gives "L", and each kind has its
 * own branch. Several fields outlive a single row and a single call: _dctPronStaDatIva (filled by
 * IVADAT rows, read by P and L rows), lstLockedDich, _lstDichDelete and the shared _bolWriteQua
 * flag. Q rows that end with bolContinue set also copy the taxpayer's XML file into the archive
 * folder.
 */
using System;
using System.Data;
using System.IO;
using System.Linq;
using Bridator.Iva.Base.Serv_Persistenza;
using RALNELIA.Iva.Base.Serv_PerSysTracont;
using Bridator.Framework.Base.Pres_Utenti;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using System.IO.Compression;

namespace RALNELIA.Iva.Base.Doap_TraIva
{
    public partial class DoapTraIva
    {
        /// <summary>
        /// strDirFile and strNameFile are joined with no separator, so strDirFile must already end
        /// with one. strNameFile also picks the branch taken for every row, and strTableName must
        /// name the typed table that matches it, because each row is cast to that table's row type.
        /// bolLockUpdate turns on record locking. strQuater and strPar3 are only passed through to
        /// some of the writer calls.
        /// </summary>
        private void _TrasQuadri(string strDirFile, string strNameFile, string strTableName, bool bolLockUpdate, string strQuater, string strPar3)
        {
            var strFileName = strDirFile + strNameFile;
            // Fills the named table from the ASCII file. The rows are read back below and cleared
            // at the end of the method, so a later call with the same table starts empty.
            Tracont.FileAsciiToDs(_dsTmpTraIva, strFileName, strTableName);

            // Each row is handled on its own. A row that is rejected only logs a message, and
            // processing goes on with the next row.
            foreach (DataRow drDatIva in _dsTmpTraIva.Tables[strTableName].Rows)
            {
                // These locals are set again for every row, so nothing carries over between rows
                // except the fields of the class.
                var strTipoRecord = "";
                var strCodFisKeyDic = "";
                short shrTipoDich = 0;
                var bolDivPront = false;
                var bolTrovato = false;
                DoapTraIva.Modalita modalita;
                var bolPronSta = false;
                var xKey = "";
                string strChiave = "";
                short shrTipoAtt = 0;
                short shrPrgInt = 0;

                // Cleared for each row. It only becomes non-zero again when an existing return is
                // found (Variazione) and its TipoDich is copied in.
                _shrTipoDichiarazione = 0;

                // Each case builds the same taxpayer key: the fiscal code without leading blanks,
                // padded to 16 characters, followed by the sub-entry padded to 1. An unknown file
                // name leaves both the record type and the key empty.
                switch (strNameFile)
                {
                    case "IVADAT":
                        strTipoRecord = "Q";
                        // The cast needs the table to be of the typed X802Dat row kind. A
                        // different table makes it throw InvalidCastException.
                        var drX802Dat = (dsTmpTraIva.X802DatRow)drDatIva;
                        // Example: X802_CodFis " 12345678901" and an empty SubIns give
                        // "12345678901" plus five blanks plus one blank, 17 characters in all.
                        // PadRight never truncates, so a sub-entry longer than one character makes
                        // the key longer.
                        strCodFisKeyDic = drX802Dat.X802_CodFis.TrimStart().PadRight(16) +
                                          drX802Dat.X802_SubIns.PadRight(1);
                        shrTipoDich = Calcoli.ValShort(drX802Dat.X802_TipoDich);
                        // The simulation flag becomes "X" or a blank. It is part of the
                        // _dctPronStaDatIva key, so real and simulated returns of the same
                        // taxpayer are kept apart.
                        _strSimulazione = (drX802Dat.X802_Simulazione ? "X" : " ");
                        break;
                    case "IVA_AE":
                        strTipoRecord = "E";
                        var drX805AE = (dsTmpTraIva.X805AERow)drDatIva;
                        strCodFisKeyDic = drX805AE.X805_CodFis.TrimStart().PadRight(16) +
                                               drX805AE.X805_SubIns.PadRight(1);
                        shrTipoDich = Calcoli.ValShort(drX805AE.X805_TipoDich);
                        _strSimulazione = (drX805AE.X805_Simulazione ? "X" : " ");
                        break;
                    case "IVA_VP":
                        strTipoRecord = "P";
                        var drX807VP = (dsTmpTraIva.X807VPRow)drDatIva;
                        strCodFisKeyDic = drX807VP.X807_CodFis.TrimStart().PadRight(16) + drX807VP.X807_SubIns.PadRight(1);
                        shrTipoDich = Calcoli.ValShort(drX807VP.X807_TipoDich);
                        _strSimulazione = (drX807VP.X807_Simulazione ? "X" : " ");
                        // P rows look up the value that an IVADAT row stored for the same key,
                        // TipoDich and simulation flag. When there is no entry, strChiave stays
                        // empty, so an IVADAT file has to be processed before this one for the
                        // entry to be found.
                        xKey = strCodFisKeyDic + drX807VP.X807_TipoDich + _strSimulazione;
                        if (_dctPronStaDatIva.ContainsKey(xKey))
                            strChiave = _dctPronStaDatIva[xKey];
                        break;
                    case "IVA_VL":
                        strTipoRecord = "L";
                        var drX806VL = (dsTmpTraIva.X806VLRow)drDatIva;
                        strCodFisKeyDic = drX806VL.X806_CodFis.TrimStart().PadRight(16) + drX806VL.X806_SubIns.PadRight(1);
                        shrTipoDich = Calcoli.ValShort(drX806VL.X806_TipoDich);
                        _strSimulazione = (drX806VL.X806_Simulazione ? "X" : " ");
                        // Same lookup as for P rows. strChiave is checked again in the IVA_VL
                        // branch further down.
                        xKey = strCodFisKeyDic + drX806VL.X806_TipoDich + _strSimulazione;
                        if (_dctPronStaDatIva.ContainsKey(xKey))
                            strChiave = _dctPronStaDatIva[xKey];
                        break;
                    default:
                        break;
                }

                // The field keeps the key of the row in progress, and it is set before the lookup
                // call below.
                _strCurrCodFis = strCodFisKeyDic;

                // Only the Q paths that actually update the return set this flag. It decides
                // whether the XML copy at the end of the loop runs.
                var bolContinue = false;
                // Finds the return for this key and type. It reports whether a new return would be
                // needed (Inserimento) or an existing one is being updated (Variazione), and
                // whether it was found (bolTrovato) and the PronSta check flag (bolDivPront). When
                // the lookup fails, this record gets no message here.
                if (_RecuperoDichiarazione(strCodFisKeyDic, strTipoRecord, shrTipoDich, out modalita, ref bolTrovato,
                    ref bolDivPront))
                {
                    // Only the two modes listed here are handled. Any other value of modalita
                    // gives no message and changes nothing.
                    switch (modalita)
                    {
                        case DoapTraIva.Modalita.Inserimento:
                            // No return exists for the key, so nothing is written. Q and L report
                            // 5, and E and P report 105. An empty record type, from an unknown
                            // file, matches no case and logs nothing.
                            switch (strTipoRecord)
                            {
                                case "Q":
                                case "L":
                                    _Message("", 5, strTipoRecord, strCodFisKeyDic, 0, "");
                                    break;
                                case "E":
                                case "P":
                                    _Message("", 105, strTipoRecord, strCodFisKeyDic, 0, "");
                                    break;
                            }
                            break;
                        case DoapTraIva.Modalita.Variazione:
                            // The return found by the lookup becomes the current one. Its key goes
                            // both to the field used by the messages below and to the container's
                            // DichCorr.
                            _strCurrDichIva = _drAnagragraficaIva.KeyDic;
                            _shrTipoDichiarazione = _drAnagragraficaIva.TipoDich;
                            _objDsContanier.DichCorr = _strCurrDichIva;

                            // bolTrovato comes from the lookup. When it is false, nothing is
                            // written and code 13 or 113 is reported.
                            if (bolTrovato)
                            {
                                // bolLock stays true when locking is off, and also when this
                                // return is already in lstLockedDich. Each return is locked at
                                // most once while the list keeps its key, however many rows refer
                                // to it.
                                var bolLock = true;

                                if (bolLockUpdate)
                                {
                                    if (!_objDsContanier.lstLockedDich.Contains(_strCurrDichIva))
                                    {
                                        // The key is added to lstLockedDich only when the lock
                                        // succeeds, so a failed lock is tried again on the next
                                        // row for the same return.
                                        if (Bridator.Framework.Base.Pres_Utenti.SHRGestioneUtenti.LockRecord(_strCurrDichIva, 1, true, "ARC", false,
                                                _strNumArcIva, SHRGestioneUtenti.Procedure.DichiarazioneIva,
                                                SHRGestioneUtenti.ProcedureAnno.DichiarazioneIva))
                                        {
                                            _objDsContanier.lstLockedDich.Add(_strCurrDichIva);
                                            bolLock = true;
                                        }
                                        else
                                            bolLock = false;
                                    }
                                }

                                // When the lock fails, the else branch reports 7 (Q, L) or 107 (E,
                                // P) and writes nothing.
                                if (bolLock)
                                {
                                    string strMessageA = "";
                                    string strMessageP = "";

                                    switch (strNameFile)
                                    {
                                        case "IVADAT":
                                            var drX802 = (dsTmpTraIva.X802DatRow)drDatIva;

                                            // bolPronSta comes from the return's ChkLst_ConvYes
                                            // field, not from the file. It is passed on to _VC,
                                            // _VL, _VF1, _VF2 and _VF6.
                                            bolPronSta = _drQuadriCompilatiIva.ChkLst_ConvYes == "X";

                                            // The row is applied when the stored PronSta is not
                                            // "X", or when the file's X802_PronSta is "T" or "M",
                                            // compared without regard to case. Otherwise only code
                                            // 4 is logged and the ColorId object is never created.
                                            if (_drQuadriCompilatiIva.PronSta != "X" ||
                                                drX802.X802_PronSta.ToUpper() == "T" || drX802.X802_PronSta.ToUpper() == "M")
                                            {
                                                // ColorId is created, loaded and set up before any
                                                // writer runs, and it is saved and released at the
                                                // end of this branch. An exception thrown in between
                                                // leaves it set, because nothing here catches it.
                                                _objTrasferimentiEventHandler.create_ColorId("CTB", SHRGestioneUtenti.Procedure.DichiarazioneIva, SHRGestioneUtenti.ProcedureAnno.DichiarazioneIva, _strNumArcIva, _strCurrDichIva, _dsCodCampiPrincipale);
                                                _objTrasferimentiEventHandler.ColorId.ClrLoadXML(true);
                                                _TablesWithCustom(_objTrasferimentiEventHandler.ColorId);

                                                // For "T" or "M" the stored value is empty.
                                                // Otherwise it is the return's current PronSta,
                                                // which is what the P and L rows later compare with
                                                // "X".
                                                if (drX802.X802_PronSta.ToUpper() == "T" || drX802.X802_PronSta.ToUpper() == "M")
                                                    strChiave = "";
                                                else
                                                {
                                                    strChiave = _drQuadriCompilatiIva.PronSta;
                                                }

                                                // The first IVADAT row for a key wins, and later
                                                // rows with the same key keep the earlier value.
                                                // Here the TipoDich part is the converted short,
                                                // while the P and L lookups use the raw TipoDich
                                                // text of their own rows.
                                                xKey = strCodFisKeyDic + shrTipoDich + _strSimulazione;
                                                if (!_dctPronStaDatIva.ContainsKey(xKey))
                                                    _dctPronStaDatIva.Add(xKey, strChiave);

                                                // shrTipoAtt and shrPrgInt decide, together with
                                                // Regime, which group of writers runs below.
                                                shrTipoAtt = Calcoli.ValShort(drX802.X802_TipoAtt.ToString());
                                                shrPrgInt = Calcoli.ValShort(drX802.X802_PrgInt);

                                                // Four-digit, zero-padded form of shrPrgInt. For
                                                // example, 7 becomes "0007" and 0 becomes "0000".
                                                _objTrasferimentiEventHandler.ColorId.CurrCustom = shrPrgInt.ToString().PadLeft(4, '0');

                                                // Regime values other than 1, 2 and 3 match no case.
                                                // No writer runs, no message is logged and
                                                // bolContinue stays false, but ColorId is still
                                                // saved below.
                                                switch (_drAnagragraficaIva.Regime)
                                                {
                                                    case 1:
                                                        // Regime 1 accepts only TipoAtt 0 with PrgInt 0. Any
                                                        // other pair logs code 3 and writes nothing.
                                                        if (shrTipoAtt == 0 && shrPrgInt == 0)
                                                        {
                                                            // _bolWriteQua is shared by all the writer calls. It
                                                            // is set to true before each call so that a false
                                                            // left by an earlier call is not counted against the
                                                            // next one. A call that leaves it false has its
                                                            // letter added to strMessageA.
                                                            _bolWriteQua = true;
                                                            _VA(strQuater, shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "A ";
                                                            _bolWriteQua = true;
                                                            _VC(shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) strMessageA += "C ";
                                                            _bolWriteQua = true;
                                                            _VE(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "E ";
                                                            _bolWriteQua = true;
                                                            _VF(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "F ";
                                                            _bolWriteQua = true;
                                                            _VJ(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "J ";
                                                            _bolWriteQua = true;
                                                            // _VH and _VH2 share one check, which reads the flag
                                                            // as the pair leaves it after both calls.
                                                            _VH(strQuater, shrPrgInt, drX802); _VH2(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "H ";
                                                            _bolWriteQua = true;
                                                            _VM(strQuater, shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "M ";
                                                            _bolWriteQua = true;
                                                            _VK(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "K ";
                                                            _bolWriteQua = true;
                                                            _VL(strQuater, shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) strMessageA += "L ";
                                                            _bolWriteQua = true;
                                                            _VO(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "O ";
                                                            _bolWriteQua = true;
                                                            _VT(strQuater, shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "T ";
                                                            _bolWriteQua = true;
                                                            // The "Prosp:" prefix is written only once. The
                                                            // first failing call in this group adds "Prosp:X "
                                                            // and later failures add only their letter. For
                                                            // example, failures in _VA, _VF1 and _VF6 give "A
                                                            // Prosp:A D ".
                                                            _VF1(shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) strMessageA += "Prosp:A ";
                                                            _bolWriteQua = true;
                                                            _VF2(shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) { if (strMessageA.Contains("Prosp")) strMessageA += "B "; else strMessageA += "Prosp:B "; }
                                                            _bolWriteQua = true;
                                                            _VF2_D(shrPrgInt, drX802); if (!_bolWriteQua) { if (strMessageA.Contains("Prosp")) strMessageA += "C "; else strMessageA += "Prosp:C "; }
                                                            _bolWriteQua = true;
                                                            _VF6(shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) { if (strMessageA.Contains("Prosp")) strMessageA += "D "; else strMessageA += "Prosp:D "; }
                                                            _bolWriteQua = true;
                                                            _VA3A(shrPrgInt, drX802); if (!_bolWriteQua) { if (strMessageA.Contains("Prosp")) strMessageA += "Acq "; else strMessageA += "Prosp:Acq "; }
                                                            // Runs whatever the writers reported. It is followed
                                                            // by one summary message: code 2 with the collected
                                                            // letters, else 14 with strMessageP, else 1.
                                                            _SetQuadriCompilatiBase(drX802);
                                                            if (strMessageA.Trim() != "")
                                                                _Message(_strCurrDichIva, 2, strTipoRecord, strCodFisKeyDic, 0, strMessageA);
                                                            else if (strMessageP.Trim() != "")
                                                                _Message(_strCurrDichIva, 14, strTipoRecord, strCodFisKeyDic, 0, strMessageP);
                                                            else
                                                                _Message(_strCurrDichIva, 1, strTipoRecord, strCodFisKeyDic, 0, "");

                                                            // Only this success path marks the Q row for the XML
                                                            // copy. Code 3 leaves bolContinue false.
                                                            bolContinue = true;
                                                        }
                                                        else
                                                        {
                                                             _Message(_strCurrDichIva, 3, strTipoRecord, strCodFisKeyDic, 0, "");
                                                        }
                                                        break;
                                                    case 2:
                                                        // Regime 2 accepts only TipoAtt 1 with PrgInt 0. Its
                                                        // writer list leaves out _VC, _VF1 and _VF2_D, which
                                                        // the regime 1 list calls.
                                                        if (shrTipoAtt == 1 && shrPrgInt == 0)
                                                        {
                                                            _bolWriteQua = true;
                                                            _VA(strQuater, shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "A ";
                                                            _bolWriteQua = true;
                                                            _VE(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "E ";
                                                            _bolWriteQua = true;
                                                            _VF(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "F ";
                                                            _bolWriteQua = true;
                                                            _VJ(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "J ";
                                                            _bolWriteQua = true;
                                                            _VH(strQuater, shrPrgInt, drX802); _VH2(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "H ";
                                                            _bolWriteQua = true;
                                                            _VM(strQuater, shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "M ";
                                                            _bolWriteQua = true;
                                                            _VK(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "K ";
                                                            _bolWriteQua = true;
                                                            _VL(strQuater, shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) strMessageA += "L ";
                                                            _bolWriteQua = true;
                                                            _VO(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "O ";
                                                            _bolWriteQua = true;
                                                            _VT(strQuater, shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "T ";
                                                            _bolWriteQua = true;
                                                            _VF2(shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) { if (strMessageA.Contains("Prosp")) strMessageA += "B "; else strMessageA += "Prosp:B "; }
                                                            _bolWriteQua = true;
                                                            _VF6(shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) { if (strMessageA.Contains("Prosp")) strMessageA += "D "; else strMessageA += "Prosp:D "; }
                                                            _bolWriteQua = true;
                                                            _VA3A(shrPrgInt, drX802); if (!_bolWriteQua) { if (strMessageA.Contains("Prosp")) strMessageA += "Acq "; else strMessageA += "Prosp:Acq "; }
                                                            _SetQuadriCompilatiBase(drX802);
                                                            if (strMessageA.Trim() != "")
                                                                _Message(_strCurrDichIva, 2, strTipoRecord, strCodFisKeyDic, 0, strMessageA);
                                                            else if (strMessageP.Trim() != "")
                                                                _Message(_strCurrDichIva, 14, strTipoRecord, strCodFisKeyDic, 0, strMessageP);
                                                            else
                                                                _Message(_strCurrDichIva, 1, strTipoRecord, strCodFisKeyDic, 0, "");
                                                            
                                                            bolContinue = true;
                                                        }
                                                        else
                                                        {
                                                            _Message(_strCurrDichIva, 3, strTipoRecord, strCodFisKeyDic, 0, "");
                                                        }
                                                        break;
                                                    case 3:
                                                        // Regime 3 can take several kinds of row.
                                                        // bolNonValida stays true unless one of the three
                                                        // accepted forms matches, and bolAggiornato records
                                                        // whether the return was touched, which drives the
                                                        // shared ending further down.
                                                        var bolNonValida = true;
                                                        var bolAggiornato = false;

                                                        // TipoAtt 2 with PrgInt 0 runs only the A, C, H, M,
                                                        // K, L, O and T writers, with no "Prosp" group. Its
                                                        // summary message is logged later, in the
                                                        // bolAggiornato block.
                                                        if (shrTipoAtt == 2 && shrPrgInt == 0)
                                                        {
                                                            bolNonValida = false;
                                                            bolAggiornato = true;

                                                            _bolWriteQua = true;
                                                            _VA(strQuater, shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "A ";
                                                            _bolWriteQua = true;
                                                            _VC(shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) strMessageA += "C ";
                                                            _bolWriteQua = true;
                                                            _VH(strQuater, shrPrgInt, drX802); _VH2(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "H ";
                                                            _bolWriteQua = true;
                                                            _VM(strQuater, shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "M ";
                                                            _bolWriteQua = true;
                                                            _VK(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "K ";
                                                            _bolWriteQua = true;
                                                            _VL(strQuater, shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) strMessageA += "L ";
                                                            _bolWriteQua = true;
                                                            _VO(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "O ";
                                                            _bolWriteQua = true;
                                                            _VT(strQuater, shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "T ";
                                                        }

                                                        // TipoAtt 3 needs a PrgInt greater than 0, which
                                                        // selects one of the return's intercalary entries.
                                                        // With PrgInt 0 only code 11 is logged.
                                                        if (shrTipoAtt == 3)
                                                        {
                                                            bolNonValida = false;
                                                            if (shrPrgInt > 0)
                                                            {
                                                                bolAggiornato = true;
                                                                // The intercalary row for this PrgInt. A row in the
                                                                // Added state has no kind yet. An existing row is
                                                                // accepted only when its InterQua equals TipoAtt
                                                                // minus 2, that is 1 for TipoAtt 3.
                                                                var dr055 = _GetQuaCompIntercalari(shrPrgInt);
                                                                if (dr055.RowState == DataRowState.Added ||
                                                                    dr055.InterQua == shrTipoAtt - 2)
                                                                {
                                                                    // Marks the intercalary row's kind: 1 for TipoAtt 3
                                                                    // and 2 for TipoAtt 4. A later row of the other kind
                                                                    // for the same PrgInt then fails the check above and
                                                                    // gets code 6.
                                                                    switch (drX802.X802_TipoAtt)
                                                                    {
                                                                        case 3:
                                                                            dr055.InterQua = 1;
                                                                            break;
                                                                        case 4:
                                                                            dr055.InterQua = 2;
                                                                            break;
                                                                        default:
                                                                            break;
                                                                    }

                                                                    _bolWriteQua = true;
                                                                    _VA(strQuater, shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "A ";
                                                                    _bolWriteQua = true;
                                                                    _VE(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "E ";
                                                                    _bolWriteQua = true;
                                                                    _VF(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "F ";
                                                                    _bolWriteQua = true;
                                                                    _VJ(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "J ";
                                                                    _bolWriteQua = true;
                                                                    _VL(strQuater, shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) strMessageA += "L ";
                                                                    _bolWriteQua = true;
                                                                    _VF1(shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) strMessageA += "Prosp:A ";
                                                                    _bolWriteQua = true;
                                                                    _VF2(shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) { if (strMessageA.Contains("Prosp")) strMessageA += "B "; else strMessageA += "Prosp:B "; }
                                                                    _bolWriteQua = true;
                                                                    _VF2_D(shrPrgInt, drX802); if (!_bolWriteQua) { if (strMessageA.Contains("Prosp")) strMessageA += "C "; else strMessageA += "Prosp:C "; }
                                                                    _bolWriteQua = true;
                                                                    _VF6(shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) { if (strMessageA.Contains("Prosp")) strMessageA += "D "; else strMessageA += "Prosp:D "; }
                                                                    _bolWriteQua = true;
                                                                    _VA3A(shrPrgInt, drX802); if (!_bolWriteQua) { if (strMessageA.Contains("Prosp")) strMessageA += "Acq "; else strMessageA += "Prosp:Acq "; }

                                                                    // Set on the intercalary row once its writers have
                                                                    // run, whatever they reported.
                                                                    dr055.RichL = "X";

                                                                    if (strMessageA.Trim() != "")
                                                                        _Message(_strCurrDichIva, 2, strTipoRecord, strCodFisKeyDic, 0, strMessageA);
                                                                    else if (strMessageP.Trim() != "")
                                                                        _Message(_strCurrDichIva, 14, strTipoRecord, strCodFisKeyDic, 0, strMessageP);
                                                                    else
                                                                        _Message(_strCurrDichIva, 1, strTipoRecord, strCodFisKeyDic, 0, "");
                                                                }
                                                                else
                                                                {
                                                                    // The intercalary row already has the other kind, so
                                                                    // nothing is written. bolAggiornato is already true
                                                                    // at this point, so the shared ending below still
                                                                    // runs for this row.
                                                                    _Message(_strCurrDichIva, 6, strTipoRecord, strCodFisKeyDic, shrPrgInt, "");
                                                                }
                                                            }
                                                            else
                                                            {
                                                                _Message(_strCurrDichIva, 11, strTipoRecord, strCodFisKeyDic, shrPrgInt, "");
                                                            }
                                                        }

                                                        // Same handling as TipoAtt 3, with InterQua 2 and
                                                        // without _VF1 and _VF2_D. For example, TipoAtt 4
                                                        // with PrgInt 5 on a new intercalary row sets
                                                        // InterQua to 2 and runs eight writers.
                                                        if (shrTipoAtt == 4)
                                                        {
                                                            bolNonValida = false;
                                                            if (shrPrgInt > 0)
                                                            {
                                                                bolAggiornato = true;
                                                                var dr055 = _GetQuaCompIntercalari(shrPrgInt);
                                                                if (dr055.RowState == DataRowState.Added ||
                                                                    dr055.InterQua == shrTipoAtt - 2)
                                                                {
                                                                    switch (drX802.X802_TipoAtt)
                                                                    {
                                                                        case 3:
                                                                            dr055.InterQua = 1;
                                                                            break;
                                                                        case 4:
                                                                            dr055.InterQua = 2;
                                                                            break;
                                                                        default:
                                                                            break;
                                                                    }

                                                                    _bolWriteQua = true;
                                                                    _VA(strQuater, shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "A ";
                                                                    _bolWriteQua = true;
                                                                    _VE(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "E ";
                                                                    _bolWriteQua = true;
                                                                    _VF(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "F ";
                                                                    _bolWriteQua = true;
                                                                    _VJ(shrPrgInt, drX802); if (!_bolWriteQua) strMessageA += "J ";
                                                                    _bolWriteQua = true;
                                                                    _VL(strQuater, shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) strMessageA += "L ";
                                                                    _bolWriteQua = true;
                                                                    _VF2(shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) { if (strMessageA.Contains("Prosp")) strMessageA += "B "; else strMessageA += "Prosp:B "; }
                                                                    _bolWriteQua = true;
                                                                    _VF6(shrPrgInt, drX802, strPar3, bolPronSta); if (!_bolWriteQua) { if (strMessageA.Contains("Prosp")) strMessageA += "D "; else strMessageA += "Prosp:D "; }
                                                                    _bolWriteQua = true;
                                                                    _VA3A(shrPrgInt, drX802); if (!_bolWriteQua) { if (strMessageA.Contains("Prosp")) strMessageA += "Acq "; else strMessageA += "Prosp:Acq "; }

                                                                    dr055.RichL = "X";

                                                                    if (strMessageA.Trim() != "")
                                                                        _Message(_strCurrDichIva, 2, strTipoRecord, strCodFisKeyDic, 0, strMessageA);
                                                                    else if (strMessageP.Trim() != "")
                                                                        _Message(_strCurrDichIva, 14, strTipoRecord, strCodFisKeyDic, 0, strMessageP);
                                                                    else
                                                                        _Message(_strCurrDichIva, 1, strTipoRecord, strCodFisKeyDic, 0, "");
                                                                }
                                                                else
                                                                {
                                                                    _Message(_strCurrDichIva, 6, strTipoRecord, strCodFisKeyDic, shrPrgInt, "");
                                                                }
                                                            }
                                                            else
                                                            {
                                                                _Message(_strCurrDichIva, 11, strTipoRecord, strCodFisKeyDic, shrPrgInt, "");
                                                            }
                                                        }

                                                        // Example: TipoAtt 2 with PrgInt 3, or TipoAtt 5,
                                                        // matches none of the three blocks and logs code 3.
                                                        if (bolNonValida)
                                                            _Message(_strCurrDichIva, 3, strTipoRecord, strCodFisKeyDic, 0, "");

                                                        // The summary message is logged here only for the
                                                        // TipoAtt 2 case, because the intercalary cases have
                                                        // already logged their own 1, 2, 6 or 14.
                                                        if (bolAggiornato)
                                                        {
                                                            _SetQuadriCompilatiBase(drX802);

                                                            if (shrTipoAtt == 2 && shrPrgInt == 0)
                                                            {
                                                                if (strMessageA.Trim() != "")
                                                                    _Message(_strCurrDichIva, 2, strTipoRecord, strCodFisKeyDic, 0, strMessageA);
                                                                else if (strMessageP.Trim() != "")
                                                                    _Message(_strCurrDichIva, 14, strTipoRecord, strCodFisKeyDic, 0, strMessageP);
                                                                else
                                                                    _Message(_strCurrDichIva, 1, strTipoRecord, strCodFisKeyDic, 0, "");
                                                            }
                                                            
                                                            bolContinue = true;
                                                        }
                                                        break;
                                                }
                                                // Saves and releases the ColorId created for this
                                                // row, so the next row that needs one creates a
                                                // fresh object.
                                                _objTrasferimentiEventHandler.ColorId.ClrSaveXml();
                                                _objTrasferimentiEventHandler.ColorId = null;
                                            }
                                            else
                                            {
                                                _Message(_strCurrDichIva, 4, strTipoRecord, strCodFisKeyDic, 0, "");
                                            }
                                            break;
                                        case "IVA_AE":
                                            var drX805AE = (dsTmpTraIva.X805AERow)drDatIva;

                                            // Same gate as IVADAT, but X805_PronSta is compared
                                            // case-sensitively, so a lower-case "t" or "m" does
                                            // not open it.
                                            if (_drQuadriCompilatiIva.PronSta != "X" || drX805AE.X805_PronSta == "T" || drX805AE.X805_PronSta == "M")
                                            {
                                                _objTrasferimentiEventHandler.create_ColorId("ANTI", SHRGestioneUtenti.Procedure.DichiarazioneIva, SHRGestioneUtenti.ProcedureAnno.DichiarazioneIva, _strNumArcIva, _strCurrDichIva, _dsCodCampiPrincipale);
                                                _objTrasferimentiEventHandler.ColorId.ClrLoadXML(true);
                                                _TablesWithCustom(_objTrasferimentiEventHandler.ColorId);
                                                // shrPrgInt is never read from E, P or L rows, so
                                                // the value here is always "0000".
                                                _objTrasferimentiEventHandler.ColorId.CurrCustom = shrPrgInt.ToString().PadLeft(4, '0');

                                                // Regimes 1, 2 and 3 all take the same E path. Any
                                                // other regime does nothing and logs nothing.
                                                switch (_drAnagragraficaIva.Regime)
                                                {
                                                    case 1:
                                                    case 2:
                                                    case 3:
                                                        _AntiElusione(shrPrgInt, drX805AE);

                                                        // X805_PronSta sets Ricalcolo. "X" gives "P". "T"
                                                        // clears PronSta and gives "P". "M" clears PronSta
                                                        // and gives "P" only when PronSta was "X", and
                                                        // otherwise gives "X". Any other value gives "X".
                                                        if (drX805AE.X805_PronSta == "X") _drQuadriCompilatiIva.Ricalcolo = "P";
                                                        else if (drX805AE.X805_PronSta == "T")
                                                        {
                                                            _drQuadriCompilatiIva.PronSta = " ";
                                                            _drQuadriCompilatiIva.Ricalcolo = "P";
                                                        }
                                                        else if (drX805AE.X805_PronSta == "M")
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

                                                        // Marks the anti-avoidance transfer as done. The
                                                        // checklist Yes is set and the No and not-needed
                                                        // choices are blanked, with the current date and
                                                        // time stamped.
                                                        _drQuadriCompilatiIva.RichL = "X";
                                                        _drQuadriCompilatiIva.ChkLst_TraAntiYes = "X";
                                                        _drQuadriCompilatiIva.ChkLst_TraAntiNo = " ";
                                                        _drQuadriCompilatiIva.ChkLst_TraAntiUnNec = " ";
                                                        _drQuadriCompilatiIva.Var_DataAntiE = Calcoli.RetCurDate();
                                                        _drQuadriCompilatiIva.Var_OraAntiE = Calcoli.RetCurTime();

                                                        // Called after the checklist and time fields are
                                                        // set, then code 101 is logged for the row.
                                                        _AggDatiUltVarDich(_drQuadriCompilatiIva);

                                                        _Message(_strCurrDichIva, 101, strTipoRecord, strCodFisKeyDic, 0, "");
                                                        break;
                                                    default:
                                                        break;
                                                }
                                                _objTrasferimentiEventHandler.ColorId.ClrSaveXml();
                                                _objTrasferimentiEventHandler.ColorId = null;
                                            }
                                            else
                                            {
                                                _Message(_strCurrDichIva, 104, strTipoRecord, strCodFisKeyDic, 0, "");
                                            }
                                            break;
                                        case "IVA_VP":
                                            var drX807VP = (dsTmpTraIva.X807VPRow)drDatIva;

                                            bool bolValida;
                                            // A P row is accepted only when the stored PronSta is
                                            // not "X" and the IVADAT value stored for this key is
                                            // not "X". A missing IVADAT entry leaves strChiave
                                            // empty, which passes.
                                            if (_drQuadriCompilatiIva.PronSta != "X")
                                                bolValida = strChiave != "X";
                                            else
                                                bolValida = false;

                                            if (bolValida)
                                            {
                                                switch (_drAnagragraficaIva.Regime)
                                                {
                                                    case 1:
                                                    case 2:
                                                    case 3:
                                                        // The key is the return plus the record type.
                                                        // _AzzeraQua runs only for the first P row of a
                                                        // return while _lstDichDelete holds the key, so
                                                        // later rows of the same return add to what is
                                                        // already written instead of clearing it again.
                                                        var strKeyDichDelete = _strCurrDichIva + strTipoRecord;
                                                        if (!_lstDichDelete.Contains(strKeyDichDelete))
                                                        {
                                                            _lstDichDelete.Add(strKeyDichDelete);
                                                            _AzzeraQua(strTipoRecord);
                                                        }
                                                        // Runs for every accepted row, after the one-time
                                                        // clearing above. This branch logs no success
                                                        // message.
                                                        _VP(shrPrgInt, drX807VP, strCodFisKeyDic);
                                                        break;
                                                    default:
                                                        break;
                                                }
                                            }
                                            else
                                            {
                                                _Message(_strCurrDichIva, 104, strTipoRecord, strCodFisKeyDic, 0, "");
                                            }
                                            break;
                                        case "IVA_VL":
                                            var drX806VL = (dsTmpTraIva.X806VLRow)drDatIva;
                                            // Ledger totals are blocked by either a completed
                                            // return or an "X" stored by IVADAT. A blocked record
                                            // is reported with code 4 in the accounting log, while
                                            // the P path uses code 104 in the anti-avoidance log.
                                            if (_drQuadriCompilatiIva.PronSta != "X" && strChiave != "X")
                                            {
                                                // Same ColorId steps as the IVADAT branch, under
                                                // "CTB", around the ledger update below.
                                                _objTrasferimentiEventHandler.create_ColorId("CTB", SHRGestioneUtenti.Procedure.DichiarazioneIva, SHRGestioneUtenti.ProcedureAnno.DichiarazioneIva, _strNumArcIva, _strCurrDichIva, _dsCodCampiPrincipale);
                                                _objTrasferimentiEventHandler.ColorId.ClrLoadXML(true);
                                                _TablesWithCustom(_objTrasferimentiEventHandler.ColorId);
                                                _objTrasferimentiEventHandler.ColorId.CurrCustom = shrPrgInt.ToString().PadLeft(4, '0');
                                                switch (_drAnagragraficaIva.Regime)
                                                {
                                                    case 1:
                                                    case 2:
                                                    case 3:
                                                        _DatiQuadroVH(shrPrgInt, drX806VL);
                                                        // Marks the accounting transfer as done. The Yes
                                                        // choice is set, the No and not-needed choices are
                                                        // blanked, and the current date and time are
                                                        // stamped.
                                                        _drQuadriCompilatiIva.ChkLst_TraContYes = "X";
                                                        _drQuadriCompilatiIva.ChkLst_TraContNo = " ";
                                                        _drQuadriCompilatiIva.ChkLst_TraContUnNec = " ";
                                                        _drQuadriCompilatiIva.Var_DataContab = Calcoli.RetCurDate();
                                                        _drQuadriCompilatiIva.Var_OraContab = Calcoli.RetCurTime();

                                                        _AggDatiUltVarDich(_drQuadriCompilatiIva);

                                                        // Only a non-blank Ricalcolo is changed. For
                                                        // example, "P" set by an E row becomes "X", while a
                                                        // blank stays blank.
                                                        if (_drQuadriCompilatiIva.Ricalcolo.Trim() != "")
                                                            _drQuadriCompilatiIva.Ricalcolo = "X";

                                                        _Message(_strCurrDichIva, 1, strTipoRecord, strCodFisKeyDic, 0, "");
                                                        break;
                                                    default:
                                                        break;
                                                }
                                                _objTrasferimentiEventHandler.ColorId.ClrSaveXml();
                                                _objTrasferimentiEventHandler.ColorId = null;
                                            }
                                            else
                                            {
                                                _Message(_strCurrDichIva, 4, strTipoRecord, strCodFisKeyDic, 0, "");
                                            }
                                            break;
                                    }
                                }
                                else
                                {
                                    // The return could not be locked. Q and L report 7, and E and
                                    // P report 107.
                                    switch (strTipoRecord)
                                    {
                                        case "Q":
                                        case "L":
                                            _Message(_strCurrDichIva, 7, strTipoRecord, strCodFisKeyDic, 0, "");
                                            break;
                                        case "E":
                                        case "P":
                                            _Message(_strCurrDichIva, 107, strTipoRecord, strCodFisKeyDic, 0, "");
                                            break;

                                    }
                                }
                            }
                            else
                            {
                                // Lookup in Variazione mode without a found return. No lock is
                                // taken and no data is written.
                                switch (strTipoRecord)
                                {
                                    case "Q":
                                    case "L":
                                        _Message(_strCurrDichIva, 13, strTipoRecord, strCodFisKeyDic, 0, "");
                                        break;
                                    case "E":
                                    case "P":
                                        _Message(_strCurrDichIva, 113, strTipoRecord, strCodFisKeyDic, 0, "");
                                        break;
                                }
                            }
                            break;
                    }
                }

                switch (strTipoRecord)
                {
                    // Only Q rows that set bolContinue copy their file. Rejected or failed rows
                    // skip the copy.
                    case "Q":
                        if (bolContinue)
                        {
                            // The file name is the taxpayer key with blanks turned into
                            // underscores. For example, "12345678901" plus six blanks becomes
                            // "12345678901______.XML".
                            var strNomeFileXml = strCodFisKeyDic + ".XML";
                            strNomeFileXml = strNomeFileXml.Replace(' ', '_');

                            // The source folder is built as _strDCon + ":" + _strPCon. The
                            // backslashes are then swapped for the platform separator, and so is
                            // the one joining the folder and the file name.
                            var strFileXmlOrigine = (_strDCon + ":" + _strPCon + @"\" + strNomeFileXml).Replace('\\', Path.DirectorySeparatorChar);

                            var strFileXmlArchivio = (Utils.PathArchivi(_strNumArcIva) + @"\" + strNomeFileXml).Replace('\\', Path.DirectorySeparatorChar);

                            // A missing source file is skipped silently. An existing archive copy
                            // is overwritten, because the overwrite flag is true.
                            if (System.IO.File.Exists(strFileXmlOrigine))
                                System.IO.File.Copy(strFileXmlOrigine, strFileXmlArchivio, true);
                        }
                        break;
                    default:
                        break;
                }
            }
            // Empties the temporary table after all rows are handled, so its rows do not mix with
            // those loaded by the next call.
            _dsTmpTraIva.Tables[strTableName].Clear();
        }
    }
}
