Option Strict Off
Option Explicit On


Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X801AnagraDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property X801_DBIVA2023TCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DBIVA2023TCO
            End Get
        End Property
        
        Public ReadOnly Property X801_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_FLAG
            End Get
        End Property
        
        Public ReadOnly Property X801_ChiaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Chiave
            End Get
        End Property
        
        Public ReadOnly Property X801_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodFis
            End Get
        End Property
        
        Public ReadOnly Property X801_SubInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_SubIns
            End Get
        End Property
        
        Public ReadOnly Property X801_TipoDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_TipoDich
            End Get
        End Property
        
        Public ReadOnly Property X801_SimulazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Simulazione
            End Get
        End Property
        
        Public ReadOnly Property X801_FisDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_FisDiv
            End Get
        End Property
        
        Public ReadOnly Property X801_RegimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Regime
            End Get
        End Property
        
        Public ReadOnly Property X801_SocFuseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_SocFuse
            End Get
        End Property
        
        Public ReadOnly Property X801_ParIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ParIva
            End Get
        End Property
        
        Public ReadOnly Property X801_ArtigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Artig
            End Get
        End Property
        
        Public ReadOnly Property X801_AmmStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_AmmStr
            End Get
        End Property
        
        Public ReadOnly Property X801_VarDataCesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VarDataCes
            End Get
        End Property
        
        Public ReadOnly Property X801_DataCesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DataCes
            End Get
        End Property
        
        Public ReadOnly Property X801_EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_EMail
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler01
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler02
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler03
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler04
            End Get
        End Property
        
        Public ReadOnly Property X801_CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Cognome
            End Get
        End Property
        
        Public ReadOnly Property X801_NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Nome
            End Get
        End Property
        
        Public ReadOnly Property X801_DatNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DatNas
            End Get
        End Property
        
        Public ReadOnly Property X801_SessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Sesso
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComNas
            End Get
        End Property
        
        Public ReadOnly Property X801_ComNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComNas
            End Get
        End Property
        
        Public ReadOnly Property X801_ProNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProNas
            End Get
        End Property
        
        Public ReadOnly Property X801_VarFisFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VarFisF
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComFisFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComFisF
            End Get
        End Property
        
        Public ReadOnly Property X801_ComFisFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComFisF
            End Get
        End Property
        
        Public ReadOnly Property X801_ProFisFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProFisF
            End Get
        End Property
        
        Public ReadOnly Property X801_IndFisFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_IndFisF
            End Get
        End Property
        
        Public ReadOnly Property X801_CapFisFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CapFisF
            End Get
        End Property
        
        Public ReadOnly Property X801_RagSocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_RagSoc
            End Get
        End Property
        
        Public ReadOnly Property X801_NaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Natura
            End Get
        End Property
        
        Public ReadOnly Property X801_VarLegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VarLeg
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComFor
            End Get
        End Property
        
        Public ReadOnly Property X801_ComForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComFor
            End Get
        End Property
        
        Public ReadOnly Property X801_ProForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProFor
            End Get
        End Property
        
        Public ReadOnly Property X801_IndForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_IndFor
            End Get
        End Property
        
        Public ReadOnly Property X801_CapForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CapFor
            End Get
        End Property
        
        Public ReadOnly Property X801_VarFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VarFis
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComFis
            End Get
        End Property
        
        Public ReadOnly Property X801_ComFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComFis
            End Get
        End Property
        
        Public ReadOnly Property X801_ProFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProFis
            End Get
        End Property
        
        Public ReadOnly Property X801_IndFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_IndFis
            End Get
        End Property
        
        Public ReadOnly Property X801_CapFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CapFis
            End Get
        End Property
        
        Public ReadOnly Property X801_VarNoResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VarNoRes
            End Get
        End Property
        
        Public ReadOnly Property X801_CodEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodEst
            End Get
        End Property
        
        Public ReadOnly Property X801_DesEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DesEst
            End Get
        End Property
        
        Public ReadOnly Property X801_NumIdIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_NumIdIva
            End Get
        End Property
        
        Public ReadOnly Property X801_VarDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VarDic
            End Get
        End Property
        
        Public ReadOnly Property X801_CodFisDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodFisD
            End Get
        End Property
        
        Public ReadOnly Property X801_CodCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodCar
            End Get
        End Property
        
        Public ReadOnly Property X801_CognomeDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CognomeD
            End Get
        End Property
        
        Public ReadOnly Property X801_NomeDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_NomeD
            End Get
        End Property
        
        Public ReadOnly Property X801_DatNasDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DatNasD
            End Get
        End Property
        
        Public ReadOnly Property X801_SessoDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_SessoD
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComNasDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComNasD
            End Get
        End Property
        
        Public ReadOnly Property X801_ComNasDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComNasD
            End Get
        End Property
        
        Public ReadOnly Property X801_ProNasDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProNasD
            End Get
        End Property
        
        Public ReadOnly Property X801_Art74bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Art74b
            End Get
        End Property
        
        Public ReadOnly Property X801_DatNominaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DatNomina
            End Get
        End Property
        
        Public ReadOnly Property X801_DatIniProcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DatIniProc
            End Get
        End Property
        
        Public ReadOnly Property X801_DatFinProcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DatFinProc
            End Get
        End Property
        
        Public ReadOnly Property X801_NoTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_NoTerm
            End Get
        End Property
        
        Public ReadOnly Property X801_CodFisSocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodFisSoc
            End Get
        End Property
        
        Public ReadOnly Property X801_DenSocDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DenSocDic
            End Get
        End Property
        
        Public ReadOnly Property X801_CodEstDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodEstD
            End Get
        End Property
        
        Public ReadOnly Property X801_DesEstDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DesEstD
            End Get
        End Property
        
        Public ReadOnly Property X801_StatoFedDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_StatoFedD
            End Get
        End Property
        
        Public ReadOnly Property X801_LocResDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_LocResD
            End Get
        End Property
        
        Public ReadOnly Property X801_IndEstDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_IndEstD
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler05
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler06
            End Get
        End Property
        
        Public ReadOnly Property X801_VarResIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VarResI
            End Get
        End Property
        
        Public ReadOnly Property X801_CodFisIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodFisInc
            End Get
        End Property
        
        Public ReadOnly Property X801_CognomeIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CognomeInc
            End Get
        End Property
        
        Public ReadOnly Property X801_NomeIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_NomeInc
            End Get
        End Property
        
        Public ReadOnly Property X801_SessoIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_SessoInc
            End Get
        End Property
        
        Public ReadOnly Property X801_DatNasIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DatNasInc
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComNasIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComNasInc
            End Get
        End Property
        
        Public ReadOnly Property X801_ComNasIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComNasInc
            End Get
        End Property
        
        Public ReadOnly Property X801_ProNasIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProNasInc
            End Get
        End Property
        
        Public ReadOnly Property X801_TipoSoggIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_TipoSoggInc
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComResIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComResInc
            End Get
        End Property
        
        Public ReadOnly Property X801_ComResIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComResInc
            End Get
        End Property
        
        Public ReadOnly Property X801_ProResIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProResInc
            End Get
        End Property
        
        Public ReadOnly Property X801_CapResIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CapResInc
            End Get
        End Property
        
        Public ReadOnly Property X801_IndResIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_IndResInc
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler07
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler08
            End Get
        End Property
        
        Public ReadOnly Property X801_VarResI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VarResI2
            End Get
        End Property
        
        Public ReadOnly Property X801_CodFisInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodFisInc2
            End Get
        End Property
        
        Public ReadOnly Property X801_CognomeInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CognomeInc2
            End Get
        End Property
        
        Public ReadOnly Property X801_NomeInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_NomeInc2
            End Get
        End Property
        
        Public ReadOnly Property X801_SessoInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_SessoInc2
            End Get
        End Property
        
        Public ReadOnly Property X801_DatNasInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DatNasInc2
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComNasInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComNasInc2
            End Get
        End Property
        
        Public ReadOnly Property X801_ComNasInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComNasInc2
            End Get
        End Property
        
        Public ReadOnly Property X801_ProNasInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProNasInc2
            End Get
        End Property
        
        Public ReadOnly Property X801_TipoSoggInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_TipoSoggInc2
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComResInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComResInc2
            End Get
        End Property
        
        Public ReadOnly Property X801_ComResInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComResInc2
            End Get
        End Property
        
        Public ReadOnly Property X801_ProResInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProResInc2
            End Get
        End Property
        
        Public ReadOnly Property X801_CapResInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CapResInc2
            End Get
        End Property
        
        Public ReadOnly Property X801_IndResInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_IndResInc2
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler09
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler10
            End Get
        End Property
        
        Public ReadOnly Property X801_VarResI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VarResI3
            End Get
        End Property
        
        Public ReadOnly Property X801_CodFisInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodFisInc3
            End Get
        End Property
        
        Public ReadOnly Property X801_CognomeInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CognomeInc3
            End Get
        End Property
        
        Public ReadOnly Property X801_NomeInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_NomeInc3
            End Get
        End Property
        
        Public ReadOnly Property X801_SessoInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_SessoInc3
            End Get
        End Property
        
        Public ReadOnly Property X801_DatNasInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DatNasInc3
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComNasInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComNasInc3
            End Get
        End Property
        
        Public ReadOnly Property X801_ComNasInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComNasInc3
            End Get
        End Property
        
        Public ReadOnly Property X801_ProNasInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProNasInc3
            End Get
        End Property
        
        Public ReadOnly Property X801_TipoSoggInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_TipoSoggInc3
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComResInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComResInc3
            End Get
        End Property
        
        Public ReadOnly Property X801_ComResInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComResInc3
            End Get
        End Property
        
        Public ReadOnly Property X801_ProResInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProResInc3
            End Get
        End Property
        
        Public ReadOnly Property X801_CapResInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CapResInc3
            End Get
        End Property
        
        Public ReadOnly Property X801_IndResInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_IndResInc3
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler11
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler12
            End Get
        End Property
        
        Public ReadOnly Property X801_VarResI4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VarResI4
            End Get
        End Property
        
        Public ReadOnly Property X801_CodFisInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodFisInc4
            End Get
        End Property
        
        Public ReadOnly Property X801_CognomeInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CognomeInc4
            End Get
        End Property
        
        Public ReadOnly Property X801_NomeInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_NomeInc4
            End Get
        End Property
        
        Public ReadOnly Property X801_SessoInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_SessoInc4
            End Get
        End Property
        
        Public ReadOnly Property X801_DatNasInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DatNasInc4
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComNasInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComNasInc4
            End Get
        End Property
        
        Public ReadOnly Property X801_ComNasInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComNasInc4
            End Get
        End Property
        
        Public ReadOnly Property X801_ProNasInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProNasInc4
            End Get
        End Property
        
        Public ReadOnly Property X801_TipoSoggInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_TipoSoggInc4
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComResInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComResInc4
            End Get
        End Property
        
        Public ReadOnly Property X801_ComResInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComResInc4
            End Get
        End Property
        
        Public ReadOnly Property X801_ProResInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProResInc4
            End Get
        End Property
        
        Public ReadOnly Property X801_CapResInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CapResInc4
            End Get
        End Property
        
        Public ReadOnly Property X801_IndResInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_IndResInc4
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler13
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler14
            End Get
        End Property
        
        Public ReadOnly Property X801_VarResI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VarResI5
            End Get
        End Property
        
        Public ReadOnly Property X801_CodFisInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodFisInc5
            End Get
        End Property
        
        Public ReadOnly Property X801_CognomeInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CognomeInc5
            End Get
        End Property
        
        Public ReadOnly Property X801_NomeInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_NomeInc5
            End Get
        End Property
        
        Public ReadOnly Property X801_SessoInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_SessoInc5
            End Get
        End Property
        
        Public ReadOnly Property X801_DatNasInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DatNasInc5
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComNasInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComNasInc5
            End Get
        End Property
        
        Public ReadOnly Property X801_ComNasInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComNasInc5
            End Get
        End Property
        
        Public ReadOnly Property X801_ProNasInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProNasInc5
            End Get
        End Property
        
        Public ReadOnly Property X801_TipoSoggInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_TipoSoggInc5
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComResInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComResInc5
            End Get
        End Property
        
        Public ReadOnly Property X801_ComResInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComResInc5
            End Get
        End Property
        
        Public ReadOnly Property X801_ProResInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProResInc5
            End Get
        End Property
        
        Public ReadOnly Property X801_CapResInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CapResInc5
            End Get
        End Property
        
        Public ReadOnly Property X801_IndResInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_IndResInc5
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler15
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler16
            End Get
        End Property
        
        Public ReadOnly Property X801_RipParVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_RipParVer
            End Get
        End Property
        
        Public ReadOnly Property X801_VersTrimMenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VersTrimMen
            End Get
        End Property
        
        Public ReadOnly Property X801_RipTipoSogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_RipTipoSog
            End Get
        End Property
        
        Public ReadOnly Property X801_TipoPredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_TipoPred
            End Get
        End Property
        
        Public ReadOnly Property X801_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Telefono
            End Get
        End Property
        
        Public ReadOnly Property X801_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Fax
            End Get
        End Property
        
        Public ReadOnly Property X801_TelefonoDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_TelefonoD
            End Get
        End Property
        
        Public ReadOnly Property X801_TelefonoIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_TelefonoInc
            End Get
        End Property
        
        Public ReadOnly Property X801_TelefonoInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_TelefonoInc2
            End Get
        End Property
        
        Public ReadOnly Property X801_TelefonoInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_TelefonoInc3
            End Get
        End Property
        
        Public ReadOnly Property X801_TelefonoInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_TelefonoInc4
            End Get
        End Property
        
        Public ReadOnly Property X801_TelefonoInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_TelefonoInc5
            End Get
        End Property
        
        Public ReadOnly Property X801_DatIniAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DatIniAtt
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As X801AnagraRow
            Get
                Return CType(Me.Rows(index),X801AnagraRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X801AnagraDataTable = CType(MyBase.Clone,X801AnagraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function NewX801AnagraRow() As X801AnagraRow
            Return CType(Me.NewRow,X801AnagraRow)
        End Function
        
        Public Sub RemoveX801AnagraRow(ByVal row As X801AnagraRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub AddX801AnagraRow(ByVal row As X801AnagraRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X801AnagraRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X801AnagraRow)
        End Function
        
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties.Item("ExtTipoCampoOrg"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties.Item("ExtLenCampoOrg"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property ExtLenDec(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties.Item("ExtLenDec"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property ExtTipoValidita(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties.Item("ExtTipoValidita"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 2009
            End Get
        End Property
        
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As Global.System.Data.DataColumn) As String
            Get
                Return CType(dc.ExtendedProperties.Item("ExtDescrizioneOrg"),String)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X801AnagraRow
        Inherits Global.System.Data.DataRow
        
        Private dtX801Anagra As X801AnagraDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtX801Anagra = CType(Me.Table,X801AnagraDataTable)
        End Sub
        
        Public Property X801_DBIVA2023TCO() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_DBIVA2023TCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_DBIVA2023TCOColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DBIVA2023TCOColumn) = Left(value,0)
                End If
            End Set
        End Property
        
        Public Property X801_FLAG() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_FLAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_FLAGColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_FLAGColumn) = Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X801_Chiave() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ChiaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ChiaveColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ChiaveColumn) = Left(value,2)
                End If
            End Set
        End Property
        
        Public Property X801_CodFis() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodFisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodFisColumn) = Left(value,16)
                End If
            End Set
        End Property
        
        Public Property X801_SubIns() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_SubInsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_SubInsColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_SubInsColumn) = Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X801_TipoDich() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_TipoDichColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_TipoDichColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TipoDichColumn) = Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X801_Simulazione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_SimulazioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX801Anagra.X801_SimulazioneColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_SimulazioneColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
