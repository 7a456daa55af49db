Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X802DatDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcX802_DBIVA2023TCO As Global.System.Data.DataColumn
        
        Private dcX802_FLAG As Global.System.Data.DataColumn
        
        Private dcX802_Chiave As Global.System.Data.DataColumn
        
        Private dcX802_CodFis As Global.System.Data.DataColumn
        
        Private dcX802_SubIns As Global.System.Data.DataColumn
        
        Private dcX802_TipoDich As Global.System.Data.DataColumn
        
        Private dcX802_Simulazione As Global.System.Data.DataColumn
        
        Private dcX802_TipoAtt As Global.System.Data.DataColumn
        
        Private dcX802_PrgInt As Global.System.Data.DataColumn
        
        Private dcX802_PronSta As Global.System.Data.DataColumn
        
        Private dcX802_BarAna As Global.System.Data.DataColumn
        
        Private dcX802_A1ParIva As Global.System.Data.DataColumn
        
        Private dcX802_DataFus As Global.System.Data.DataColumn
        
        Private dcX802_A1Bar As Global.System.Data.DataColumn
        
        Private dcX802_A1Bar2 As Global.System.Data.DataColumn
        
        Private dcX802_A1Cred As Global.System.Data.DataColumn
        
        Private dcX802_A1ParIva2 As Global.System.Data.DataColumn
        
        Private dcX802_A2Codifica As Global.System.Data.DataColumn
        
        Private dcX802_A2DesAtt As Global.System.Data.DataColumn
        
        Private dcX802_A3 As Global.System.Data.DataColumn
        
        Private dcX802_A4c1 As Global.System.Data.DataColumn
        
        Private dcX802_A4c2 As Global.System.Data.DataColumn
        
        Private dcX802_A4ParIva As Global.System.Data.DataColumn
        
        Private dcX802_A5Acqc1 As Global.System.Data.DataColumn
        
        Private dcX802_A5Acqc2 As Global.System.Data.DataColumn
        
        Private dcX802_A5Serc1 As Global.System.Data.DataColumn
        
        Private dcX802_A5Serc2 As Global.System.Data.DataColumn
        
        Private dcX802_A10 As Global.System.Data.DataColumn
        
        Private dcX802_Filler07 As Global.System.Data.DataColumn
        
        Private dcX802_Filler08 As Global.System.Data.DataColumn
        
        Private dcX802_Filler09 As Global.System.Data.DataColumn
        
        Private dcX802_A12Anno As Global.System.Data.DataColumn
        
        Private dcX802_A12Imp As Global.System.Data.DataColumn
        
        Private dcX802_A13 As Global.System.Data.DataColumn
        
        Private dcX802_A14Bar As Global.System.Data.DataColumn
        
        Private dcX802_A_TipoTras As Global.System.Data.DataColumn
        
        Private dcX802_Ac3_GG As Global.System.Data.DataColumn
        
        Private dcX802_Ac3_Beni As Global.System.Data.DataColumn
        
        Private dcX802_Ac3_Imm As Global.System.Data.DataColumn
        
        Private dcX802_Ac3_ImmA10 As Global.System.Data.DataColumn
        
        Private dcX802_Ac3_ImmAb As Global.System.Data.DataColumn
        
        Private dcX802_Ac3_Altre As Global.System.Data.DataColumn
        
        Private dcX802_Ac3_Comuni As Global.System.Data.DataColumn
        
        Private dcX802_Ac3_Ricavi As Global.System.Data.DataColumn
        
        Private dcX802_Ac3_IncRim As Global.System.Data.DataColumn
        
        Private dcX802_Ac3_Prov As Global.System.Data.DataColumn
        
        Private dcX802_A15 As Global.System.Data.DataColumn
        
        Private dcX802_Filler12 As Global.System.Data.DataColumn
        
        Private dcX802_Filler13 As Global.System.Data.DataColumn
        
        Private dcX802_AttPrev As Global.System.Data.DataColumn
        
        Private dcX802_F32_Studi As Global.System.Data.DataColumn
        
        Private dcX802_Filler02 As Global.System.Data.DataColumn
        
        Private dcX802_Filler03 As Global.System.Data.DataColumn
        
        Private dcX802_Filler04 As Global.System.Data.DataColumn
        
        Private dcX802_Filler05 As Global.System.Data.DataColumn
        
        Private dcX802_Filler06 As Global.System.Data.DataColumn
        
        Private dcX802_F35_StudiA As Global.System.Data.DataColumn
        
        Private dcX802_BarNoVG As Global.System.Data.DataColumn
        
        Private dcX802_GenC1 As Global.System.Data.DataColumn
        
        Private dcX802_GenC2 As Global.System.Data.DataColumn
        
        Private dcX802_FebC1 As Global.System.Data.DataColumn
        
        Private dcX802_FebC2 As Global.System.Data.DataColumn
        
        Private dcX802_MarC1 As Global.System.Data.DataColumn
        
        Private dcX802_MarC2 As Global.System.Data.DataColumn
        
        Private dcX802_AprC1 As Global.System.Data.DataColumn
        
        Private dcX802_AprC2 As Global.System.Data.DataColumn
        
        Private dcX802_MagC1 As Global.System.Data.DataColumn
        
        Private dcX802_MagC2 As Global.System.Data.DataColumn
        
        Private dcX802_GiuC1 As Global.System.Data.DataColumn
        
        Private dcX802_GiuC2 As Global.System.Data.DataColumn
        
        Private dcX802_LugC1 As Global.System.Data.DataColumn
        
        Private dcX802_LugC2 As Global.System.Data.DataColumn
        
        Private dcX802_AgoC1 As Global.System.Data.DataColumn
        
        Private dcX802_AgoC2 As Global.System.Data.DataColumn
        
        Private dcX802_SetC1 As Global.System.Data.DataColumn
        
        Private dcX802_SetC2 As Global.System.Data.DataColumn
        
        Private dcX802_OttC1 As Global.System.Data.DataColumn
        
        Private dcX802_OttC2 As Global.System.Data.DataColumn
        
        Private dcX802_NovC1 As Global.System.Data.DataColumn
        
        Private dcX802_NovC2 As Global.System.Data.DataColumn
        
        Private dcX802_DicC1 As Global.System.Data.DataColumn
        
        Private dcX802_DicC2 As Global.System.Data.DataColumn
        
        Private dcX802_GenC3 As Global.System.Data.DataColumn
        
        Private dcX802_GenC4 As Global.System.Data.DataColumn
        
        Private dcX802_FebC3 As Global.System.Data.DataColumn
        
        Private dcX802_FebC4 As Global.System.Data.DataColumn
        
        Private dcX802_MarC3 As Global.System.Data.DataColumn
        
        Private dcX802_MarC4 As Global.System.Data.DataColumn
        
        Private dcX802_AprC3 As Global.System.Data.DataColumn
        
        Private dcX802_AprC4 As Global.System.Data.DataColumn
        
        Private dcX802_MagC3 As Global.System.Data.DataColumn
        
        Private dcX802_MagC4 As Global.System.Data.DataColumn
        
        Private dcX802_GiuC3 As Global.System.Data.DataColumn
        
        Private dcX802_GiuC4 As Global.System.Data.DataColumn
        
        Private dcX802_LugC3 As Global.System.Data.DataColumn
        
        Private dcX802_LugC4 As Global.System.Data.DataColumn
        
        Private dcX802_AgoC3 As Global.System.Data.DataColumn
        
        Private dcX802_AgoC4 As Global.System.Data.DataColumn
        
        Private dcX802_SetC3 As Global.System.Data.DataColumn
        
        Private dcX802_SetC4 As Global.System.Data.DataColumn
        
        Private dcX802_OttC3 As Global.System.Data.DataColumn
        
        Private dcX802_OttC4 As Global.System.Data.DataColumn
        
        Private dcX802_NovC3 As Global.System.Data.DataColumn
        
        Private dcX802_NovC4 As Global.System.Data.DataColumn
        
        Private dcX802_DicC3 As Global.System.Data.DataColumn
        
        Private dcX802_DicC4 As Global.System.Data.DataColumn
        
        Private dcX802_GenC5 As Global.System.Data.DataColumn
        
        Private dcX802_GenC6 As Global.System.Data.DataColumn
        
        Private dcX802_FebC5 As Global.System.Data.DataColumn
        
        Private dcX802_FebC6 As Global.System.Data.DataColumn
        
        Private dcX802_MarC5 As Global.System.Data.DataColumn
        
        Private dcX802_MarC6 As Global.System.Data.DataColumn
        
        Private dcX802_AprC5 As Global.System.Data.DataColumn
        
        Private dcX802_AprC6 As Global.System.Data.DataColumn
        
        Private dcX802_MagC5 As Global.System.Data.DataColumn
        
        Private dcX802_MagC6 As Global.System.Data.DataColumn
        
        Private dcX802_GiuC5 As Global.System.Data.DataColumn
        
        Private dcX802_GiuC6 As Global.System.Data.DataColumn
        
        Private dcX802_LugC5 As Global.System.Data.DataColumn
        
        Private dcX802_LugC6 As Global.System.Data.DataColumn
        
        Private dcX802_AgoC5 As Global.System.Data.DataColumn
        
        Private dcX802_AgoC6 As Global.System.Data.DataColumn
        
        Private dcX802_SetC5 As Global.System.Data.DataColumn
        
        Private dcX802_SetC6 As Global.System.Data.DataColumn
        
        Private dcX802_OttC5 As Global.System.Data.DataColumn
        
        Private dcX802_OttC6 As Global.System.Data.DataColumn
        
        Private dcX802_NovC5 As Global.System.Data.DataColumn
        
        Private dcX802_NovC6 As Global.System.Data.DataColumn
        
        Private dcX802_DicC5 As Global.System.Data.DataColumn
        
        Private dcX802_DicC6 As Global.System.Data.DataColumn
        
        Private dcX802_C14c1 As Global.System.Data.DataColumn
        
        Private dcX802_C14Solare As Global.System.Data.DataColumn
        
        Private dcX802_C14Mensile As Global.System.Data.DataColumn
        
        Private dcX802_E1Imp As Global.System.Data.DataColumn
        
        Private dcX802_E2Imp As Global.System.Data.DataColumn
        
        Private dcX802_E4Imp As Global.System.Data.DataColumn
        
        Private dcX802_E5Imp As Global.System.Data.DataColumn
        
        Private dcX802_E6Imp As Global.System.Data.DataColumn
        
        Private dcX802_E7Imp As Global.System.Data.DataColumn
        
        Private dcX802_E8Imp As Global.System.Data.DataColumn
        
        Private dcX802_E9Imp As Global.System.Data.DataColumn
        
        Private dcX802_E10Imp As Global.System.Data.DataColumn
        
        Private dcX802_E11Imp As Global.System.Data.DataColumn
        
        Private dcX802_Filler18 As Global.System.Data.DataColumn
        
        Private dcX802_E20Ins As Global.System.Data.DataColumn
        
        Private dcX802_E21Imp As Global.System.Data.DataColumn
        
        Private dcX802_E22Ins As Global.System.Data.DataColumn
        
        Private dcX802_E23Ins As Global.System.Data.DataColumn
        
        Private dcX802_E25rip As Global.System.Data.DataColumn
        
        Private dcX802_E30Art8 As Global.System.Data.DataColumn
        
        Private dcX802_E30CessIntr As Global.System.Data.DataColumn
        
        Private dcX802_E30CessRSM As Global.System.Data.DataColumn
        
        Private dcX802_E30Div As Global.System.Data.DataColumn
        
        Private dcX802_E31 As Global.System.Data.DataColumn
        
        Private dcX802_E32Ins As Global.System.Data.DataColumn
        
        Private dcX802_E33 As Global.System.Data.DataColumn
        
        Private dcX802_E34OpNoSogg As Global.System.Data.DataColumn
        
        Private dcX802_E35c2 As Global.System.Data.DataColumn
        
        Private dcX802_E35c3 As Global.System.Data.DataColumn
        
        Private dcX802_E35c4 As Global.System.Data.DataColumn
        
        Private dcX802_E35c5 As Global.System.Data.DataColumn
        
        Private dcX802_E35c6 As Global.System.Data.DataColumn
        
        Private dcX802_E35c7 As Global.System.Data.DataColumn
        
        Private dcX802_E35c8 As Global.System.Data.DataColumn
        
        Private dcX802_E35c9 As Global.System.Data.DataColumn
        
        Private dcX802_E36 As Global.System.Data.DataColumn
        
        Private dcX802_E37Art32 As Global.System.Data.DataColumn
        
        Private dcX802_E37Altre As Global.System.Data.DataColumn
        
        Private dcX802_E38 As Global.System.Data.DataColumn
        
        Private dcX802_E39 As Global.System.Data.DataColumn
        
        Private dcX802_E40 As Global.System.Data.DataColumn
        
        Private dcX802_F1Imp As Global.System.Data.DataColumn
        
        Private dcX802_F2Imp As Global.System.Data.DataColumn
        
        Private dcX802_F3Imp As Global.System.Data.DataColumn
        
        Private dcX802_F5Imp As Global.System.Data.DataColumn
        
        Private dcX802_F6Imp As Global.System.Data.DataColumn
        
        Private dcX802_F7Imp As Global.System.Data.DataColumn
        
        Private dcX802_F8Imp As Global.System.Data.DataColumn
        
        Private dcX802_F9Imp As Global.System.Data.DataColumn
        
        Private dcX802_F10Imp As Global.System.Data.DataColumn
        
        Private dcX802_F11Imp As Global.System.Data.DataColumn
        
        Private dcX802_F12Imp As Global.System.Data.DataColumn
        
        Private dcX802_F13Imp As Global.System.Data.DataColumn
        
        Private dcX802_Filler19 As Global.System.Data.DataColumn
        
        Private dcX802_F17 As Global.System.Data.DataColumn
        
        Private dcX802_F18Ins As Global.System.Data.DataColumn
        
        Private dcX802_F18c2 As Global.System.Data.DataColumn
        
        Private dcX802_F19c1Man As Global.System.Data.DataColumn
        
        Private dcX802_F19c2Man As Global.System.Data.DataColumn
        
        Private dcX802_F20 As Global.System.Data.DataColumn
        
        Private dcX802_F21 As Global.System.Data.DataColumn
        
        Private dcX802_F22 As Global.System.Data.DataColumn
        
        Private dcX802_F23Art32 As Global.System.Data.DataColumn
        
        Private dcX802_F23AltrAcq As Global.System.Data.DataColumn
        
        Private dcX802_F24 As Global.System.Data.DataColumn
        
        Private dcX802_F26rip As Global.System.Data.DataColumn
        
        Private dcX802_F28AcqRsmC1 As Global.System.Data.DataColumn
        
        Private dcX802_F28AcqRsmC2 As Global.System.Data.DataColumn
        
        Private dcX802_F29c1 As Global.System.Data.DataColumn
        
        Private dcX802_F29c2 As Global.System.Data.DataColumn
        
        Private dcX802_F29c3 As Global.System.Data.DataColumn
        
        Private dcX802_Filler23 As Global.System.Data.DataColumn
        
        Private dcX802_CalSez4 As Global.System.Data.DataColumn
        
        Private dcX802_CalSez5 As Global.System.Data.DataColumn
        
        Private dcX802_CalSez6 As Global.System.Data.DataColumn
        
        Private dcX802_CalSez7 As Global.System.Data.DataColumn
        
        Private dcX802_F31c1 As Global.System.Data.DataColumn
        
        Private dcX802_F31c2 As Global.System.Data.DataColumn
        
        Private dcX802_F32 As Global.System.Data.DataColumn
        
        Private dcX802_F33 As Global.System.Data.DataColumn
        
        Private dcX802_F34OpEsentiEsc As Global.System.Data.DataColumn
        
        Private dcX802_F34c1 As Global.System.Data.DataColumn
        
        Private dcX802_F34c2 As Global.System.Data.DataColumn
        
        Private dcX802_F34c3 As Global.System.Data.DataColumn
        
        Private dcX802_F34c4 As Global.System.Data.DataColumn
        
        Private dcX802_F34c5 As Global.System.Data.DataColumn
        
        Private dcX802_F34c6 As Global.System.Data.DataColumn
        
        Private dcX802_F34c7 As Global.System.Data.DataColumn
        
        Private dcX802_F34c8 As Global.System.Data.DataColumn
        
        Private dcX802_F35 As Global.System.Data.DataColumn
        
        Private dcX802_F36 As Global.System.Data.DataColumn
        
        Private dcX802_RipDaVE As Global.System.Data.DataColumn
        
        Private dcX802_F38c1 As Global.System.Data.DataColumn
        
        Private dcX802_F38c2 As Global.System.Data.DataColumn
        
        Private dcX802_F39c1 As Global.System.Data.DataColumn
        
        Private dcX802_F40c1 As Global.System.Data.DataColumn
        
        Private dcX802_F42c1 As Global.System.Data.DataColumn
        
        Private dcX802_F43c1 As Global.System.Data.DataColumn
        
        Private dcX802_F44c1 As Global.System.Data.DataColumn
        
        Private dcX802_F45c1 As Global.System.Data.DataColumn
        
        Private dcX802_F46c1 As Global.System.Data.DataColumn
        
        Private dcX802_F47c1 As Global.System.Data.DataColumn
        
        Private dcX802_F48c1 As Global.System.Data.DataColumn
        
        Private dcX802_F49c1 As Global.System.Data.DataColumn
        
        Private dcX802_Filler20 As Global.System.Data.DataColumn
        
        Private dcX802_F51Iva As Global.System.Data.DataColumn
        
        Private dcX802_F53 As Global.System.Data.DataColumn
        
        Private dcX802_F54 As Global.System.Data.DataColumn
        
        Private dcX802_F60 As Global.System.Data.DataColumn
        
        Private dcX802_F60OpOcc As Global.System.Data.DataColumn
        
        Private dcX802_F62c1 As Global.System.Data.DataColumn
        
        Private dcX802_F62c2 As Global.System.Data.DataColumn
        
        Private dcX802_J1c1 As Global.System.Data.DataColumn
        
        Private dcX802_J1c2 As Global.System.Data.DataColumn
        
        Private dcX802_J2c1 As Global.System.Data.DataColumn
        
        Private dcX802_J2c2 As Global.System.Data.DataColumn
        
        Private dcX802_J3c1 As Global.System.Data.DataColumn
        
        Private dcX802_J3c2 As Global.System.Data.DataColumn
        
        Private dcX802_J4c1 As Global.System.Data.DataColumn
        
        Private dcX802_J4c2 As Global.System.Data.DataColumn
        
        Private dcX802_J5c1 As Global.System.Data.DataColumn
        
        Private dcX802_J5c2 As Global.System.Data.DataColumn
        
        Private dcX802_J6c1 As Global.System.Data.DataColumn
        
        Private dcX802_J6c2 As Global.System.Data.DataColumn
        
        Private dcX802_J7c1 As Global.System.Data.DataColumn
        
        Private dcX802_J7c2 As Global.System.Data.DataColumn
        
        Private dcX802_J8c1 As Global.System.Data.DataColumn
        
        Private dcX802_J8c2 As Global.System.Data.DataColumn
        
        Private dcX802_Filler21 As Global.System.Data.DataColumn
        
        Private dcX802_J9c1 As Global.System.Data.DataColumn
        
        Private dcX802_J9c2 As Global.System.Data.DataColumn
        
        Private dcX802_J10c1 As Global.System.Data.DataColumn
        
        Private dcX802_J10c2 As Global.System.Data.DataColumn
        
        Private dcX802_J11c1 As Global.System.Data.DataColumn
        
        Private dcX802_J11c2 As Global.System.Data.DataColumn
        
        Private dcX802_J12c1 As Global.System.Data.DataColumn
        
        Private dcX802_J12c2 As Global.System.Data.DataColumn
        
        Private dcX802_J13c1 As Global.System.Data.DataColumn
        
        Private dcX802_J13c2 As Global.System.Data.DataColumn
        
        Private dcX802_J14c1 As Global.System.Data.DataColumn
        
        Private dcX802_J14c2 As Global.System.Data.DataColumn
        
        Private dcX802_J15c1 As Global.System.Data.DataColumn
        
        Private dcX802_J15c2 As Global.System.Data.DataColumn
        
        Private dcX802_J16c1 As Global.System.Data.DataColumn
        
        Private dcX802_J16c2 As Global.System.Data.DataColumn
        
        Private dcX802_J17c1 As Global.System.Data.DataColumn
        
        Private dcX802_J17c2 As Global.System.Data.DataColumn
        
        Private dcX802_J18c1 As Global.System.Data.DataColumn
        
        Private dcX802_J18c2 As Global.System.Data.DataColumn
        
        Private dcX802_Gen_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_Feb_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_Mar_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_I_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_Apr_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_Mag_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_Giu_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_II_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_Lug_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_Ago_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_Set_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_III_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_Ott_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_Nov_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_Dic_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_IV_Crediti As Global.System.Data.DataColumn
        
        Private dcX802_Gen_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_Feb_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_Mar_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_I_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_Apr_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_Mag_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_Giu_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_II_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_Lug_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_Ago_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_Set_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_III_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_Ott_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_Nov_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_Dic_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_IV_Debiti As Global.System.Data.DataColumn
        
        Private dcX802_Filler01 As Global.System.Data.DataColumn
        
        Private dcX802_AccDov As Global.System.Data.DataColumn
        
        Private dcX802_Metodo As Global.System.Data.DataColumn
        
        Private dcX802_VM1 As Global.System.Data.DataColumn
        
        Private dcX802_VM2 As Global.System.Data.DataColumn
        
        Private dcX802_VM3 As Global.System.Data.DataColumn
        
        Private dcX802_VM4 As Global.System.Data.DataColumn
        
        Private dcX802_VM5 As Global.System.Data.DataColumn
        
        Private dcX802_VM6 As Global.System.Data.DataColumn
        
        Private dcX802_VM7 As Global.System.Data.DataColumn
        
        Private dcX802_VM8 As Global.System.Data.DataColumn
        
        Private dcX802_VM9 As Global.System.Data.DataColumn
        
        Private dcX802_VM10 As Global.System.Data.DataColumn
        
        Private dcX802_VM11 As Global.System.Data.DataColumn
        
        Private dcX802_VM12 As Global.System.Data.DataColumn
        
        Private dcX802_K1ParIva As Global.System.Data.DataColumn
        
        Private dcX802_K1Mese As Global.System.Data.DataColumn
        
        Private dcX802_K1Denom As Global.System.Data.DataColumn
        
        Private dcX802_K1OpStra As Global.System.Data.DataColumn
        
        Private dcX802_K20 As Global.System.Data.DataColumn
        
        Private dcX802_K21 As Global.System.Data.DataColumn
        
        Private dcX802_K25 As Global.System.Data.DataColumn
        
        Private dcX802_K26 As Global.System.Data.DataColumn
        
        Private dcX802_K27 As Global.System.Data.DataColumn
        
        Private dcX802_K28 As Global.System.Data.DataColumn
        
        Private dcX802_K30 As Global.System.Data.DataColumn
        
        Private dcX802_K31 As Global.System.Data.DataColumn
        
        Private dcX802_K32 As Global.System.Data.DataColumn
        
        Private dcX802_K33 As Global.System.Data.DataColumn
        
        Private dcX802_K34 As Global.System.Data.DataColumn
        
        Private dcX802_K35 As Global.System.Data.DataColumn
        
        Private dcX802_K36 As Global.System.Data.DataColumn
        
        Private dcX802_G1_1Cor As Global.System.Data.DataColumn
        
        Private dcX802_G1_1Cos As Global.System.Data.DataColumn
        
        Private dcX802_G1_2Cor As Global.System.Data.DataColumn
        
        Private dcX802_G1_2Cos As Global.System.Data.DataColumn
        
        Private dcX802_G1_3Cor As Global.System.Data.DataColumn
        
        Private dcX802_G1_3Cos As Global.System.Data.DataColumn
        
        Private dcX802_G1_4DiCui As Global.System.Data.DataColumn
        
        Private dcX802_G1_4DiCuiArt1 As Global.System.Data.DataColumn
        
        Private dcX802_G1_6 As Global.System.Data.DataColumn
        
        Private dcX802_G1_12 As Global.System.Data.DataColumn
        
        Private dcX802_TipoReg As Global.System.Data.DataColumn
        
        Private dcX802_G2_1 As Global.System.Data.DataColumn
        
        Private dcX802_G2_2Ali4 As Global.System.Data.DataColumn
        
        Private dcX802_G2_2Ali10 As Global.System.Data.DataColumn
        
        Private dcX802_G2_2Ali22 As Global.System.Data.DataColumn
        
        Private dcX802_G2_3 As Global.System.Data.DataColumn
        
        Private dcX802_G2_5 As Global.System.Data.DataColumn
        
        Private dcX802_G2_5_DiCui As Global.System.Data.DataColumn
        
        Private dcX802_G2_5_DiCuiArt1 As Global.System.Data.DataColumn
        
        Private dcX802_G2_10Ali4 As Global.System.Data.DataColumn
        
        Private dcX802_G2_10Ali10 As Global.System.Data.DataColumn
        
        Private dcX802_G2_10Ali22 As Global.System.Data.DataColumn
        
        Private dcX802_G2_11 As Global.System.Data.DataColumn
        
        Private dcX802_G2_12 As Global.System.Data.DataColumn
        
        Private dcX802_G2_12_DiCui As Global.System.Data.DataColumn
        
        Private dcX802_G2_12_DiCuiArt1 As Global.System.Data.DataColumn
        
        Private dcX802_G2_13 As Global.System.Data.DataColumn
        
        Private dcX802_G2_16Ali4 As Global.System.Data.DataColumn
        
        Private dcX802_G2_16Ali10 As Global.System.Data.DataColumn
        
        Private dcX802_G2_16Ali22 As Global.System.Data.DataColumn
        
        Private dcX802_G2_17 As Global.System.Data.DataColumn
        
        Private dcX802_G2_20Ali4 As Global.System.Data.DataColumn
        
        Private dcX802_G2_20Ali10 As Global.System.Data.DataColumn
        
        Private dcX802_G2_20Ali22 As Global.System.Data.DataColumn
        
        Private dcX802_G2_21 As Global.System.Data.DataColumn
        
        Private dcX802_X1c1 As Global.System.Data.DataColumn
        
        Private dcX802_X1c2 As Global.System.Data.DataColumn
        
        Private dcX802_X1c3 As Global.System.Data.DataColumn
        
        Private dcX802_X2c1 As Global.System.Data.DataColumn
        
        Private dcX802_X2c2 As Global.System.Data.DataColumn
        
        Private dcX802_X2c3 As Global.System.Data.DataColumn
        
        Private dcX802_X3c1 As Global.System.Data.DataColumn
        
        Private dcX802_X3c2 As Global.System.Data.DataColumn
        
        Private dcX802_X3c3 As Global.System.Data.DataColumn
        
        Private dcX802_X4c1 As Global.System.Data.DataColumn
        
        Private dcX802_X4c2 As Global.System.Data.DataColumn
        
        Private dcX802_X4c3 As Global.System.Data.DataColumn
        
        Private dcX802_G2D_1 As Global.System.Data.DataColumn
        
        Private dcX802_G2D_2 As Global.System.Data.DataColumn
        
        Private dcX802_G2D_2_DiCui As Global.System.Data.DataColumn
        
        Private dcX802_G2D_2_DiCuiArt1 As Global.System.Data.DataColumn
        
        Private dcX802_G2D_4_4 As Global.System.Data.DataColumn
        
        Private dcX802_G2D_4_10 As Global.System.Data.DataColumn
        
        Private dcX802_G2D_4_22 As Global.System.Data.DataColumn
        
        Private dcX802_G2D_5 As Global.System.Data.DataColumn
        
        Private dcX802_F_1 As Global.System.Data.DataColumn
        
        Private dcX802_F_2 As Global.System.Data.DataColumn
        
        Private dcX802_F_3 As Global.System.Data.DataColumn
        
        Private dcX802_F_5_VarDetr As Global.System.Data.DataColumn
        
        Private dcX802_F_4Ac2_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Ac3_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Ac4_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Bc2_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Bc3_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Bc4_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Cc2_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Cc3_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Cc4_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Dc2_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Dc3_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Dc4_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Ec2_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Ec3_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Ec4_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Fc1 As Global.System.Data.DataColumn
        
        Private dcX802_F_4Fc2 As Global.System.Data.DataColumn
        
        Private dcX802_F_4Fc3 As Global.System.Data.DataColumn
        
        Private dcX802_F_4Fc2_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Fc3_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Fc4_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Gc1 As Global.System.Data.DataColumn
        
        Private dcX802_F_4Gc2 As Global.System.Data.DataColumn
        
        Private dcX802_F_4Gc3 As Global.System.Data.DataColumn
        
        Private dcX802_F_4Gc2_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Gc3_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Gc4_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Hc1 As Global.System.Data.DataColumn
        
        Private dcX802_F_4Hc2 As Global.System.Data.DataColumn
        
        Private dcX802_F_4Hc3 As Global.System.Data.DataColumn
        
        Private dcX802_F_4Hc2_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Hc3_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Hc4_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Ic1 As Global.System.Data.DataColumn
        
        Private dcX802_F_4Ic2 As Global.System.Data.DataColumn
        
        Private dcX802_F_4Ic3 As Global.System.Data.DataColumn
        
        Private dcX802_F_4Ic2_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Ic3_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4Ic4_Imm As Global.System.Data.DataColumn
        
        Private dcX802_F_4M As Global.System.Data.DataColumn
        
        Private dcX802_A3_1Imp As Global.System.Data.DataColumn
        
        Private dcX802_A3_2Imp As Global.System.Data.DataColumn
        
        Private dcX802_A3_3Imp As Global.System.Data.DataColumn
        
        Private dcX802_A3_4Imp As Global.System.Data.DataColumn
        
        Private dcX802_A3_6 As Global.System.Data.DataColumn
        
        Private dcX802_A3_7 As Global.System.Data.DataColumn
        
        Private dcX802_A3_8 As Global.System.Data.DataColumn
        
        Private dcX802_A3_9 As Global.System.Data.DataColumn
        
        Private dcX802_A3_10 As Global.System.Data.DataColumn
        
        Private dcX802_A3_11 As Global.System.Data.DataColumn
        
        Private dcX802_A3_11Ind As Global.System.Data.DataColumn
        
        Private dcX802_A3_13rip As Global.System.Data.DataColumn
        
        Private dcX802_A3_15Imp As Global.System.Data.DataColumn
        
        Private dcX802_A3_16Imp As Global.System.Data.DataColumn
        
        Private dcX802_A3_17Imp As Global.System.Data.DataColumn
        
        Private dcX802_A3_18Imp As Global.System.Data.DataColumn
        
        Private dcX802_A3_20 As Global.System.Data.DataColumn
        
        Private dcX802_A3_21 As Global.System.Data.DataColumn
        
        Private dcX802_A3_22 As Global.System.Data.DataColumn
        
        Private dcX802_A3_23 As Global.System.Data.DataColumn
        
        Private dcX802_A3_24 As Global.System.Data.DataColumn
        
        Private dcX802_A3_24Ind As Global.System.Data.DataColumn
        
        Private dcX802_A3_26rip As Global.System.Data.DataColumn
        
        Private dcX802_L8 As Global.System.Data.DataColumn
        
        Private dcX802_L9Altro As Global.System.Data.DataColumn
        
        Private dcX802_L20 As Global.System.Data.DataColumn
        
        Private dcX802_L22 As Global.System.Data.DataColumn
        
        Private dcX802_L23 As Global.System.Data.DataColumn
        
        Private dcX802_L24 As Global.System.Data.DataColumn
        
        Private dcX802_L26 As Global.System.Data.DataColumn
        
        Private dcX802_L27 As Global.System.Data.DataColumn
        
        Private dcX802_L28 As Global.System.Data.DataColumn
        
        Private dcX802_L29 As Global.System.Data.DataColumn
        
        Private dcX802_L34 As Global.System.Data.DataColumn
        
        Private dcX802_L35 As Global.System.Data.DataColumn
        
        Private dcX802_L40 As Global.System.Data.DataColumn
        
        Private dcX802_X4 As Global.System.Data.DataColumn
        
        Private dcX802_X4DiCui As Global.System.Data.DataColumn
        
        Private dcX802_X4Causale As Global.System.Data.DataColumn
        
        Private dcX802_X4ContrAmm As Global.System.Data.DataColumn
        
        Private dcX802_Filler11 As Global.System.Data.DataColumn
        
        Private dcX802_Filler22 As Global.System.Data.DataColumn
        
        Private dcX802_X4EsoneroGara As Global.System.Data.DataColumn
        
        Private dcX802_X4AttSoc As Global.System.Data.DataColumn
        
        Private dcX802_X4Interpello As Global.System.Data.DataColumn
        
        Private dcX802_X4Firma As Global.System.Data.DataColumn
        
        Private dcX802_X4a As Global.System.Data.DataColumn
        
        Private dcX802_X4b As Global.System.Data.DataColumn
        
        Private dcX802_X4c As Global.System.Data.DataColumn
        
        Private dcX802_NoCreIva As Global.System.Data.DataColumn
        
        Private dcX802_AcqBeniAmm As Global.System.Data.DataColumn
        
        Private dcX802_AcqBeniAmmImp As Global.System.Data.DataColumn
        
        Private dcX802_CesBeniAmmImp As Global.System.Data.DataColumn
        
        Private dcX802_OpEffNormaArt17 As Global.System.Data.DataColumn
        
        Private dcX802_ImpBeniAmmAnnua As Global.System.Data.DataColumn
        
        Private dcX802_ImpBeniAmmPrec As Global.System.Data.DataColumn
        
        Private dcX802_ImpBeniStudi As Global.System.Data.DataColumn
        
        Private dcX802_OpNoSoggEstero As Global.System.Data.DataColumn
        
        Private dcX802_IvaOpNoImpPrec As Global.System.Data.DataColumn
        
        Private dcX802_R3 As Global.System.Data.DataColumn
        
        Private dcX802_R4 As Global.System.Data.DataColumn
        
        Private dcX802_RipVO As Global.System.Data.DataColumn
        
        Private dcX802_O1Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O2Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O2Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O3Rin1 As Global.System.Data.DataColumn
        
        Private dcX802_O3Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O3Opz3 As Global.System.Data.DataColumn
        
        Private dcX802_O3Rev4 As Global.System.Data.DataColumn
        
        Private dcX802_O3Opz5 As Global.System.Data.DataColumn
        
        Private dcX802_O3Rev6 As Global.System.Data.DataColumn
        
        Private dcX802_O4Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O4Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O5Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O5Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O6Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O6Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O7Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O7Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O8Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O8Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O9Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O9Opz2 As Global.System.Data.DataColumn
        
        Private dcX802_O9Opz3 As Global.System.Data.DataColumn
        
        Private dcX802_O9Rev4 As Global.System.Data.DataColumn
        
        Private dcX802_O9Rev5 As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzBe As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzDe As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzDk As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzEl As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzEs As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzFr As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzXi As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzIe As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzLu As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzNl As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzPt As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzSm As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzAt As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzFi As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzSe As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzCy As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzEe As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzLv As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzLt As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzMt As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzPl As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzCz As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzSk As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzSi As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzHu As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzBG As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzRO As Global.System.Data.DataColumn
        
        Private dcX802_O10OpzHR As Global.System.Data.DataColumn
        
        Private dcX802_O11RevBe As Global.System.Data.DataColumn
        
        Private dcX802_O11RevDe As Global.System.Data.DataColumn
        
        Private dcX802_O11RevDk As Global.System.Data.DataColumn
        
        Private dcX802_O11RevEl As Global.System.Data.DataColumn
        
        Private dcX802_O11RevEs As Global.System.Data.DataColumn
        
        Private dcX802_O11RevFr As Global.System.Data.DataColumn
        
        Private dcX802_O11RevXi As Global.System.Data.DataColumn
        
        Private dcX802_O11RevIe As Global.System.Data.DataColumn
        
        Private dcX802_O11RevLu As Global.System.Data.DataColumn
        
        Private dcX802_O11RevNl As Global.System.Data.DataColumn
        
        Private dcX802_O11RevPt As Global.System.Data.DataColumn
        
        Private dcX802_O11RevSm As Global.System.Data.DataColumn
        
        Private dcX802_O11RevAt As Global.System.Data.DataColumn
        
        Private dcX802_O11RevFi As Global.System.Data.DataColumn
        
        Private dcX802_O11RevSe As Global.System.Data.DataColumn
        
        Private dcX802_O11RevCY As Global.System.Data.DataColumn
        
        Private dcX802_O11RevEE As Global.System.Data.DataColumn
        
        Private dcX802_O11RevLV As Global.System.Data.DataColumn
        
        Private dcX802_O11RevLT As Global.System.Data.DataColumn
        
        Private dcX802_O11RevMT As Global.System.Data.DataColumn
        
        Private dcX802_O11RevPL As Global.System.Data.DataColumn
        
        Private dcX802_O11RevCZ As Global.System.Data.DataColumn
        
        Private dcX802_O11RevSK As Global.System.Data.DataColumn
        
        Private dcX802_O11RevSI As Global.System.Data.DataColumn
        
        Private dcX802_O11RevHU As Global.System.Data.DataColumn
        
        Private dcX802_O11RevBG As Global.System.Data.DataColumn
        
        Private dcX802_O11RevRO As Global.System.Data.DataColumn
        
        Private dcX802_O11RevHR As Global.System.Data.DataColumn
        
        Private dcX802_O12Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O12Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O13Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O13Opz2 As Global.System.Data.DataColumn
        
        Private dcX802_O13Rev3 As Global.System.Data.DataColumn
        
        Private dcX802_O13Opz4 As Global.System.Data.DataColumn
        
        Private dcX802_O14Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O14Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O15Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O15Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O20Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O20Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O21Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O21Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O22Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O22Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O23Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O23Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O24Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O24Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O25Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O25Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O26Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O30Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O30Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O31Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O31Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O32Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O32Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O33Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O33Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O34Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O34Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O40Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O40Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O50Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O50Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_T1c3 As Global.System.Data.DataColumn
        
        Private dcX802_T1c4 As Global.System.Data.DataColumn
        
        Private dcX802_T2c1 As Global.System.Data.DataColumn
        
        Private dcX802_T2c2 As Global.System.Data.DataColumn
        
        Private dcX802_T3c1 As Global.System.Data.DataColumn
        
        Private dcX802_T3c2 As Global.System.Data.DataColumn
        
        Private dcX802_T4c1 As Global.System.Data.DataColumn
        
        Private dcX802_T4c2 As Global.System.Data.DataColumn
        
        Private dcX802_T5c1 As Global.System.Data.DataColumn
        
        Private dcX802_T5c2 As Global.System.Data.DataColumn
        
        Private dcX802_T6c1 As Global.System.Data.DataColumn
        
        Private dcX802_T6c2 As Global.System.Data.DataColumn
        
        Private dcX802_T7c1 As Global.System.Data.DataColumn
        
        Private dcX802_T7c2 As Global.System.Data.DataColumn
        
        Private dcX802_T8c1 As Global.System.Data.DataColumn
        
        Private dcX802_T8c2 As Global.System.Data.DataColumn
        
        Private dcX802_T9c1 As Global.System.Data.DataColumn
        
        Private dcX802_T9c2 As Global.System.Data.DataColumn
        
        Private dcX802_T10c1 As Global.System.Data.DataColumn
        
        Private dcX802_T10c2 As Global.System.Data.DataColumn
        
        Private dcX802_T11c1 As Global.System.Data.DataColumn
        
        Private dcX802_T11c2 As Global.System.Data.DataColumn
        
        Private dcX802_T12c1 As Global.System.Data.DataColumn
        
        Private dcX802_T12c2 As Global.System.Data.DataColumn
        
        Private dcX802_T13c1 As Global.System.Data.DataColumn
        
        Private dcX802_T13c2 As Global.System.Data.DataColumn
        
        Private dcX802_T14c1 As Global.System.Data.DataColumn
        
        Private dcX802_T14c2 As Global.System.Data.DataColumn
        
        Private dcX802_T15c1 As Global.System.Data.DataColumn
        
        Private dcX802_T15c2 As Global.System.Data.DataColumn
        
        Private dcX802_T16c1 As Global.System.Data.DataColumn
        
        Private dcX802_T16c2 As Global.System.Data.DataColumn
        
        Private dcX802_T17c1 As Global.System.Data.DataColumn
        
        Private dcX802_T17c2 As Global.System.Data.DataColumn
        
        Private dcX802_T18c1 As Global.System.Data.DataColumn
        
        Private dcX802_T18c2 As Global.System.Data.DataColumn
        
        Private dcX802_T19c1 As Global.System.Data.DataColumn
        
        Private dcX802_T19c2 As Global.System.Data.DataColumn
        
        Private dcX802_T20c1 As Global.System.Data.DataColumn
        
        Private dcX802_T20c2 As Global.System.Data.DataColumn
        
        Private dcX802_T21c1 As Global.System.Data.DataColumn
        
        Private dcX802_T21c2 As Global.System.Data.DataColumn
        
        Private dcX802_T22c1 As Global.System.Data.DataColumn
        
        Private dcX802_T22c2 As Global.System.Data.DataColumn
        
        Private dcX802_CampoSH As Global.System.Data.DataColumn
        
        Private dcX802_A11 As Global.System.Data.DataColumn
        
        Private dcX802_X2DiCui As Global.System.Data.DataColumn
        
        Private dcX802_O34Rev3 As Global.System.Data.DataColumn
        
        Private dcX802_L30IvaPerDaCont As Global.System.Data.DataColumn
        
        Private dcX802_E3Imp As Global.System.Data.DataColumn
        
        Private dcX802_F4Imp As Global.System.Data.DataColumn
        
        Private dcX802_Filler10 As Global.System.Data.DataColumn
        
        Private dcX802_CalSez9 As Global.System.Data.DataColumn
        
        Private dcX802_F41c1 As Global.System.Data.DataColumn
        
        Private dcX802_O35Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_F34c9 As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzBe As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzDe As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzDk As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzEl As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzEs As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzFr As Global.System.Data.DataColumn
        
        Private dcX802_Filler14 As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzIe As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzLu As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzNl As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzPt As Global.System.Data.DataColumn
        
        Private dcX802_Filler15 As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzAt As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzFi As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzSe As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzCy As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzEe As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzLv As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzLt As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzMt As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzPl As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzCz As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzSk As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzSi As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzHu As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzBG As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzRO As Global.System.Data.DataColumn
        
        Private dcX802_O16OpzHR As Global.System.Data.DataColumn
        
        Private dcX802_O26Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_O36Opz1 As Global.System.Data.DataColumn
        
        Private dcX802_O36Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_VersAccTrasf As Global.System.Data.DataColumn
        
        Private dcX802_X4ImpArt17ter_daCont As Global.System.Data.DataColumn
        
        Private dcX802_CalSez10 As Global.System.Data.DataColumn
        
        Private dcX802_Filler16 As Global.System.Data.DataColumn
        
        Private dcX802_Filler17 As Global.System.Data.DataColumn
        
        Private dcX802_O17RevBe As Global.System.Data.DataColumn
        
        Private dcX802_O17RevDe As Global.System.Data.DataColumn
        
        Private dcX802_O17RevDk As Global.System.Data.DataColumn
        
        Private dcX802_O17RevEl As Global.System.Data.DataColumn
        
        Private dcX802_O17RevEs As Global.System.Data.DataColumn
        
        Private dcX802_O17RevFr As Global.System.Data.DataColumn
        
        Private dcX802_O17RevIe As Global.System.Data.DataColumn
        
        Private dcX802_O17RevLu As Global.System.Data.DataColumn
        
        Private dcX802_O17RevNl As Global.System.Data.DataColumn
        
        Private dcX802_O17RevPt As Global.System.Data.DataColumn
        
        Private dcX802_O17RevAt As Global.System.Data.DataColumn
        
        Private dcX802_O17RevFi As Global.System.Data.DataColumn
        
        Private dcX802_O17RevSe As Global.System.Data.DataColumn
        
        Private dcX802_O17RevCy As Global.System.Data.DataColumn
        
        Private dcX802_O17RevEe As Global.System.Data.DataColumn
        
        Private dcX802_O17RevLv As Global.System.Data.DataColumn
        
        Private dcX802_O17RevLt As Global.System.Data.DataColumn
        
        Private dcX802_O17RevMt As Global.System.Data.DataColumn
        
        Private dcX802_O17RevPl As Global.System.Data.DataColumn
        
        Private dcX802_O17RevCz As Global.System.Data.DataColumn
        
        Private dcX802_O17RevSk As Global.System.Data.DataColumn
        
        Private dcX802_O17RevSi As Global.System.Data.DataColumn
        
        Private dcX802_O17RevHu As Global.System.Data.DataColumn
        
        Private dcX802_O17RevBG As Global.System.Data.DataColumn
        
        Private dcX802_O17RevRO As Global.System.Data.DataColumn
        
        Private dcX802_O17RevHR As Global.System.Data.DataColumn
        
        Private dcX802_O35Rev2 As Global.System.Data.DataColumn
        
        Private dcX802_F24_Studi As Global.System.Data.DataColumn
        
        Private dcX802_F25_Studi_c1 As Global.System.Data.DataColumn
        
        Private dcX802_F25_Studi_c2 As Global.System.Data.DataColumn
        
        Private dcX802_F25_Studi_c3 As Global.System.Data.DataColumn
        
        Private dcX802_F26_Studi As Global.System.Data.DataColumn
        
        Private dcX802_F27_Studi As Global.System.Data.DataColumn
        
        Private dcX802_F29c4Man As Global.System.Data.DataColumn
        
    End Class
    
End Class
