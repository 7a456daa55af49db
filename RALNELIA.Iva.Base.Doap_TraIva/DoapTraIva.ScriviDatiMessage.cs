/*
 * Copies registry fields from a temporary import row (X801AnagraRow) into an IVA master row
 * (_IVA_001Row), stamps and fills default checklist values on an _IVA_088Row, and writes
 * fixed-width text logs of the import. The logs use four writers shared as fields: run-wide and
 * per-return files for the accounting import, and run-wide and per-return files for the
 * anti-avoidance import. Each file is opened lazily by a _bolCheckOpen* method, which sets its
 * flag, creates the writer and asks _Message to write that file's header before any row reaches
 * it. _Message picks its target files and text from a message number: 0–14 for the accounting
 * import, 100–113 for the anti-avoidance import, and 200–302 for headers. A separate timestamped
 * trace log, gated by _bolAccessoJaltevia, is flushed line by line and closed by
 * CloseLog_Jaltevia.
 */
using System;
using System.Windows.Forms;
using System.IO;
using Bridator.Iva.Base.Serv_Persistenza;
using Bridator.Framework.Base.Pres_Utenti;
using RALNELIA.Iva.Base.Serv_PerSysTracont;
using RALNELIA.Framework.CS.Base.Serv_Utility_v3;
using Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework;
using Bridator.Framework.Base.Serv_Utility;

namespace RALNELIA.Iva.Base.Doap_TraIva
{
    public partial class DoapTraIva
    {



        /// <summary>
        /// Writes only when _bolAccessoJaltevia is set. A line is dropped, with no error, when
        /// _OpenLogFile_Jaltevia returns false.
        /// </summary>
        public void PrintLog_Jaltevia(string sLine)
        {
            if (_bolAccessoJaltevia)
            {
                if (!_OpenLogFile_Jaltevia())
                    return;
                // The timestamp comes from DateTime.Now.ToString(), so its format follows the
                // current culture. The " - [IVA2024] - " tag sits between the timestamp and the
                // caller's text on every line.
                _swFileLogJaltevia.WriteLine(DateTime.Now.ToString() + " - [IVA2024] - " + sLine);
                // Flush after every line keeps the file current if the run stops before
                // CloseLog_Jaltevia is called.
                _swFileLogJaltevia.Flush();
            }
        }

        /// <summary>
        /// Does nothing when _bolAccessoJaltevia is off or the writer is already null, so calling it
        /// twice is harmless.
        /// </summary>
        public void CloseLog_Jaltevia()
        {
            if (_bolAccessoJaltevia)
            {
                if (_swFileLogJaltevia != null)
                {
                    _swFileLogJaltevia.Close();
                    _swFileLogJaltevia = null;
                }
            }
        }

        /// <summary>
        /// Copies the declarant fields from dr801 into dr001. Dates pass through
        /// Tracont.DateTimeToString and flags through Tracont.OkBarr, so dr001 receives text values
        /// for these. The other fields are assigned as they are. The method only changes the
        /// in-memory row; saving it is left to the caller.
        /// </summary>
        private void _ScriviDatiAltroDic(Bridator.Iva.Base.Serv_Persistenza.dsAnagraficaIva._IVA_001Row dr001, dsTmpTraIva.X801AnagraRow dr801)
        {
            dr001.CodFisD = dr801.X801_CodFisD;

            // The source code value is turned into text and parsed back with Calcoli.ValShort,
            // because the target column is a short.
            dr001.CodCar = RALNELIA.Framework.CS.Base.Serv_Utility_v3.Calcoli.ValShort(dr801.X801_CodCar.ToString());
            dr001.CodFisSoc = dr801.X801_CodFisSoc;
            dr001.DenSocDic = dr801.X801_DenSocDic;
            dr001.CognomeD = dr801.X801_CognomeD;
            dr001.NomeD = dr801.X801_NomeD;
            // The birth date and the three dates below are stored in dr001 as strings produced by
            // Tracont.DateTimeToString, not as DateTime values.
            dr001.DatNasD = RALNELIA.Framework.CS.Base.Serv_Utility_v3.Tracont.DateTimeToString(dr801.X801_DatNasD);
            dr001.SessoD = dr801.X801_SessoD;
            dr001.CodComNasD = dr801.X801_CodComNasD; ;
            dr001.ComNasD = dr801.X801_ComNasD;
            dr001.ProNasD = dr801.X801_ProNasD;
            // A blank or all-space foreign code leaves dr001.CodEstD unchanged. Otherwise the
            // trimmed code is zero-padded on the left back to the source's original length. For
            // example, " 12 " (length 4) becomes "12" and then "0012". A code that already fills
            // its length is copied as it is.
            if (!string.IsNullOrEmpty(dr801.X801_CodEstD.Trim()))
                dr001.CodEstD = dr801.X801_CodEstD.Trim().PadLeft(dr801.X801_CodEstD.Length, '0');
            dr001.DesEstD = dr801.X801_DesEstD;
            dr001.StatoFedD = dr801.X801_StatoFedD;
            dr001.LocResD = dr801.X801_LocResD;
            dr001.IndEstD = dr801.X801_IndEstD;
            dr001.TelefonoD = dr801.X801_TelefonoD;
            // Art74b and NoTerm are converted with Tracont.OkBarr rather than copied directly.
            dr001.Art74b = RALNELIA.Framework.CS.Base.Serv_Utility_v3.Tracont.OkBarr(dr801.X801_Art74b);
            dr001.DatNomina = RALNELIA.Framework.CS.Base.Serv_Utility_v3.Tracont.DateTimeToString(dr801.X801_DatNomina);
            dr001.DatIniProc = RALNELIA.Framework.CS.Base.Serv_Utility_v3.Tracont.DateTimeToString(dr801.X801_DatIniProc);
            dr001.DatFinProc = RALNELIA.Framework.CS.Base.Serv_Utility_v3.Tracont.DateTimeToString(dr801.X801_DatFinProc);
            dr001.NoTerm = RALNELIA.Framework.CS.Base.Serv_Utility_v3.Tracont.OkBarr(dr801.X801_NoTerm);
        }

