Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802DatDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property X802_J15c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_J15c1
            End Get
        End Property
        
        Public ReadOnly Property X802_J15c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_J15c2
            End Get
        End Property
        
        Public ReadOnly Property X802_J16c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_J16c1
            End Get
        End Property
        
        Public ReadOnly Property X802_J16c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_J16c2
            End Get
        End Property
        
        Public ReadOnly Property X802_J17c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_J17c1
            End Get
        End Property
        
        Public ReadOnly Property X802_J17c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_J17c2
            End Get
        End Property
        
        Public ReadOnly Property X802_J18c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_J18c1
            End Get
        End Property
        
        Public ReadOnly Property X802_J18c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_J18c2
            End Get
        End Property
        
        Public ReadOnly Property X802_Gen_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Gen_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_Feb_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Feb_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_Mar_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Mar_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_I_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_I_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_Apr_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Apr_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_Mag_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Mag_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_Giu_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Giu_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_II_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_II_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_Lug_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Lug_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_Ago_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Ago_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_Set_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Set_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_III_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_III_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_Ott_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Ott_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_Nov_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Nov_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_Dic_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Dic_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_IV_CreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_IV_Crediti
            End Get
        End Property
        
        Public ReadOnly Property X802_Gen_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Gen_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_Feb_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Feb_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_Mar_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Mar_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_I_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_I_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_Apr_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Apr_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_Mag_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Mag_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_Giu_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Giu_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_II_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_II_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_Lug_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Lug_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_Ago_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Ago_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_Set_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Set_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_III_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_III_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_Ott_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Ott_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_Nov_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Nov_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_Dic_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Dic_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_IV_DebitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_IV_Debiti
            End Get
        End Property
        
        Public ReadOnly Property X802_Filler01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Filler01
            End Get
        End Property
        
        Public ReadOnly Property X802_AccDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_AccDov
            End Get
        End Property
        
        Public ReadOnly Property X802_MetodoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Metodo
            End Get
        End Property
        
        Public ReadOnly Property X802_VM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VM1
            End Get
        End Property
        
        Public ReadOnly Property X802_VM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VM2
            End Get
        End Property
        
        Public ReadOnly Property X802_VM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VM3
            End Get
        End Property
        
        Public ReadOnly Property X802_VM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VM4
            End Get
        End Property
        
        Public ReadOnly Property X802_VM5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VM5
            End Get
        End Property
        
        Public ReadOnly Property X802_VM6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VM6
            End Get
        End Property
        
        Public ReadOnly Property X802_VM7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VM7
            End Get
        End Property
        
        Public ReadOnly Property X802_VM8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VM8
            End Get
        End Property
        
        Public ReadOnly Property X802_VM9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VM9
            End Get
        End Property
        
        Public ReadOnly Property X802_VM10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VM10
            End Get
        End Property
        
        Public ReadOnly Property X802_VM11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VM11
            End Get
        End Property
        
        Public ReadOnly Property X802_VM12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VM12
            End Get
        End Property
        
        Public ReadOnly Property X802_K1ParIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K1ParIva
            End Get
        End Property
        
        Public ReadOnly Property X802_K1MeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K1Mese
            End Get
        End Property
        
        Public ReadOnly Property X802_K1DenomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K1Denom
            End Get
        End Property
        
        Public ReadOnly Property X802_K1OpStraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K1OpStra
            End Get
        End Property
        
        Public ReadOnly Property X802_K20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K20
            End Get
        End Property
        
        Public ReadOnly Property X802_K21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K21
            End Get
        End Property
        
        Public ReadOnly Property X802_K25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K25
            End Get
        End Property
        
        Public ReadOnly Property X802_K26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K26
            End Get
        End Property
        
        Public ReadOnly Property X802_K27Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K27
            End Get
        End Property
        
        Public ReadOnly Property X802_K28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K28
            End Get
        End Property
        
        Public ReadOnly Property X802_K30Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K30
            End Get
        End Property
        
        Public ReadOnly Property X802_K31Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K31
            End Get
        End Property
        
        Public ReadOnly Property X802_K32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K32
            End Get
        End Property
        
        Public ReadOnly Property X802_K33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K33
            End Get
        End Property
        
        Public ReadOnly Property X802_K34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K34
            End Get
        End Property
        
        Public ReadOnly Property X802_K35Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K35
            End Get
        End Property
        
        Public ReadOnly Property X802_K36Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_K36
            End Get
        End Property
        
        Public ReadOnly Property X802_G1_1CorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G1_1Cor
            End Get
        End Property
        
        Public ReadOnly Property X802_G1_1CosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G1_1Cos
            End Get
        End Property
        
        Public ReadOnly Property X802_G1_2CorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G1_2Cor
            End Get
        End Property
        
        Public ReadOnly Property X802_G1_2CosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G1_2Cos
            End Get
        End Property
        
        Public ReadOnly Property X802_G1_3CorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G1_3Cor
            End Get
        End Property
        
        Public ReadOnly Property X802_G1_3CosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G1_3Cos
            End Get
        End Property
        
        Public ReadOnly Property X802_G1_4DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G1_4DiCui
            End Get
        End Property
        
        Public ReadOnly Property X802_G1_4DiCuiArt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G1_4DiCuiArt1
            End Get
        End Property
        
        Public ReadOnly Property X802_G1_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G1_6
            End Get
        End Property
        
        Public ReadOnly Property X802_G1_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G1_12
            End Get
        End Property
        
        Public ReadOnly Property X802_TipoRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_TipoReg
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_1
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_2Ali4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_2Ali4
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_2Ali10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_2Ali10
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_2Ali22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_2Ali22
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_3
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_5
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_5_DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_5_DiCui
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_5_DiCuiArt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_5_DiCuiArt1
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_10Ali4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_10Ali4
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_10Ali10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_10Ali10
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_10Ali22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_10Ali22
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_11
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_12
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_12_DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_12_DiCui
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_12_DiCuiArt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_12_DiCuiArt1
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_13
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_16Ali4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_16Ali4
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_16Ali10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_16Ali10
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_16Ali22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_16Ali22
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_17
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_20Ali4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_20Ali4
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_20Ali10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_20Ali10
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_20Ali22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_20Ali22
            End Get
        End Property
        
        Public ReadOnly Property X802_G2_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2_21
            End Get
        End Property
        
        Public ReadOnly Property X802_X1c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X1c1
            End Get
        End Property
        
        Public ReadOnly Property X802_X1c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X1c2
            End Get
        End Property
        
        Public ReadOnly Property X802_X1c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X1c3
            End Get
        End Property
        
        Public ReadOnly Property X802_X2c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X2c1
            End Get
        End Property
        
        Public ReadOnly Property X802_X2c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X2c2
            End Get
        End Property
        
        Public ReadOnly Property X802_X2c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X2c3
            End Get
        End Property
        
        Public ReadOnly Property X802_X3c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X3c1
            End Get
        End Property
        
        Public ReadOnly Property X802_X3c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X3c2
            End Get
        End Property
        
        Public ReadOnly Property X802_X3c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X3c3
            End Get
        End Property
        
        Public ReadOnly Property X802_X4c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X4c1
            End Get
        End Property
        
        Public ReadOnly Property X802_X4c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X4c2
            End Get
        End Property
        
        Public ReadOnly Property X802_X4c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X4c3
            End Get
        End Property
        
        Public ReadOnly Property X802_G2D_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2D_1
            End Get
        End Property
        
        Public ReadOnly Property X802_G2D_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2D_2
            End Get
        End Property
        
        Public ReadOnly Property X802_G2D_2_DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2D_2_DiCui
            End Get
        End Property
        
        Public ReadOnly Property X802_G2D_2_DiCuiArt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2D_2_DiCuiArt1
            End Get
        End Property
        
        Public ReadOnly Property X802_G2D_4_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2D_4_4
            End Get
        End Property
        
        Public ReadOnly Property X802_G2D_4_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2D_4_10
            End Get
        End Property
        
        Public ReadOnly Property X802_G2D_4_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2D_4_22
            End Get
        End Property
        
        Public ReadOnly Property X802_G2D_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_G2D_5
            End Get
        End Property
        
        Public ReadOnly Property X802_F_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_1
            End Get
        End Property
        
        Public ReadOnly Property X802_F_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_2
            End Get
        End Property
        
        Public ReadOnly Property X802_F_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_3
            End Get
        End Property
        
        Public ReadOnly Property X802_F_5_VarDetrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_5_VarDetr
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Ac2_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Ac2_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Ac3_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Ac3_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Ac4_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Ac4_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Bc2_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Bc2_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Bc3_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Bc3_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Bc4_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Bc4_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Cc2_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Cc2_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Cc3_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Cc3_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Cc4_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Cc4_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Dc2_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Dc2_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Dc3_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Dc3_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Dc4_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Dc4_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Ec2_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Ec2_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Ec3_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Ec3_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Ec4_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Ec4_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Fc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Fc1
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Fc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Fc2
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Fc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Fc3
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Fc2_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Fc2_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Fc3_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Fc3_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Fc4_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Fc4_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Gc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Gc1
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Gc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Gc2
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Gc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Gc3
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Gc2_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Gc2_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Gc3_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Gc3_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Gc4_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Gc4_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Hc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Hc1
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Hc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Hc2
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Hc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Hc3
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Hc2_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Hc2_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Hc3_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Hc3_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Hc4_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Hc4_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Ic1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Ic1
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Ic2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Ic2
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Ic3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Ic3
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Ic2_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Ic2_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Ic3_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Ic3_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4Ic4_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4Ic4_Imm
            End Get
        End Property
        
        Public ReadOnly Property X802_F_4MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F_4M
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_1ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_1Imp
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_2ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_2Imp
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_3ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_3Imp
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_4ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_4Imp
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_6
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_7
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_8
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_9
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_10
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_11
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_11IndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_11Ind
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_13ripColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_13rip
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_15ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_15Imp
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_16ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_16Imp
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_17ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_17Imp
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_18ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_18Imp
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_20
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_21
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_22
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_23
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_24
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_24IndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_24Ind
            End Get
        End Property
        
        Public ReadOnly Property X802_A3_26ripColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A3_26rip
            End Get
        End Property
        
        Public ReadOnly Property X802_L8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_L8
            End Get
        End Property
        
        Public ReadOnly Property X802_L9AltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_L9Altro
            End Get
        End Property
        
        Public ReadOnly Property X802_L20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_L20
            End Get
        End Property
        
        Public ReadOnly Property X802_L22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_L22
            End Get
        End Property
        
        Public ReadOnly Property X802_L23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_L23
            End Get
        End Property
        
        Public ReadOnly Property X802_L24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_L24
            End Get
        End Property
        
        Public ReadOnly Property X802_L26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_L26
            End Get
        End Property
        
        Public ReadOnly Property X802_L27Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_L27
            End Get
        End Property
        
        Public ReadOnly Property X802_L28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_L28
            End Get
        End Property
        
        Public ReadOnly Property X802_L29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_L29
            End Get
        End Property
        
        Public ReadOnly Property X802_L34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_L34
            End Get
        End Property
        
        Public ReadOnly Property X802_L35Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_L35
            End Get
        End Property
        
        Public ReadOnly Property X802_L40Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_L40
            End Get
        End Property
        
        Public ReadOnly Property X802_X4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X4
            End Get
        End Property
        
        Public ReadOnly Property X802_X4DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X4DiCui
            End Get
        End Property
        
        Public ReadOnly Property X802_X4CausaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X4Causale
            End Get
        End Property
        
        Public ReadOnly Property X802_X4ContrAmmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X4ContrAmm
            End Get
        End Property
        
        Public ReadOnly Property X802_Filler11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Filler11
            End Get
        End Property
        
        Public ReadOnly Property X802_Filler22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Filler22
            End Get
        End Property
        
        Public ReadOnly Property X802_X4EsoneroGaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X4EsoneroGara
            End Get
        End Property
        
        Public ReadOnly Property X802_X4AttSocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X4AttSoc
            End Get
        End Property
        
        Public ReadOnly Property X802_X4InterpelloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X4Interpello
            End Get
        End Property
        
        Public ReadOnly Property X802_X4FirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X4Firma
            End Get
        End Property
        
        Public ReadOnly Property X802_X4aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X4a
            End Get
        End Property
        
        Public ReadOnly Property X802_X4bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X4b
            End Get
        End Property
        
        Public ReadOnly Property X802_X4cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X4c
            End Get
        End Property
        
        Public ReadOnly Property X802_NoCreIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_NoCreIva
            End Get
        End Property
        
        Public ReadOnly Property X802_AcqBeniAmmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_AcqBeniAmm
            End Get
        End Property
        
        Public ReadOnly Property X802_AcqBeniAmmImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_AcqBeniAmmImp
            End Get
        End Property
        
        Public ReadOnly Property X802_CesBeniAmmImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_CesBeniAmmImp
            End Get
        End Property
        
        Public ReadOnly Property X802_OpEffNormaArt17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_OpEffNormaArt17
            End Get
        End Property
        
        Public ReadOnly Property X802_ImpBeniAmmAnnuaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_ImpBeniAmmAnnua
            End Get
        End Property
        
        Public ReadOnly Property X802_ImpBeniAmmPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_ImpBeniAmmPrec
            End Get
        End Property
        
        Public ReadOnly Property X802_ImpBeniStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_ImpBeniStudi
            End Get
        End Property
        
        Public ReadOnly Property X802_OpNoSoggEsteroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_OpNoSoggEstero
            End Get
        End Property
        
        Public ReadOnly Property X802_IvaOpNoImpPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_IvaOpNoImpPrec
            End Get
        End Property
        
        Public ReadOnly Property X802_R3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_R3
            End Get
        End Property
        
        Public ReadOnly Property X802_R4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_R4
            End Get
        End Property
        
        Public ReadOnly Property X802_RipVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_RipVO
            End Get
        End Property
        
        Public ReadOnly Property X802_O1Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O1Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O2Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O2Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O2Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O2Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O3Rin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O3Rin1
            End Get
        End Property
        
        Public ReadOnly Property X802_O3Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O3Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O3Opz3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O3Opz3
            End Get
        End Property
        
        Public ReadOnly Property X802_O3Rev4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O3Rev4
            End Get
        End Property
        
        Public ReadOnly Property X802_O3Opz5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O3Opz5
            End Get
        End Property
        
        Public ReadOnly Property X802_O3Rev6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O3Rev6
            End Get
        End Property
        
        Public ReadOnly Property X802_O4Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O4Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O4Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O4Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O5Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O5Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O5Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O5Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O6Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O6Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O6Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O6Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O7Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O7Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O7Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O7Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O8Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O8Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O8Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O8Rev2
            End Get
        End Property
        
    End Class
    
End Class
