-- Sample data for the import walk-through and the tests, loaded into the database made from
-- db/schema.sql:  mysql traiva < samples/sample.sql
-- It first removes every return of archive 001 (and the rows below), so that running it again
-- gives the same starting point before each import of samples/EXPORT.
--   * archive 001 holds one existing return, KeyDic 0001: ALFA SERVIZI SRL, tax code 04567890159,
--     regime 1, not ready for printing (PronSta empty); the ANAGRA file varies it.
--   * IVA_070: CollegaConta 0 (automatic link to the accounting on), CheckConversione 1 (no
--     conversion check from the previous year), F24SoloVers 0.
--   * T160Comuni: the municipalities that samples/EXPORT/ANAGRA names (Roma, Milano, Torino).
--   * Accounting tables: the company of return 0001 found once (company 1), with automatic
--     export of the VAT data (A055_ExpAutoIva = 1) in the previous year 2022, for the host call
--     ControlliPreventivi.

DELETE FROM IVA_001 WHERE Sys_NumArc = '001';
DELETE FROM IVA_088 WHERE Sys_NumArc = '001';
DELETE FROM IVA_010 WHERE Sys_NumArc = '001';
DELETE FROM IVA_011 WHERE Sys_NumArc = '001';
DELETE FROM IVA_013 WHERE Sys_NumArc = '001';
DELETE FROM IVA_014 WHERE Sys_NumArc = '001';
DELETE FROM IVA_015 WHERE Sys_NumArc = '001';
DELETE FROM IVA_016 WHERE Sys_NumArc = '001';
DELETE FROM IVA_017 WHERE Sys_NumArc = '001';
DELETE FROM IVA_018 WHERE Sys_NumArc = '001';
DELETE FROM IVA_019 WHERE Sys_NumArc = '001';
DELETE FROM IVA_021 WHERE Sys_NumArc = '001';
DELETE FROM IVA_022 WHERE Sys_NumArc = '001';
DELETE FROM IVA_023 WHERE Sys_NumArc = '001';
DELETE FROM IVA_024 WHERE Sys_NumArc = '001';
DELETE FROM IVA_025 WHERE Sys_NumArc = '001';
DELETE FROM IVA_026 WHERE Sys_NumArc = '001';
DELETE FROM IVA_028 WHERE Sys_NumArc = '001';
DELETE FROM IVA_032 WHERE Sys_NumArc = '001';
DELETE FROM IVA_043 WHERE Sys_NumArc = '001';
DELETE FROM IVA_053 WHERE Sys_NumArc = '001';
DELETE FROM IVA_055 WHERE Sys_NumArc = '001';
DELETE FROM IVA_070 WHERE ChiavePadre = '070';
DELETE FROM T160Comuni WHERE PK_CodiceCat IN ('H501', 'F205', 'L219');
DELETE FROM A055DatiAziendaAnnuali WHERE Pk_IdArc = 1;
DELETE FROM T001Aziende WHERE PK_CodiceAzienda = 1;
DELETE FROM A001DatiAnagrafica WHERE PK_NumIdAna = 1;

-- The existing return. KeyCodFis is the tax code padded to 16 plus the sub-code (blank): 17.
INSERT INTO IVA_001 (KeyDic, Sys_NumArc, CodFis, SubIns, KeyCodFis, KeyRagSoc, TipoDich, Simulazione,
  FisDiv, Regime, ParIva, RagSoc, Natura, Artig, AmmStr, SocFuse, ForzaDati, ScaForn, DatIniAtt,
  Telefono, CodComFor, ComFor, ProFor, IndFor, CapFor, CodComFis, ComFis, ProFis, IndFis, CapFis,
  ReddIrap, TipoDichIrap, TipoDichCNM, TipoDichSemp770, PrgTipoDichCNM, PrgTipoDichIrap, PrgTipoDichRed)
VALUES ('0001', '001', '04567890159', ' ', '04567890159      ', 'ALFA SERVIZI SRL', 1, ' ',
  1, 1, '04567890159', 'ALFA SERVIZI SRL', 3, ' ', ' ', ' ', ' ', ' ', '01012010',
  '0212345678', 'F205', 'MILANO', 'MI', 'VIA MANZONI 1', '20121', 'F205', 'MILANO', 'MI', 'VIA MANZONI 1', '20121',
  0, 0, 0, 0, 0, 0, 0);

INSERT INTO IVA_088 (ChiavePadre, ChiaveCustom, Sys_NumArc, Sys_NumDic, PronSta, Ricalcolo, GestF24,
  ConsideraVersato, VersTrimMen, TipoPred, ChkLst_ConvYes, ChkLst_ConvNo, ChkLst_ConvUnNec,
  ChkLst_TraContYes, ChkLst_TraContNo, ChkLst_TraContUnNec, ChkLst_TraAntiYes, ChkLst_TraAntiNo,
  ChkLst_TraAntiUnNec, ChkLst_TrasfYes, ChkLst_TrasfNo, ChkLst_TrasfUnNec, ChkLst_PerdNo,
  RichA, RichE, RichH, RichL, RichO, Var_Data, Var_Ora, Var_SiglaOp)
VALUES ('0001', '0880000', '001', 1, NULL, ' ', 0,
  0, 1, 0, ' ', ' ', 'X',
  ' ', 'X', ' ', ' ', 'X',
  ' ', ' ', ' ', 'X', 'X',
  ' ', ' ', ' ', ' ', ' ', '02012023', '090000', 'SAMPLE');

INSERT INTO IVA_070 (ChiavePadre, CollegaConta, CheckConversione, F24SoloVers, GestF24, GestAnagra,
  NoChiusa, VisErrori, TrasfAutoF24)
VALUES ('070', 0, 1, 0, 0, 0, 0, 0, 0);

INSERT INTO T160Comuni (PK_CodiceCat, T160_Comune, T160_Cap, T160_Provincia) VALUES
  ('H501', 'ROMA', '00100', 'RM'),
  ('F205', 'MILANO', '20100', 'MI'),
  ('L219', 'TORINO', '10100', 'TO');

INSERT INTO A001DatiAnagrafica (PK_NumIdAna, A001_CodFis, A001_SubIns) VALUES (1, '04567890159', ' ');
INSERT INTO T001Aziende (PK_CodiceAzienda, T001_NumIdAna) VALUES (1, 1);
INSERT INTO A055DatiAziendaAnnuali (Pk_IdArc, PK_Anno, A055_ExpAutoIva, A055_ExpAutoIvaData) VALUES (1, 2022, 1, NULL);