        /// <summary>
        /// Copies the non-resident block: the foreign code, its description and the foreign VAT
        /// identification number.
        /// </summary>
        private void _ScriviDatiSoggNoRes(Bridator.Iva.Base.Serv_Persistenza.dsAnagraficaIva._IVA_001Row dr001, dsTmpTraIva.X801AnagraRow dr801)
        {
            // Uses the same rule as CodEstD. A blank code keeps the existing dr001.CodEst;
            // otherwise the trimmed code is left-padded with '0' to the source length, so " 7 "
            // becomes "007".
            if (!string.IsNullOrEmpty(dr801.X801_CodEst.Trim()))
                dr001.CodEst = dr801.X801_CodEst.Trim().PadLeft(dr801.X801_CodEst.Length, '0');
            dr001.DesEst = dr801.X801_DesEst;
            dr001.NumIdIva = dr801.X801_NumIdIva;
        }

        /// <summary>
        /// Copies the fiscal-domicile address into the F-suffixed columns of dr001.
        /// _ScriviDatiFis_SD fills the unsuffixed set from the matching unsuffixed source fields,
        /// and the caller decides which of the two to call.
        /// </summary>
        private void _ScriviDatiFis_PF(Bridator.Iva.Base.Serv_Persistenza.dsAnagraficaIva._IVA_001Row dr001, dsTmpTraIva.X801AnagraRow dr801)
        {
            dr001.CodComFisF = dr801.X801_CodComFisF;
            dr001.ComFisF = dr801.X801_ComFisF;
            dr001.ProFisF = dr801.X801_ProFisF;
            dr001.IndFisF = dr801.X801_IndFisF;
            dr001.CapFisF = dr801.X801_CapFisF;
        }

        /// <summary>
        /// Copies the fiscal-domicile address into dr001's unsuffixed columns (CodComFis, ComFis,
        /// ProFis, IndFis, CapFis). No conversion or trimming is applied.
        /// </summary>
        private void _ScriviDatiFis_SD(Bridator.Iva.Base.Serv_Persistenza.dsAnagraficaIva._IVA_001Row dr001, dsTmpTraIva.X801AnagraRow dr801)
        {
            dr001.CodComFis = dr801.X801_CodComFis;
            dr001.ComFis = dr801.X801_ComFis;
            dr001.ProFis = dr801.X801_ProFis;
            dr001.IndFis = dr801.X801_IndFis;
            dr001.CapFis = dr801.X801_CapFis;
        }

        /// <summary>
        /// Stamps dr088 with the current date, the current time and the alias of the signed-in user
        /// from SHRGestioneUtenti.User. The row therefore records when the last change happened and
        /// who made it. The date and time values come from Calcoli.RetCurDate and
        /// Calcoli.RetCurTime.
        /// </summary>
        private void _AggDatiUltVarDich(Bridator.Iva.Base.Serv_Persistenza.dsAnagraficaIva._IVA_088Row dr088)
        {
            dr088.Var_Data = RALNELIA.Framework.CS.Base.Serv_Utility_v3.Calcoli.RetCurDate();
            dr088.Var_Ora = RALNELIA.Framework.CS.Base.Serv_Utility_v3.Calcoli.RetCurTime();
            dr088.Var_SiglaOp = SHRGestioneUtenti.User.Alias;
        }

