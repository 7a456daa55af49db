Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraIva
  Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
  
  Partial Public Class X802DatDataTable
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements Global.System.Collections.IEnumerable
    
    Public ReadOnly Property X802_DBIVA2023TCOColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_DBIVA2023TCO
      End Get
    End Property
    
    Public ReadOnly Property X802_FLAGColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_FLAG
      End Get
    End Property
    
    Public ReadOnly Property X802_ChiaveColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Chiave
      End Get
    End Property
    
    Public ReadOnly Property X802_CodFisColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_CodFis
      End Get
    End Property
    
    Public ReadOnly Property X802_SubInsColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_SubIns
      End Get
    End Property
    
    Public ReadOnly Property X802_TipoDichColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_TipoDich
      End Get
    End Property
    
    Public ReadOnly Property X802_SimulazioneColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Simulazione
      End Get
    End Property
    
    Public ReadOnly Property X802_TipoAttColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_TipoAtt
      End Get
    End Property
    
    Public ReadOnly Property X802_PrgIntColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_PrgInt
      End Get
    End Property
    
    Public ReadOnly Property X802_PronStaColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_PronSta
      End Get
    End Property
    
    Public ReadOnly Property X802_BarAnaColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_BarAna
      End Get
    End Property
    
    Public ReadOnly Property X802_A1ParIvaColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A1ParIva
      End Get
    End Property
    
    Public ReadOnly Property X802_DataFusColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_DataFus
      End Get
    End Property
    
    Public ReadOnly Property X802_A1BarColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A1Bar
      End Get
    End Property
    
    Public ReadOnly Property X802_A1Bar2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A1Bar2
      End Get
    End Property
    
    Public ReadOnly Property X802_A1CredColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A1Cred
      End Get
    End Property
    
    Public ReadOnly Property X802_A1ParIva2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A1ParIva2
      End Get
    End Property
    
    Public ReadOnly Property X802_A2CodificaColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A2Codifica
      End Get
    End Property
    
    Public ReadOnly Property X802_A2DesAttColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A2DesAtt
      End Get
    End Property
    
    Public ReadOnly Property X802_A3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A3
      End Get
    End Property
    
    Public ReadOnly Property X802_A4c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A4c1
      End Get
    End Property
    
    Public ReadOnly Property X802_A4c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A4c2
      End Get
    End Property
    
    Public ReadOnly Property X802_A4ParIvaColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A4ParIva
      End Get
    End Property
    
    Public ReadOnly Property X802_A5Acqc1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A5Acqc1
      End Get
    End Property
    
    Public ReadOnly Property X802_A5Acqc2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A5Acqc2
      End Get
    End Property
    
    Public ReadOnly Property X802_A5Serc1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A5Serc1
      End Get
    End Property
    
    Public ReadOnly Property X802_A5Serc2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A5Serc2
      End Get
    End Property
    
    Public ReadOnly Property X802_A10Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A10
      End Get
    End Property
    
    Public ReadOnly Property X802_Filler07Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Filler07
      End Get
    End Property
    
    Public ReadOnly Property X802_Filler08Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Filler08
      End Get
    End Property
    
    Public ReadOnly Property X802_Filler09Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Filler09
      End Get
    End Property
    
    Public ReadOnly Property X802_A12AnnoColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A12Anno
      End Get
    End Property
    
    Public ReadOnly Property X802_A12ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A12Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_A13Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A13
      End Get
    End Property
    
    Public ReadOnly Property X802_A14BarColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A14Bar
      End Get
    End Property
    
    Public ReadOnly Property X802_A_TipoTrasColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A_TipoTras
      End Get
    End Property
    
    Public ReadOnly Property X802_Ac3_GGColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Ac3_GG
      End Get
    End Property
    
    Public ReadOnly Property X802_Ac3_BeniColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Ac3_Beni
      End Get
    End Property
    
    Public ReadOnly Property X802_Ac3_ImmColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Ac3_Imm
      End Get
    End Property
    
    Public ReadOnly Property X802_Ac3_ImmA10Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Ac3_ImmA10
      End Get
    End Property
    
    Public ReadOnly Property X802_Ac3_ImmAbColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Ac3_ImmAb
      End Get
    End Property
    
    Public ReadOnly Property X802_Ac3_AltreColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Ac3_Altre
      End Get
    End Property
    
    Public ReadOnly Property X802_Ac3_ComuniColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Ac3_Comuni
      End Get
    End Property
    
    Public ReadOnly Property X802_Ac3_RicaviColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Ac3_Ricavi
      End Get
    End Property
    
    Public ReadOnly Property X802_Ac3_IncRimColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Ac3_IncRim
      End Get
    End Property
    
    Public ReadOnly Property X802_Ac3_ProvColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Ac3_Prov
      End Get
    End Property
    
    Public ReadOnly Property X802_A15Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_A15
      End Get
    End Property
    
    Public ReadOnly Property X802_Filler12Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Filler12
      End Get
    End Property
    
    Public ReadOnly Property X802_Filler13Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Filler13
      End Get
    End Property
    
    Public ReadOnly Property X802_AttPrevColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_AttPrev
      End Get
    End Property
    
    Public ReadOnly Property X802_F32_StudiColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F32_Studi
      End Get
    End Property
    
    Public ReadOnly Property X802_Filler02Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Filler02
      End Get
    End Property
    
    Public ReadOnly Property X802_Filler03Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Filler03
      End Get
    End Property
    
    Public ReadOnly Property X802_Filler04Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Filler04
      End Get
    End Property
    
    Public ReadOnly Property X802_Filler05Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Filler05
      End Get
    End Property
    
    Public ReadOnly Property X802_Filler06Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Filler06
      End Get
    End Property
    
    Public ReadOnly Property X802_F35_StudiAColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F35_StudiA
      End Get
    End Property
    
    Public ReadOnly Property X802_BarNoVGColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_BarNoVG
      End Get
    End Property
    
    Public ReadOnly Property X802_GenC1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_GenC1
      End Get
    End Property
    
    Public ReadOnly Property X802_GenC2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_GenC2
      End Get
    End Property
    
    Public ReadOnly Property X802_FebC1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_FebC1
      End Get
    End Property
    
    Public ReadOnly Property X802_FebC2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_FebC2
      End Get
    End Property
    
    Public ReadOnly Property X802_MarC1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_MarC1
      End Get
    End Property
    
    Public ReadOnly Property X802_MarC2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_MarC2
      End Get
    End Property
    
    Public ReadOnly Property X802_AprC1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_AprC1
      End Get
    End Property
    
    Public ReadOnly Property X802_AprC2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_AprC2
      End Get
    End Property
    
    Public ReadOnly Property X802_MagC1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_MagC1
      End Get
    End Property
    
    Public ReadOnly Property X802_MagC2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_MagC2
      End Get
    End Property
    
    Public ReadOnly Property X802_GiuC1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_GiuC1
      End Get
    End Property
    
    Public ReadOnly Property X802_GiuC2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_GiuC2
      End Get
    End Property
    
    Public ReadOnly Property X802_LugC1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_LugC1
      End Get
    End Property
    
    Public ReadOnly Property X802_LugC2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_LugC2
      End Get
    End Property
    
    Public ReadOnly Property X802_AgoC1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_AgoC1
      End Get
    End Property
    
    Public ReadOnly Property X802_AgoC2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_AgoC2
      End Get
    End Property
    
    Public ReadOnly Property X802_SetC1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_SetC1
      End Get
    End Property
    
    Public ReadOnly Property X802_SetC2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_SetC2
      End Get
    End Property
    
    Public ReadOnly Property X802_OttC1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_OttC1
      End Get
    End Property
    
    Public ReadOnly Property X802_OttC2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_OttC2
      End Get
    End Property
    
    Public ReadOnly Property X802_NovC1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_NovC1
      End Get
    End Property
    
    Public ReadOnly Property X802_NovC2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_NovC2
      End Get
    End Property
    
    Public ReadOnly Property X802_DicC1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_DicC1
      End Get
    End Property
    
    Public ReadOnly Property X802_DicC2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_DicC2
      End Get
    End Property
    
    Public ReadOnly Property X802_GenC3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_GenC3
      End Get
    End Property
    
    Public ReadOnly Property X802_GenC4Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_GenC4
      End Get
    End Property
    
    Public ReadOnly Property X802_FebC3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_FebC3
      End Get
    End Property
    
    Public ReadOnly Property X802_FebC4Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_FebC4
      End Get
    End Property
    
    Public ReadOnly Property X802_MarC3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_MarC3
      End Get
    End Property
    
    Public ReadOnly Property X802_MarC4Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_MarC4
      End Get
    End Property
    
    Public ReadOnly Property X802_AprC3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_AprC3
      End Get
    End Property
    
    Public ReadOnly Property X802_AprC4Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_AprC4
      End Get
    End Property
    
    Public ReadOnly Property X802_MagC3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_MagC3
      End Get
    End Property
    
    Public ReadOnly Property X802_MagC4Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_MagC4
      End Get
    End Property
    
    Public ReadOnly Property X802_GiuC3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_GiuC3
      End Get
    End Property
    
    Public ReadOnly Property X802_GiuC4Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_GiuC4
      End Get
    End Property
    
    Public ReadOnly Property X802_LugC3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_LugC3
      End Get
    End Property
    
    Public ReadOnly Property X802_LugC4Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_LugC4
      End Get
    End Property
    
    Public ReadOnly Property X802_AgoC3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_AgoC3
      End Get
    End Property
    
    Public ReadOnly Property X802_AgoC4Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_AgoC4
      End Get
    End Property
    
    Public ReadOnly Property X802_SetC3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_SetC3
      End Get
    End Property
    
    Public ReadOnly Property X802_SetC4Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_SetC4
      End Get
    End Property
    
    Public ReadOnly Property X802_OttC3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_OttC3
      End Get
    End Property
    
    Public ReadOnly Property X802_OttC4Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_OttC4
      End Get
    End Property
    
    Public ReadOnly Property X802_NovC3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_NovC3
      End Get
    End Property
    
    Public ReadOnly Property X802_NovC4Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_NovC4
      End Get
    End Property
    
    Public ReadOnly Property X802_DicC3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_DicC3
      End Get
    End Property
    
    Public ReadOnly Property X802_DicC4Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_DicC4
      End Get
    End Property
    
    Public ReadOnly Property X802_GenC5Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_GenC5
      End Get
    End Property
    
    Public ReadOnly Property X802_GenC6Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_GenC6
      End Get
    End Property
    
    Public ReadOnly Property X802_FebC5Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_FebC5
      End Get
    End Property
    
    Public ReadOnly Property X802_FebC6Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_FebC6
      End Get
    End Property
    
    Public ReadOnly Property X802_MarC5Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_MarC5
      End Get
    End Property
    
    Public ReadOnly Property X802_MarC6Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_MarC6
      End Get
    End Property
    
    Public ReadOnly Property X802_AprC5Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_AprC5
      End Get
    End Property
    
    Public ReadOnly Property X802_AprC6Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_AprC6
      End Get
    End Property
    
    Public ReadOnly Property X802_MagC5Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_MagC5
      End Get
    End Property
    
    Public ReadOnly Property X802_MagC6Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_MagC6
      End Get
    End Property
    
    Public ReadOnly Property X802_GiuC5Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_GiuC5
      End Get
    End Property
    
    Public ReadOnly Property X802_GiuC6Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_GiuC6
      End Get
    End Property
    
    Public ReadOnly Property X802_LugC5Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_LugC5
      End Get
    End Property
    
    Public ReadOnly Property X802_LugC6Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_LugC6
      End Get
    End Property
    
    Public ReadOnly Property X802_AgoC5Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_AgoC5
      End Get
    End Property
    
    Public ReadOnly Property X802_AgoC6Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_AgoC6
      End Get
    End Property
    
    Public ReadOnly Property X802_SetC5Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_SetC5
      End Get
    End Property
    
    Public ReadOnly Property X802_SetC6Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_SetC6
      End Get
    End Property
    
    Public ReadOnly Property X802_OttC5Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_OttC5
      End Get
    End Property
    
    Public ReadOnly Property X802_OttC6Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_OttC6
      End Get
    End Property
    
    Public ReadOnly Property X802_NovC5Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_NovC5
      End Get
    End Property
    
    Public ReadOnly Property X802_NovC6Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_NovC6
      End Get
    End Property
    
    Public ReadOnly Property X802_DicC5Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_DicC5
      End Get
    End Property
    
    Public ReadOnly Property X802_DicC6Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_DicC6
      End Get
    End Property
    
    Public ReadOnly Property X802_C14c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_C14c1
      End Get
    End Property
    
    Public ReadOnly Property X802_C14SolareColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_C14Solare
      End Get
    End Property
    
    Public ReadOnly Property X802_C14MensileColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_C14Mensile
      End Get
    End Property
    
    Public ReadOnly Property X802_E1ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E1Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_E2ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E2Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_E4ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E4Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_E5ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E5Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_E6ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E6Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_E7ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E7Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_E8ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E8Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_E9ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E9Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_E10ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E10Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_E11ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E11Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_Filler18Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Filler18
      End Get
    End Property
    
    Public ReadOnly Property X802_E20InsColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E20Ins
      End Get
    End Property
    
    Public ReadOnly Property X802_E21ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E21Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_E22InsColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E22Ins
      End Get
    End Property
    
    Public ReadOnly Property X802_E23InsColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E23Ins
      End Get
    End Property
    
    Public ReadOnly Property X802_E25ripColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E25rip
      End Get
    End Property
    
    Public ReadOnly Property X802_E30Art8Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E30Art8
      End Get
    End Property
    
    Public ReadOnly Property X802_E30CessIntrColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E30CessIntr
      End Get
    End Property
    
    Public ReadOnly Property X802_E30CessRSMColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E30CessRSM
      End Get
    End Property
    
    Public ReadOnly Property X802_E30DivColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E30Div
      End Get
    End Property
    
    Public ReadOnly Property X802_E31Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E31
      End Get
    End Property
    
    Public ReadOnly Property X802_E32InsColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E32Ins
      End Get
    End Property
    
    Public ReadOnly Property X802_E33Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E33
      End Get
    End Property
    
    Public ReadOnly Property X802_E34OpNoSoggColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E34OpNoSogg
      End Get
    End Property
    
    Public ReadOnly Property X802_E35c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E35c2
      End Get
    End Property
    
    Public ReadOnly Property X802_E35c3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E35c3
      End Get
    End Property
    
    Public ReadOnly Property X802_E35c4Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E35c4
      End Get
    End Property
    
    Public ReadOnly Property X802_E35c5Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E35c5
      End Get
    End Property
    
    Public ReadOnly Property X802_E35c6Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E35c6
      End Get
    End Property
    
    Public ReadOnly Property X802_E35c7Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E35c7
      End Get
    End Property
    
    Public ReadOnly Property X802_E35c8Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E35c8
      End Get
    End Property
    
    Public ReadOnly Property X802_E35c9Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E35c9
      End Get
    End Property
    
    Public ReadOnly Property X802_E36Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E36
      End Get
    End Property
    
    Public ReadOnly Property X802_E37Art32Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E37Art32
      End Get
    End Property
    
    Public ReadOnly Property X802_E37AltreColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E37Altre
      End Get
    End Property
    
    Public ReadOnly Property X802_E38Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E38
      End Get
    End Property
    
    Public ReadOnly Property X802_E39Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E39
      End Get
    End Property
    
    Public ReadOnly Property X802_E40Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_E40
      End Get
    End Property
    
    Public ReadOnly Property X802_F1ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F1Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_F2ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F2Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_F3ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F3Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_F5ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F5Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_F6ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F6Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_F7ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F7Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_F8ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F8Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_F9ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F9Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_F10ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F10Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_F11ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F11Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_F12ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F12Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_F13ImpColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F13Imp
      End Get
    End Property
    
    Public ReadOnly Property X802_Filler19Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Filler19
      End Get
    End Property
    
    Public ReadOnly Property X802_F17Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F17
      End Get
    End Property
    
    Public ReadOnly Property X802_F18InsColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F18Ins
      End Get
    End Property
    
    Public ReadOnly Property X802_F18c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F18c2
      End Get
    End Property
    
    Public ReadOnly Property X802_F19c1ManColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F19c1Man
      End Get
    End Property
    
    Public ReadOnly Property X802_F19c2ManColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F19c2Man
      End Get
    End Property
    
    Public ReadOnly Property X802_F20Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F20
      End Get
    End Property
    
    Public ReadOnly Property X802_F21Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F21
      End Get
    End Property
    
    Public ReadOnly Property X802_F22Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F22
      End Get
    End Property
    
    Public ReadOnly Property X802_F23Art32Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F23Art32
      End Get
    End Property
    
    Public ReadOnly Property X802_F23AltrAcqColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F23AltrAcq
      End Get
    End Property
    
    Public ReadOnly Property X802_F24Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F24
      End Get
    End Property
    
    Public ReadOnly Property X802_F26ripColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F26rip
      End Get
    End Property
    
    Public ReadOnly Property X802_F28AcqRsmC1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F28AcqRsmC1
      End Get
    End Property
    
    Public ReadOnly Property X802_F28AcqRsmC2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F28AcqRsmC2
      End Get
    End Property
    
    Public ReadOnly Property X802_F29c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F29c1
      End Get
    End Property
    
    Public ReadOnly Property X802_F29c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F29c2
      End Get
    End Property
    
    Public ReadOnly Property X802_F29c3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F29c3
      End Get
    End Property
    
    Public ReadOnly Property X802_Filler23Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Filler23
      End Get
    End Property
    
    Public ReadOnly Property X802_CalSez4Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_CalSez4
      End Get
    End Property
    
    Public ReadOnly Property X802_CalSez5Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_CalSez5
      End Get
    End Property
    
    Public ReadOnly Property X802_CalSez6Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_CalSez6
      End Get
    End Property
    
    Public ReadOnly Property X802_CalSez7Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_CalSez7
      End Get
    End Property
    
    Public ReadOnly Property X802_F31c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F31c1
      End Get
    End Property
    
    Public ReadOnly Property X802_F31c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F31c2
      End Get
    End Property
    
    Public ReadOnly Property X802_F32Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F32
      End Get
    End Property
    
    Public ReadOnly Property X802_F33Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F33
      End Get
    End Property
    
    Public ReadOnly Property X802_F34OpEsentiEscColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F34OpEsentiEsc
      End Get
    End Property
    
    Public ReadOnly Property X802_F34c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F34c1
      End Get
    End Property
    
    Public ReadOnly Property X802_F34c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F34c2
      End Get
    End Property
    
    Public ReadOnly Property X802_F34c3Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F34c3
      End Get
    End Property
    
    Public ReadOnly Property X802_F34c4Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F34c4
      End Get
    End Property
    
    Public ReadOnly Property X802_F34c5Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F34c5
      End Get
    End Property
    
    Public ReadOnly Property X802_F34c6Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F34c6
      End Get
    End Property
    
    Public ReadOnly Property X802_F34c7Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F34c7
      End Get
    End Property
    
    Public ReadOnly Property X802_F34c8Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F34c8
      End Get
    End Property
    
    Public ReadOnly Property X802_F35Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F35
      End Get
    End Property
    
    Public ReadOnly Property X802_F36Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F36
      End Get
    End Property
    
    Public ReadOnly Property X802_RipDaVEColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_RipDaVE
      End Get
    End Property
    
    Public ReadOnly Property X802_F38c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F38c1
      End Get
    End Property
    
    Public ReadOnly Property X802_F38c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F38c2
      End Get
    End Property
    
    Public ReadOnly Property X802_F39c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F39c1
      End Get
    End Property
    
    Public ReadOnly Property X802_F40c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F40c1
      End Get
    End Property
    
    Public ReadOnly Property X802_F42c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F42c1
      End Get
    End Property
    
    Public ReadOnly Property X802_F43c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F43c1
      End Get
    End Property
    
    Public ReadOnly Property X802_F44c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F44c1
      End Get
    End Property
    
    Public ReadOnly Property X802_F45c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F45c1
      End Get
    End Property
    
    Public ReadOnly Property X802_F46c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F46c1
      End Get
    End Property
    
    Public ReadOnly Property X802_F47c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F47c1
      End Get
    End Property
    
    Public ReadOnly Property X802_F48c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F48c1
      End Get
    End Property
    
    Public ReadOnly Property X802_F49c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F49c1
      End Get
    End Property
    
    Public ReadOnly Property X802_Filler20Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Filler20
      End Get
    End Property
    
    Public ReadOnly Property X802_F51IvaColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F51Iva
      End Get
    End Property
    
    Public ReadOnly Property X802_F53Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F53
      End Get
    End Property
    
    Public ReadOnly Property X802_F54Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F54
      End Get
    End Property
    
    Public ReadOnly Property X802_F60Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F60
      End Get
    End Property
    
    Public ReadOnly Property X802_F60OpOccColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F60OpOcc
      End Get
    End Property
    
    Public ReadOnly Property X802_F62c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F62c1
      End Get
    End Property
    
    Public ReadOnly Property X802_F62c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_F62c2
      End Get
    End Property
    
    Public ReadOnly Property X802_J1c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J1c1
      End Get
    End Property
    
    Public ReadOnly Property X802_J1c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J1c2
      End Get
    End Property
    
    Public ReadOnly Property X802_J2c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J2c1
      End Get
    End Property
    
    Public ReadOnly Property X802_J2c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J2c2
      End Get
    End Property
    
    Public ReadOnly Property X802_J3c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J3c1
      End Get
    End Property
    
    Public ReadOnly Property X802_J3c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J3c2
      End Get
    End Property
    
    Public ReadOnly Property X802_J4c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J4c1
      End Get
    End Property
    
    Public ReadOnly Property X802_J4c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J4c2
      End Get
    End Property
    
    Public ReadOnly Property X802_J5c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J5c1
      End Get
    End Property
    
    Public ReadOnly Property X802_J5c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J5c2
      End Get
    End Property
    
    Public ReadOnly Property X802_J6c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J6c1
      End Get
    End Property
    
    Public ReadOnly Property X802_J6c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J6c2
      End Get
    End Property
    
    Public ReadOnly Property X802_J7c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J7c1
      End Get
    End Property
    
    Public ReadOnly Property X802_J7c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J7c2
      End Get
    End Property
    
    Public ReadOnly Property X802_J8c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J8c1
      End Get
    End Property
    
    Public ReadOnly Property X802_J8c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J8c2
      End Get
    End Property
    
    Public ReadOnly Property X802_Filler21Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_Filler21
      End Get
    End Property
    
    Public ReadOnly Property X802_J9c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J9c1
      End Get
    End Property
    
    Public ReadOnly Property X802_J9c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J9c2
      End Get
    End Property
    
    Public ReadOnly Property X802_J10c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J10c1
      End Get
    End Property
    
    Public ReadOnly Property X802_J10c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J10c2
      End Get
    End Property
    
    Public ReadOnly Property X802_J11c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J11c1
      End Get
    End Property
    
    Public ReadOnly Property X802_J11c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J11c2
      End Get
    End Property
    
    Public ReadOnly Property X802_J12c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J12c1
      End Get
    End Property
    
    Public ReadOnly Property X802_J12c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J12c2
      End Get
    End Property
    
    Public ReadOnly Property X802_J13c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J13c1
      End Get
    End Property
    
    Public ReadOnly Property X802_J13c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J13c2
      End Get
    End Property
    
    Public ReadOnly Property X802_J14c1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J14c1
      End Get
    End Property
    
    Public ReadOnly Property X802_J14c2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcX802_J14c2
      End Get
    End Property
    
  End Class
  
End Class