        /// <summary>
        /// Sets the default checklist answers on dr088 for a newly imported return. It reads
        /// dr001.SocFuse and dr001.FisDiv, and the shared row _dr070, so dr001 must already be
        /// filled and _dr070 loaded before the call. Later assignments overwrite earlier ones for
        /// the same column, so the order of the blocks decides the final values.
        /// </summary>
        private void _InsDatiDefaultCheckList(Bridator.Iva.Base.Serv_Persistenza.dsAnagraficaIva._IVA_001Row dr001, Bridator.Iva.Base.Serv_Persistenza.dsAnagraficaIva._IVA_088Row dr088, String strNoCollF24)
        {
            // GestF24 is set to 1 only when the flag is exactly "1". Any other value, including
            // null or "0", leaves dr088.GestF24 untouched.
            if (strNoCollF24 == "1")
                dr088.GestF24 = 1;

            // The blanket block marks each listed checklist item as answered "No" with "X". A few
            // of these columns are changed again further down.
            dr088.ChkLst_LettNo = "X";
            dr088.ChkLst_DocNo = "X";
            dr088.ChkLst_ConvNo = "X";
            dr088.ChkLst_AnagNo = "X";
            dr088.ChkLst_RappNo = "X";
            dr088.ChkLst_TraDaF24No = "X";
            dr088.ChkLst_TraContNo = "X";
            dr088.ChkLst_TraAntiNo = "X";
            dr088.ChkLst_CompVONo = "X";
            dr088.ChkLst_ISANo = "X";
            dr088.ChkLst_FattNo = "X";
            dr088.ChkLst_AnomNo = "X";
            dr088.ChkLst_ContSepNo = "X";
            dr088.ChkLst_ViaggiNo = "X";
            dr088.ChkLst_BeniUsNo = "X";
            dr088.ChkLst_OpEseNo = "X";
            dr088.ChkLst_AttAgrNo = "X";
            dr088.ChkLst_AssAgrNo = "X";
            dr088.ChkLst_RegAgeNo = "X";
            dr088.ChkLst_AgrConNo = "X";
            dr088.ChkLst_SpecAgrNo = "X";
            dr088.ChkLst_OccasNo = "X";
            dr088.ChkLst_VF54No = "X";
            dr088.ChkLst_TrasfNo = "X";
            dr088.ChkLst_RicTrasfNo = "X";
            dr088.ChkLst_CompNo = "X";
            dr088.ChkLst_TraInF24No = "X";
            dr088.ChkLst_LettSalNo = "X";
            dr088.ChkLst_ImpTelNo = "X";
            dr088.ChkLst_AbLasNo = "X";
            dr088.ChkLst_VINo = "X";
            dr088.ChkLst_FornTempNo = "X";
            dr088.ChkLst_FornNo = "X";
            dr088.ChkLst_Ric26PRUnNec = "X";
            // These three lines overwrite the ChkLst_ConvNo value set above. As a result, ConvYes
            // and ConvNo end up as a single space and ConvUnNec as "X". If the order were swapped,
            // ConvNo would stay "X".
            dr088.ChkLst_ConvYes = " ";
            dr088.ChkLst_ConvNo = " ";
            dr088.ChkLst_ConvUnNec = "X";

            // ChkLst_RicTrasfNo, set to "X" above, is cleared to an empty string here (not a
            // space). ChkLst_RicTrasfUnNec takes the "X" instead.
            dr088.ChkLst_RicTrasfNo = "";
            dr088.ChkLst_RicTrasfUnNec = "X";
            // A merged company (SocFuse == "X") gets TrasfYes = "X". Any other value gets
            // TrasfUnNec = "X". Both branches blank ChkLst_TrasfNo, replacing the "X" set in the
            // blanket block.
            if (dr001.SocFuse == "X")
            {
                dr088.ChkLst_TrasfYes = "X";
                dr088.ChkLst_TrasfNo = " ";
                dr088.ChkLst_TrasfUnNec = " ";
            }
            else
            {
                dr088.ChkLst_TrasfYes = " ";
                dr088.ChkLst_TrasfNo = " ";
                dr088.ChkLst_TrasfUnNec = "X";
            }
            // Second blanket block, for the A and B checklist groups. These columns are not
            // touched again in this method.
            dr088.ChkLstA_CodAttNo = "X";
            dr088.ChkLstA_AliMediaNo = "X";
            dr088.ChkLstA_OpNoImpNo = "X";
            dr088.ChkLstA_OpAcqNo = "X";
            dr088.ChkLstA_OpNoSoggNo = "X";
            dr088.ChkLstA_ProdAgricNo = "X";
            dr088.ChkLstA_CredIvaNo = "X";
            dr088.ChkLst_SoleFattureNo = "X";
            dr088.ChkLstB_EsportNo = "X";
            dr088.ChkLstB_SocOpNo = "X";
            dr088.ChkLstB_RegistriNo = "X";
            dr088.ChkLstB_DefinitNo = "X";
            dr088.ChkLstB_LiquidNo = "X";
            dr088.ChkLstB_LiqDebNo = "X";
            dr088.ChkLstB_OrizzNo = "X";
            dr088.ChkLstB_ImponVENo = "X";
            dr088.ChkLstB_ImpCorrettiN = "X";
            dr088.ChkLstB_ImponVFNo = "X";
            dr088.ChkLstB_IvaCorrispNo = "X";
            dr088.ChkLstB_RegimiNo = "X";
            dr088.ChkLstB_ImponVHNo = "X";
            dr088.ChkLstB_ImponVLNo = "X";
            dr088.ChkLstB_VistoConfNo = "X";
            // When FisDiv is 0, only ChkLst_PerdUnNec is set. Otherwise only ChkLst_PerdNo is set.
            // The column not chosen keeps whatever value dr088 already had.
            if (dr001.FisDiv == 0)
                dr088.ChkLst_PerdUnNec = "X";
            else
                dr088.ChkLst_PerdNo = "X";

            // Copies F24SoloVers from the shared _dr070 row. A null _dr070 would fail here, after
            // all the checklist columns above are already set.
            dr088.ConsideraVersato = _dr070.F24SoloVers;

        }

        /// <summary>
        /// Copies the fifth set of address and phone fields for the person in charge (Inc5 suffix).
        /// The methods for Inc4, Inc3, Inc2 and the unsuffixed set do the same, each on its own
        /// columns.
        /// </summary>
        private void _ScriviDatiIncRes5(Bridator.Iva.Base.Serv_Persistenza.dsAnagraficaIva._IVA_001Row dr001, dsTmpTraIva.X801AnagraRow dr801)
        {
            dr001.CodComResInc5 = dr801.X801_CodComResInc5;
            dr001.ComResInc5 = dr801.X801_ComResInc5;
            dr001.ProResInc5 = dr801.X801_ProResInc5;
            dr001.CapResInc5 = dr801.X801_CapResInc5;
            dr001.IndResInc5 = dr801.X801_IndResInc5;
            dr001.TelefonoInc5 = dr801.X801_TelefonoInc5;
        }

        private void _ScriviDatiIncRes4(Bridator.Iva.Base.Serv_Persistenza.dsAnagraficaIva._IVA_001Row dr001, dsTmpTraIva.X801AnagraRow dr801)
        {
            dr001.CodComResInc4 = dr801.X801_CodComResInc4;
            dr001.ComResInc4 = dr801.X801_ComResInc4;
            dr001.ProResInc4 = dr801.X801_ProResInc4;
            dr001.CapResInc4 = dr801.X801_CapResInc4;
            dr001.IndResInc4 = dr801.X801_IndResInc4;
            dr001.TelefonoInc4 = dr801.X801_TelefonoInc4;
        }

        private void _ScriviDatiIncRes3(Bridator.Iva.Base.Serv_Persistenza.dsAnagraficaIva._IVA_001Row dr001, dsTmpTraIva.X801AnagraRow dr801)
        {
            dr001.CodComResInc3 = dr801.X801_CodComResInc3;
            dr001.ComResInc3 = dr801.X801_ComResInc3;
            dr001.ProResInc3 = dr801.X801_ProResInc3;
            dr001.CapResInc3 = dr801.X801_CapResInc3;
            dr001.IndResInc3 = dr801.X801_IndResInc3;
            dr001.TelefonoInc3 = dr801.X801_TelefonoInc3;
        }

        private void _ScriviDatiIncRes2(Bridator.Iva.Base.Serv_Persistenza.dsAnagraficaIva._IVA_001Row dr001, dsTmpTraIva.X801AnagraRow dr801)
        {
            dr001.CodComResInc2 = dr801.X801_CodComResInc2;
            dr001.ComResInc2 = dr801.X801_ComResInc2;
            dr001.ProResInc2 = dr801.X801_ProResInc2;
            dr001.CapResInc2 = dr801.X801_CapResInc2;
            dr001.IndResInc2 = dr801.X801_IndResInc2;
            dr001.TelefonoInc2 = dr801.X801_TelefonoInc2;
        }

        /// <summary>
        /// Copies the unsuffixed Inc address set: municipality code, municipality name, province,
        /// postal code, street and phone. Each value is assigned as it is.
        /// </summary>
        private void _ScriviDatiIncRes(Bridator.Iva.Base.Serv_Persistenza.dsAnagraficaIva._IVA_001Row dr001, dsTmpTraIva.X801AnagraRow dr801)
        {
            dr001.CodComResInc = dr801.X801_CodComResInc;
            dr001.ComResInc = dr801.X801_ComResInc;
            dr001.ProResInc = dr801.X801_ProResInc;
            dr001.CapResInc = dr801.X801_CapResInc;
            dr001.IndResInc = dr801.X801_IndResInc;
            dr001.TelefonoInc = dr801.X801_TelefonoInc;
        }

        /// <summary>
        /// Copies the address block whose columns end in "For" from dr801 into dr001 without
        /// conversion.
        /// </summary>
        private void _ScriviDatiLeg_SD(Bridator.Iva.Base.Serv_Persistenza.dsAnagraficaIva._IVA_001Row dr001, dsTmpTraIva.X801AnagraRow dr801)
        {
            dr001.CodComFor = dr801.X801_CodComFor;
            dr001.ComFor = dr801.X801_ComFor;
            dr001.ProFor = dr801.X801_ProFor;
            dr001.IndFor = dr801.X801_IndFor;
            dr001.CapFor = dr801.X801_CapFor;
        }


        /// <summary>
        /// Writes one message into the text import logs, and chooses both the text and the target
        /// files from intNumMsg. Row messages open their files first through the _bolCheckOpen*
        /// methods, which call back here with a header number. Header numbers (0, 100, 200, 300,
        /// 301, 302) write straight to their writer, so they rely on it having just been created by
        /// the matching _bolCheckOpen* method. An intNumMsg that matches no case writes nothing.
        /// </summary>
        private void _Message(string strWDich, int intNumMsg, String strQuadro, String strCodFis, int intNumInter, String strQuaErr = "")
        {
            string s00 = "";
            string s01 = "";
            string s02 = "";
            string s03 = "";
            string s04 = "";
            string s05 = "";
            // Single-space defaults keep the one-character T and S columns aligned when no type or
            // simulation flag applies.
            string strSimulazione = " ";
            string strTipoDich = " ";

            // Pads the return number on the left with '0' to at least 4 characters, so "12"
            // becomes "0012". A longer value is not cut, and it shifts the columns after it.
            strWDich = strWDich.PadLeft(4, '0');
            // The simulation flag is trimmed, then padded to at least one character. An empty or
            // all-space value gives " ", and "S" stays "S". A longer value is not cut and pushes
            // the later columns to the right.
            strSimulazione = _strSimulazione.Trim().PadRight(1, ' ');
            switch (_shrTipoDichiarazione)
            {
                case 1:
                    strTipoDich = "O";
                    break;
                case 2:
                    strTipoDich = "C";
                    break;
                case 3:
                    strTipoDich = "I";
                    break;
                case 4:
                    strTipoDich = "R";
                    break;
            }
            // Each row follows the header grid: the IVA column is " " + 4-character number + " ",
            // then the tax code, then T and S (one character each), then strQuadro plus " X" when
            // the section was recovered, or plus two spaces when it was not. The last column has a
            // fixed width of 95 characters. strCodFis and strQuadro are written as given, so a tax
            // code that is not 17 characters or a section code that is not 1 character shifts the
            // later columns.
            switch (intNumMsg)
            {
                // Header for the run-wide accounting log. It is written by _bolCheckOpenCont when
                // _bolContabilitaVL is off.
                case 0:
                    {
                        // The title is padded with 79 spaces, and the run timestamp follows after
                        // "  DATA: ". The timestamp uses the current culture's date and time
                        // format.
                        s00 = " IMPORT DA CONTABILITA'" + new String(' ', 79);
                        s00 = s00 + "  DATA: " + System.DateTime.Now.ToString();
                        s01 = " * = DATI RECUPERATI (A = ANAGRA; Q = IVADAT)                 X = RECUPERO ESEGUITO           S = SIMULAZIONE";
                        s02 = " T = TIPO DICHIARAZIONE (O = ORDINARIA; C = CORRETTIVA NEI TERMINI; I = INTEGRATIVA; R = RETTIFICATIVA)";
                        // s03 is the border line. It is written both before and after the column
                        // titles in s04, so the titles appear boxed.
                        s03 = "+------+-----------------+-+-+---+-----------------------------------------------------------------------------------------------+";
                        s04 = "| IVA  | CODICE FISCALE  |T|S|* X|MANCATO RECUPERO: QUADRI NON TRASFERITI/NON AGGIORNATI                                         |";

                        _swFileLogCont.WriteLine(s00);
                        _swFileLogCont.WriteLine(s01);
                        _swFileLogCont.WriteLine(s02);
                        _swFileLogCont.WriteLine(s03);
                        _swFileLogCont.WriteLine(s04);
                        _swFileLogCont.WriteLine(s03);
                        break;
                    }
                // Success row: the section is marked with " X" and the message column is left
                // blank. The row goes to both the run-wide log and the per-return log.
                case 1:
                    {
                        // The open checks must come before the WriteLine calls. On first use each
                        // check creates its writer and writes the header, so the header comes
                        // before the first row and the writers below are not null.
                        _bolCheckOpenCont();
                        _bolCheckOpenContDich();
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + " X|"
                                             + "                                                                                               " + "|";
                        _swFileLogCont.WriteLine(s05);
                        _swFileLogContDich.WriteLine(s05);
                        break;
                    }
                // Same row as case 1, but the message column holds strQuaErr padded to 95
                // characters, for example the unrecovered section list. Text longer than 95
                // characters is not cut and pushes the closing "|" to the right.
                case 2:
                    {
                        _bolCheckOpenCont();
                        _bolCheckOpenContDich();
                        strQuaErr = strQuaErr.PadRight(95);
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + " X|"
                                             + strQuaErr + "|";
                        _swFileLogCont.WriteLine(s05);
                        _swFileLogContDich.WriteLine(s05);
                        break;
                    }
                // Failure rows such as this one end the section column with two spaces instead of
                // " X". That marks the section as not recovered.
                case 3:
                    {
                        _bolCheckOpenCont();
                        _bolCheckOpenContDich();
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Regime diverso da quello da trasferire                                                         " + "|";
                        _swFileLogCont.WriteLine(s05);
                        _swFileLogContDich.WriteLine(s05);
                        break;
                    }
                // Closed-return row. It goes to both the run-wide log and the per-return log.
                case 4: //Messaggio di chiusura        
                    {
                        _bolCheckOpenCont();
                        _bolCheckOpenContDich();
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Dichiarazione chiusa                                                                           " + "|";
                        _swFileLogCont.WriteLine(s05);
                        _swFileLogContDich.WriteLine(s05);
                        break;
                    }
                // Unknown tax code: the row goes only to the run-wide log, and the IVA column
                // shows "----" in place of a return number.
                case 5: //Messaggio di codice fiscale inesistente
                    {
                        _bolCheckOpenCont();
                        s05 = "| " + "----" + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Codice fiscale inesistente in archivio IVA                                                     " + "|";
                        _swFileLogCont.WriteLine(s05);
                        break;
                    }
                // The intercalary number is zero-padded to 4 digits inside the text, so 7 becomes
                // "0007".
                case 6:
                    {
                        _bolCheckOpenCont();
                        _bolCheckOpenContDich();
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Intercalare " + intNumInter.ToString().PadLeft(4, '0') + " ha un regime diverso da quello da trasferire                                  " + "|";
                        _swFileLogCont.WriteLine(s05);
                        _swFileLogContDich.WriteLine(s05);
                        break;
                    }
                // Written when another user is active. The row goes to both accounting logs.
                case 7:
                    {
                        _bolCheckOpenCont();
                        _bolCheckOpenContDich();
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Altro utente attivo                                                                            " + "|";
                        _swFileLogCont.WriteLine(s05);
                        _swFileLogContDich.WriteLine(s05);
                        break;
                    }
                // Only the run-wide log is written, with "----" as the return number. Cases 9 and
                // 10 below follow the same pattern.
                case 8:
                    {
                        _bolCheckOpenCont();
                        s05 = "| " + "----" + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Nome file sequenziali con estensione                                                           " + "|";
                        _swFileLogCont.WriteLine(s05);
                        break;
                    }
                case 9:
                    {
                        _bolCheckOpenCont();
                        s05 = "| " + "----" + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "E' necessario eseguire la conversione                                                          " + "|";
                        _swFileLogCont.WriteLine(s05);
                        break;
                    }
                case 10:
                    {
                        _bolCheckOpenCont();
                        s05 = "| " + "----" + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Codice fiscale errato                                                                          " + "|";
                        _swFileLogCont.WriteLine(s05);
                        break;
                    }
                // Intercalary 0 is refused for this case. The row goes to both accounting logs.
                case 11: //Intercalare 0 disabilitato
                    {
                        _bolCheckOpenCont();
                        _bolCheckOpenContDich();
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Intercalare 0 non ammesso per intercalare quater                                               " + "|";
                        _swFileLogCont.WriteLine(s05);
                        _swFileLogContDich.WriteLine(s05);
                        break;
                    }
                // Cases 12 and 13 report a return type that is not allowed or does not match. Both
                // go to both accounting logs.
                case 12:
                    {
                        _bolCheckOpenCont();
                        _bolCheckOpenContDich();
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Tipo dichiarazione non ammesso                                                                 " + "|";
                        _swFileLogCont.WriteLine(s05);
                        _swFileLogContDich.WriteLine(s05);
                        break;
                    }
                case 13:
                    {
                        _bolCheckOpenCont();
                        _bolCheckOpenContDich();
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Tipo dichiarazione incongruente                                                                " + "|";
                        _swFileLogCont.WriteLine(s05);
                        _swFileLogContDich.WriteLine(s05);
                        break;
                    }
                // Writes two lines to each accounting log. The first is the flagged message row.
                // The second is a continuation row with blank IVA, tax code, T, S and section
                // columns, whose message column holds the section list from strQuaErr padded to
                // 95.
                case 14:
                    {
                        _bolCheckOpenCont();
                        _bolCheckOpenContDich();
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + " X|"
                                             + "Presente 'Forza dati provenienti da altre procedure' nei seguenti quadri:                      " + "|";
                        _swFileLogCont.WriteLine(s05);
                        _swFileLogContDich.WriteLine(s05);


                        strQuaErr = strQuaErr.PadRight(95);
                        // The blank columns are 6 and 17 spaces wide plus empty T, S and section
                        // cells, which lines them up under the header grid.
                        s05 = "| " + new String(' ', 6) + " |" + new String(' ', 17) + "| | |   |"
                                             + strQuaErr + "|";
                        _swFileLogCont.WriteLine(s05);
                        _swFileLogContDich.WriteLine(s05);
                        break;
                    }

                // Header for the run-wide anti-avoidance log, written by _bolCheckOpenAnti. Its
                // legend lists IVA_AE and IVA_VP as the recovered sources.
                case 100:
                    {
                        s00 = " IMPORT DATI ANTIELUSIONE" + new String(' ', 77);
                        s00 = s00 + "  DATA: " + System.DateTime.Now.ToString();
                        s01 = " * = DATI RECUPERATI (E = IVA_AE; P = IVA_VP)           S = SIMULAZIONE";
                        s02 = " T = TIPO DICHIARAZIONE (O = ORDINARIA; C = CORRETTIVA NEI TERMINI; I = INTEGRATIVA; R = RETTIFICATIVA)";
                        s03 = "+------+-----------------+-+-+---+-----------------------------------------------------------------------------------------------+";
                        s04 = "| IVA  | CODICE FISCALE  |T|S|* X|MANCATO RECUPERO                                                                               |";

                        _swFileLogAnti.WriteLine(s00);
                        _swFileLogAnti.WriteLine(s01);
                        _swFileLogAnti.WriteLine(s02);
                        _swFileLogAnti.WriteLine(s03);
                        _swFileLogAnti.WriteLine(s04);
                        _swFileLogAnti.WriteLine(s03);
                        break;
                    }

                // Anti-avoidance success row, written to both the run-wide and the per-return
                // anti-avoidance logs.
                case 101:
                    {
                        _bolCheckOpenAnti();
                        _bolCheckOpenAntiDich();
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + " X|"
                                             + "                                                                                               " + "|";
                        _swFileLogAnti.WriteLine(s05);
                        _swFileLogAntiDich.WriteLine(s05);
                        break;
                    }
                // Closed-return row for the anti-avoidance logs, written to both files.
                case 104: //Messaggio di chiusura        
                    {
                        _bolCheckOpenAnti();
                        _bolCheckOpenAntiDich();
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Dichiarazione chiusa                                                                           " + "|";
                        _swFileLogAnti.WriteLine(s05);
                        _swFileLogAntiDich.WriteLine(s05);
                        break;
                    }
                // Unlike case 5, this row keeps strWDich in the IVA column instead of "----". It
                // is written only to the run-wide anti-avoidance log.
                case 105: //Messaggio di codice fiscale inesistente
                    {
                        _bolCheckOpenAnti();
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Codice fiscale inesistente in archivio IVA                                                     " + "|";
                        _swFileLogAnti.WriteLine(s05);
                        break;
                    }


                // Written when another user is active. The row goes to both anti-avoidance logs.
                case 107:
                    {
                        _bolCheckOpenAnti();
                        _bolCheckOpenAntiDich();
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Altro utente attivo                                                                            " + "|";
                        _swFileLogAnti.WriteLine(s05);
                        _swFileLogAntiDich.WriteLine(s05);
                        break;
                    }
                // Cases 108–110 write only to the run-wide anti-avoidance log and use "----" as
                // the return number.
                case 108:
                    {
                        _bolCheckOpenAnti();
                        s05 = "| " + "----" + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Nome file sequenziali con estensione                                                           " + "|";
                        _swFileLogAnti.WriteLine(s05);
                        break;
                    }
                case 109:
                    {
                        _bolCheckOpenAnti();
                        s05 = "| " + "----" + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "E' necessario eseguire la conversione                                                          " + "|";
                        _swFileLogAnti.WriteLine(s05);
                        break;
                    }
                case 110:
                    {
                        _bolCheckOpenAnti();
                        s05 = "| " + "----" + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Codice fiscale errato                                                                          " + "|";
                        _swFileLogAnti.WriteLine(s05);
                        break;
                    }

                // Cases 112 and 113 mirror 12 and 13 for the anti-avoidance logs and write to both
                // of those files.
                case 112:
                    {
                        _bolCheckOpenAnti();
                        _bolCheckOpenAntiDich();
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Tipo dichiarazione non ammesso                                                                 " + "|";
                        _swFileLogAnti.WriteLine(s05);
                        _swFileLogAntiDich.WriteLine(s05);
                        break;
                    }
                case 113:
                    {
                        _bolCheckOpenAnti();
                        _bolCheckOpenAntiDich();
                        s05 = "| " + strWDich + " |" + strCodFis + "|" + strTipoDich + "|" + strSimulazione + "|" + strQuadro + "  " + "|"
                                             + "Tipo dichiarazione incongruente                                                                " + "|";
                        _swFileLogAnti.WriteLine(s05);
                        _swFileLogAntiDich.WriteLine(s05);
                        break;
                    }

                // Header for the run-wide accounting log when _bolContabilitaVL is on. It is the
                // same as case 0 except that the legend adds "L = IVA_VL".
                case 200:
                    {
                        s00 = " IMPORT DA CONTABILITA'" + new String(' ', 79);
                        s00 = s00 + "  DATA: " + System.DateTime.Now.ToString();
                        s01 = " * = DATI RECUPERATI (A = ANAGRA; Q = IVADAT; L = IVA_VL)              X = RECUPERO ESEGUITO    S = SIMULAZIONE";
                        s02 = " T = TIPO DICHIARAZIONE (O = ORDINARIA; C = CORRETTIVA NEI TERMINI; I = INTEGRATIVA; R = RETTIFICATIVA)";
                        s03 = "+------+-----------------+-+-+---+-----------------------------------------------------------------------------------------------+";
                        s04 = "| IVA  | CODICE FISCALE  |T|S|* X|MANCATO RECUPERO: QUADRI NON TRASFERITI/NON AGGIORNATI                                         |";

                        _swFileLogCont.WriteLine(s00);
                        _swFileLogCont.WriteLine(s01);
                        _swFileLogCont.WriteLine(s02);
                        _swFileLogCont.WriteLine(s03);
                        _swFileLogCont.WriteLine(s04);
                        _swFileLogCont.WriteLine(s03);
                        break;
                    }

                // Header for the per-return accounting log, written by _bolCheckOpenContDich when
                // _bolContabilitaVL is off.
                case 300:
                    {
                        s00 = " IMPORT DA CONTABILITA'" + new String(' ', 79);
                        s00 = s00 + "  DATA: " + System.DateTime.Now.ToString();
                        s01 = " * = DATI RECUPERATI (A = ANAGRA; Q = IVADAT)                 X = RECUPERO ESEGUITO           S = SIMULAZIONE";
                        s02 = " T = TIPO DICHIARAZIONE (O = ORDINARIA; C = CORRETTIVA NEI TERMINI; I = INTEGRATIVA; R = RETTIFICATIVA)";
                        s03 = "+------+-----------------+-+-+---+-----------------------------------------------------------------------------------------------+";
                        s04 = "| IVA  | CODICE FISCALE  |T|S|* X|MANCATO RECUPERO: QUADRI NON TRASFERITI/NON AGGIORNATI                                         |";

                        _swFileLogContDich.WriteLine(s00);
                        _swFileLogContDich.WriteLine(s01);
                        _swFileLogContDich.WriteLine(s02);
                        _swFileLogContDich.WriteLine(s03);
                        _swFileLogContDich.WriteLine(s04);
                        _swFileLogContDich.WriteLine(s03);
                        break;
                    }

                // Per-return accounting header with the IVA_VL legend, written when
                // _bolContabilitaVL is on.
                case 301:
                    {
                        s00 = " IMPORT DA CONTABILITA'" + new String(' ', 79);
                        s00 = s00 + "  DATA: " + System.DateTime.Now.ToString();
                        s01 = " * = DATI RECUPERATI (A = ANAGRA; Q = IVADAT; L = IVA_VL)              X = RECUPERO ESEGUITO    S = SIMULAZIONE";
                        s02 = " T = TIPO DICHIARAZIONE (O = ORDINARIA; C = CORRETTIVA NEI TERMINI; I = INTEGRATIVA; R = RETTIFICATIVA)";
                        s03 = "+------+-----------------+-+-+---+-----------------------------------------------------------------------------------------------+";
                        s04 = "| IVA  | CODICE FISCALE  |T|S|* X|MANCATO RECUPERO: QUADRI NON TRASFERITI/NON AGGIORNATI                                         |";

                        _swFileLogContDich.WriteLine(s00);
                        _swFileLogContDich.WriteLine(s01);
                        _swFileLogContDich.WriteLine(s02);
                        _swFileLogContDich.WriteLine(s03);
                        _swFileLogContDich.WriteLine(s04);
                        _swFileLogContDich.WriteLine(s03);
                        break;
                    }

                // Header for the per-return anti-avoidance log, written by _bolCheckOpenAntiDich.
                case 302:
                    {
                        s00 = " IMPORT DATI ANTIELUSIONE" + new String(' ', 77);
                        s00 = s00 + "  DATA: " + System.DateTime.Now.ToString();
                        s01 = " * = DATI RECUPERATI (E = IVA_AE; P = IVA_VP)           S = SIMULAZIONE";
                        s02 = " T = TIPO DICHIARAZIONE (O = ORDINARIA; C = CORRETTIVA NEI TERMINI; I = INTEGRATIVA; R = RETTIFICATIVA)";
                        s03 = "+------+-----------------+-+-+---+-----------------------------------------------------------------------------------------------+";
                        s04 = "| IVA  | CODICE FISCALE  |T|S|* X|MANCATO RECUPERO                                                                               |";

                        _swFileLogAntiDich.WriteLine(s00);
                        _swFileLogAntiDich.WriteLine(s01);
                        _swFileLogAntiDich.WriteLine(s02);
                        _swFileLogAntiDich.WriteLine(s03);
                        _swFileLogAntiDich.WriteLine(s04);
                        _swFileLogAntiDich.WriteLine(s03);
                        break;
                    }
            }
        }

        /// <summary>
        /// Opens the run-wide accounting log once and writes its header. When _bolOpenCont is
        /// already true, the call does nothing, so every row case can call it before writing.
        /// </summary>
        private void _bolCheckOpenCont()
        {
            if (!_bolOpenCont)
            {
                // The flag is set before the writer is created and the header is written. The
                // header cases never call this method, so the nested _Message call cannot come
                // back into it.
                _bolOpenCont = true;
                // The file name comes from Utils.CreateFullNameFile using the "IMPOR" prefix and
                // ".TXT". The append argument is false, so an existing file with that name is
                // overwritten. Text is written in the platform default encoding.
                _swFileLogCont = new System.IO.StreamWriter(
                    Utils.CreateFullNameFile(FileTypeForCreate.TEXT, "IMPOR", ".TXT", false, null),
                                                        false, System.Text.Encoding.Default);
                // _bolContabilitaVL chooses header 200 (with the IVA_VL legend) over header 0.
                if (!_bolContabilitaVL)
                    _Message("", 0, "", "", 0, "");
                else
                    _Message("", 200, "", "", 0, "");
            }
        }

        /// <summary>
        /// Opens the per-return accounting log once while _bolOpenContDich is false, then writes
        /// header 300 or 301 depending on _bolContabilitaVL.
        /// </summary>
        private void _bolCheckOpenContDich()
        {
            if (!_bolOpenContDich)
            {
                _bolOpenContDich = true;
                // The file is IMPOR plus _strCurrDichIva plus ".TXT" in the folder that
                // Utils.PathArchivi returns for _strNumArcIva. Both fields must already hold the
                // current archive and return when the first row is logged. Opening the file
                // overwrites any earlier content.
                _swFileLogContDich = new System.IO.StreamWriter(
                    Utils.PathArchivi(_strNumArcIva) + "\\IMPOR" + _strCurrDichIva + ".TXT",
                                                        false, System.Text.Encoding.Default);
                if (!_bolContabilitaVL)
                    _Message("", 300, "", "", 0, "");
                else
                    _Message("", 301, "", "", 0, "");
            }
        }

        /// <summary>
        /// Opens the run-wide anti-avoidance log once, using the "IMPANT" prefix and ".TXT", and
        /// writes header 100.
        /// </summary>
        private void _bolCheckOpenAnti()
        {
            if (!_bolOpenAnti)
            {
                _bolOpenAnti = true;
                _swFileLogAnti = new System.IO.StreamWriter(
                    Utils.CreateFullNameFile(FileTypeForCreate.TEXT, "IMPANT", ".TXT", false, null),
                                                        false, System.Text.Encoding.Default);
                _Message("", 100, "", "", 0, "");
            }
        }

        /// <summary>
        /// Opens the per-return anti-avoidance log IMPANT plus _strCurrDichIva plus ".TXT" in the
        /// archive folder, overwriting any earlier content, and writes header 302 the first time
        /// only.
        /// </summary>
        private void _bolCheckOpenAntiDich()
        {
            if (!_bolOpenAntiDich)
            {
                _bolOpenAntiDich = true;
                _swFileLogAntiDich = new System.IO.StreamWriter(
                    Utils.PathArchivi(_strNumArcIva) + "\\IMPANT" + _strCurrDichIva + ".TXT",
                    false, System.Text.Encoding.Default);
                _Message("", 302, "", "", 0, "");
            }
        }
    }
}
