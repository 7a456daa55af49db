' Gives typed access to the IVA_019 table. The table class exposes each column as a DataColumn
' property backed by a dc field, creates and casts rows to _IVA_019Row, and looks rows up by three
' values: ChiavePadre, ChiaveCustom and Sys_NumArc. Rows are built when DataTable calls
' NewRowFromBuilder, and the row constructor caches the owning table as dtIVA_019. Each row
' property takes its DataColumn from that cached table and passes the value through
' GetFieldString, GetFieldShort or SetField, called on the row itself, so conversion and storage
' happen in those helpers rather than in the properties. Strict type checking is off, so implicit
' narrowing conversions between Object column values, the helpers' results and the typed
' properties compile without explicit casts.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsIVA_019
    Inherits DataSetBase
    
    Partial Public Class _IVA_019DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column property returns its dc field without checking it. A field that was never
        ''' assigned comes back as Nothing, and any row accessor that indexes Item with it, such as
        ''' FLAG, then fails. The DataColumn returned is this table's live column, so settings
        ''' changed on it, such as ReadOnly, AllowDBNull or MaxLength, apply to every row.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The column comes from the stored field, not from a lookup by name, so it stays
                ' the same if ColumnName is changed. The row accessors read ColumnName at call
                ' time and would then pass the new name to the helpers.
                Return Me.dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' Indexing a row with this DataColumn gives the raw stored Object, which may be
        ''' DBNull.Value. The DatVar row property instead returns it as a String produced by
        ''' GetFieldString.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' ChiavePadre is the first of the three values that FindByKey passes to Rows.Find. It must
        ''' stay first in the table's PrimaryKey array for those lookups to match the intended
        ''' column.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        ''' <summary>
        ''' ChiaveCustom is the second value in the FindByKey search array. It must keep that
        ''' position in the table's PrimaryKey columns.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property
        
        ''' <summary>
        ''' The 0-or-1 check in the CalcL row setter covers only writes made through that property.
        ''' An assignment through row.Item(CalcLColumn), or a fill from a data source, goes straight
        ''' to this column and skips the check.
        ''' </summary>
        Public ReadOnly Property CalcLColumn() As DataColumn
            Get
                Return Me.dcCalcL
            End Get
        End Property
        
        Public ReadOnly Property L1Column() As DataColumn
            Get
                Return Me.dcL1
            End Get
        End Property
        
        Public ReadOnly Property L2Column() As DataColumn
            Get
                Return Me.dcL2
            End Get
        End Property
        
        Public ReadOnly Property L3Column() As DataColumn
            Get
                Return Me.dcL3
            End Get
        End Property
        
        Public ReadOnly Property L4Column() As DataColumn
            Get
                Return Me.dcL4
            End Get
        End Property
        
        Public ReadOnly Property L8Column() As DataColumn
            Get
                Return Me.dcL8
            End Get
        End Property
        
        Public ReadOnly Property L8_DiCuiCredColumn() As DataColumn
            Get
                Return Me.dcL8_DiCuiCred
            End Get
        End Property
        
        Public ReadOnly Property L8_DaIvaAnnoPrecColumn() As DataColumn
            Get
                Return Me.dcL8_DaIvaAnnoPrec
            End Get
        End Property
        
        Public ReadOnly Property L8_DiCuiEccColumn() As DataColumn
            Get
                Return Me.dcL8_DiCuiEcc
            End Get
        End Property
        
        Public ReadOnly Property L9daVHColumn() As DataColumn
            Get
                Return Me.dcL9daVH
            End Get
        End Property
        
        Public ReadOnly Property L9AltroColumn() As DataColumn
            Get
                Return Me.dcL9Altro
            End Get
        End Property
        
        Public ReadOnly Property L9Column() As DataColumn
            Get
                Return Me.dcL9
            End Get
        End Property
        
        Public ReadOnly Property CalcL10Column() As DataColumn
            Get
                Return Me.dcCalcL10
            End Get
        End Property
        
        Public ReadOnly Property L10Column() As DataColumn
            Get
                Return Me.dcL10
            End Get
        End Property
        
        Public ReadOnly Property CalcL11Column() As DataColumn
            Get
                Return Me.dcCalcL11
            End Get
        End Property
        
        Public ReadOnly Property L11c1Column() As DataColumn
            Get
                Return Me.dcL11c1
            End Get
        End Property
        
        Public ReadOnly Property L11c2Column() As DataColumn
            Get
                Return Me.dcL11c2
            End Get
        End Property
        
        Public ReadOnly Property L20Column() As DataColumn
            Get
                Return Me.dcL20
            End Get
        End Property
        
        Public ReadOnly Property L21Column() As DataColumn
            Get
                Return Me.dcL21
            End Get
        End Property
        
        Public ReadOnly Property L22Column() As DataColumn
            Get
                Return Me.dcL22
            End Get
        End Property
        
        Public ReadOnly Property L23Column() As DataColumn
            Get
                Return Me.dcL23
            End Get
        End Property
        
        Public ReadOnly Property L24Column() As DataColumn
            Get
                Return Me.dcL24
            End Get
        End Property
        
        Public ReadOnly Property L25Column() As DataColumn
            Get
                Return Me.dcL25
            End Get
        End Property
        
        Public ReadOnly Property L26Column() As DataColumn
            Get
                Return Me.dcL26
            End Get
        End Property
        
        Public ReadOnly Property L27Column() As DataColumn
            Get
                Return Me.dcL27
            End Get
        End Property
        
        Public ReadOnly Property L28Column() As DataColumn
            Get
                Return Me.dcL28
            End Get
        End Property
        
        Public ReadOnly Property L29Column() As DataColumn
            Get
                Return Me.dcL29
            End Get
        End Property
        
        Public ReadOnly Property FlagL30DovutaColumn() As DataColumn
            Get
                Return Me.dcFlagL30Dovuta
            End Get
        End Property
        
        Public ReadOnly Property L30DovutaColumn() As DataColumn
            Get
                Return Me.dcL30Dovuta
            End Get
        End Property
        
        Public ReadOnly Property L30VersataColumn() As DataColumn
            Get
                Return Me.dcL30Versata
            End Get
        End Property
        
        Public ReadOnly Property L30RicComunicaColumn() As DataColumn
            Get
                Return Me.dcL30RicComunica
            End Get
        End Property
        
        Public ReadOnly Property L30Column() As DataColumn
            Get
                Return Me.dcL30
            End Get
        End Property
        
        Public ReadOnly Property L31Column() As DataColumn
            Get
                Return Me.dcL31
            End Get
        End Property
        
        Public ReadOnly Property TotDebColumn() As DataColumn
            Get
                Return Me.dcTotDeb
            End Get
        End Property
        
        Public ReadOnly Property TotCreColumn() As DataColumn
            Get
                Return Me.dcTotCre
            End Get
        End Property
        
        Public ReadOnly Property TotIvaCreColumn() As DataColumn
            Get
                Return Me.dcTotIvaCre
            End Get
        End Property
        
        Public ReadOnly Property L32Column() As DataColumn
            Get
                Return Me.dcL32
            End Get
        End Property
        
        Public ReadOnly Property L33Column() As DataColumn
            Get
                Return Me.dcL33
            End Get
        End Property
        
        Public ReadOnly Property L34Column() As DataColumn
            Get
                Return Me.dcL34
            End Get
        End Property
        
        Public ReadOnly Property L35Column() As DataColumn
            Get
                Return Me.dcL35
            End Get
        End Property
        
        Public ReadOnly Property L36Column() As DataColumn
            Get
                Return Me.dcL36
            End Get
        End Property
        
        Public ReadOnly Property CalcL36Column() As DataColumn
            Get
                Return Me.dcCalcL36
            End Get
        End Property
        
        Public ReadOnly Property L37Column() As DataColumn
            Get
                Return Me.dcL37
            End Get
        End Property
        
        Public ReadOnly Property L38Column() As DataColumn
            Get
                Return Me.dcL38
            End Get
        End Property
        
        Public ReadOnly Property L39Column() As DataColumn
            Get
                Return Me.dcL39
            End Get
        End Property
        
        Public ReadOnly Property L40Column() As DataColumn
            Get
                Return Me.dcL40
            End Get
        End Property
        
        Public ReadOnly Property L41c1Column() As DataColumn
            Get
                Return Me.dcL41c1
            End Get
        End Property
        
        Public ReadOnly Property L41c2Column() As DataColumn
            Get
                Return Me.dcL41c2
            End Get
        End Property
        
        Public ReadOnly Property X1IvaColumn() As DataColumn
            Get
                Return Me.dcX1Iva
            End Get
        End Property
        
        Public ReadOnly Property X2DiCuiColumn() As DataColumn
            Get
                Return Me.dcX2DiCui
            End Get
        End Property
        
        Public ReadOnly Property X2Column() As DataColumn
            Get
                Return Me.dcX2
            End Get
        End Property
        
        Public ReadOnly Property CalcX3Column() As DataColumn
            Get
                Return Me.dcCalcX3
            End Get
        End Property
        
        Public ReadOnly Property X3ImpVersColumn() As DataColumn
            Get
                Return Me.dcX3ImpVers
            End Get
        End Property
        
        Public ReadOnly Property X3EccVersColumn() As DataColumn
            Get
                Return Me.dcX3EccVers
            End Get
        End Property
        
        Public ReadOnly Property X4Column() As DataColumn
            Get
                Return Me.dcX4
            End Get
        End Property
        
        Public ReadOnly Property X4DiCuiColumn() As DataColumn
            Get
                Return Me.dcX4DiCui
            End Get
        End Property
        
        Public ReadOnly Property X4CausaleColumn() As DataColumn
            Get
                Return Me.dcX4Causale
            End Get
        End Property
        
        Public ReadOnly Property X4ContrAmmColumn() As DataColumn
            Get
                Return Me.dcX4ContrAmm
            End Get
        End Property
        
        Public ReadOnly Property X4ImpostaOpDicuiColumn() As DataColumn
            Get
                Return Me.dcX4ImpostaOpDicui
            End Get
        End Property
        
        Public ReadOnly Property X4ImpArt17ter_daContColumn() As DataColumn
            Get
                Return Me.dcX4ImpArt17ter_daCont
            End Get
        End Property
        
        Public ReadOnly Property X4EsoneroGaraColumn() As DataColumn
            Get
                Return Me.dcX4EsoneroGara
            End Get
        End Property
        
        Public ReadOnly Property X4AttSocColumn() As DataColumn
            Get
                Return Me.dcX4AttSoc
            End Get
        End Property
        
        Public ReadOnly Property X4InterpelloColumn() As DataColumn
            Get
                Return Me.dcX4Interpello
            End Get
        End Property
        
        Public ReadOnly Property X4FirmaColumn() As DataColumn
            Get
                Return Me.dcX4Firma
            End Get
        End Property
        
        Public ReadOnly Property X4aColumn() As DataColumn
            Get
                Return Me.dcX4a
            End Get
        End Property
        
        Public ReadOnly Property X4bColumn() As DataColumn
            Get
                Return Me.dcX4b
            End Get
        End Property
        
        Public ReadOnly Property X4cColumn() As DataColumn
            Get
                Return Me.dcX4c
            End Get
        End Property
        
        Public ReadOnly Property X5Column() As DataColumn
            Get
                Return Me.dcX5
            End Get
        End Property
        
        Public ReadOnly Property CreF24Column() As DataColumn
            Get
                Return Me.dcCreF24
            End Get
        End Property
        
        Public ReadOnly Property NoCreIvaColumn() As DataColumn
            Get
                Return Me.dcNoCreIva
            End Get
        End Property
        
        Public ReadOnly Property FlagCreVYColumn() As DataColumn
            Get
                Return Me.dcFlagCreVY
            End Get
        End Property
        
        Public ReadOnly Property CreVYColumn() As DataColumn
            Get
                Return Me.dcCreVY
            End Get
        End Property
        
        Public ReadOnly Property X6CodFisColumn() As DataColumn
            Get
                Return Me.dcX6CodFis
            End Get
        End Property
        
        Public ReadOnly Property X6Column() As DataColumn
            Get
                Return Me.dcX6
            End Get
        End Property
        
        Public ReadOnly Property X7Column() As DataColumn
            Get
                Return Me.dcX7
            End Get
        End Property
        
        Public ReadOnly Property X8Column() As DataColumn
            Get
                Return Me.dcX8
            End Get
        End Property
        
        Public ReadOnly Property IndAffEcoAnnoPrecColumn() As DataColumn
            Get
                Return Me.dcIndAffEcoAnnoPrec
            End Get
        End Property
        
        Public ReadOnly Property VersamentoColumn() As DataColumn
            Get
                Return Me.dcVersamento
            End Get
        End Property
        
        Public ReadOnly Property ModVersamentoColumn() As DataColumn
            Get
                Return Me.dcModVersamento
            End Get
        End Property
        
        Public ReadOnly Property DataVerDatIntColumn() As DataColumn
            Get
                Return Me.dcDataVerDatInt
            End Get
        End Property
        
        Public ReadOnly Property DataPresDichIntColumn() As DataColumn
            Get
                Return Me.dcDataPresDichInt
            End Get
        End Property
        
        Public ReadOnly Property DataVerDatColumn() As DataColumn
            Get
                Return Me.dcDataVerDat
            End Get
        End Property
        
        Public ReadOnly Property DatPresentaColumn() As DataColumn
            Get
                Return Me.dcDatPresenta
            End Get
        End Property
        
        Public ReadOnly Property F31_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF31_Studi_Int
            End Get
        End Property
        
        Public ReadOnly Property F32_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF32_Studi_Int
            End Get
        End Property
        
        Public ReadOnly Property F33_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF33_Studi_Int
            End Get
        End Property
        
        Public ReadOnly Property F35A_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF35A_Studi_Int
            End Get
        End Property
        
        Public ReadOnly Property F35B_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF35B_Studi_Int
            End Get
        End Property
        
        Public ReadOnly Property E24c1_IntColumn() As DataColumn
            Get
                Return Me.dcE24c1_Int
            End Get
        End Property
        
        Public ReadOnly Property E26_IntColumn() As DataColumn
            Get
                Return Me.dcE26_Int
            End Get
        End Property
        
        Public ReadOnly Property E30_IntColumn() As DataColumn
            Get
                Return Me.dcE30_Int
            End Get
        End Property
        
        Public ReadOnly Property E31_IntColumn() As DataColumn
            Get
                Return Me.dcE31_Int
            End Get
        End Property
        
        Public ReadOnly Property E34_IntColumn() As DataColumn
            Get
                Return Me.dcE34_Int
            End Get
        End Property
        
        Public ReadOnly Property E35_IntColumn() As DataColumn
            Get
                Return Me.dcE35_Int
            End Get
        End Property
        
        Public ReadOnly Property E38_IntColumn() As DataColumn
            Get
                Return Me.dcE38_Int
            End Get
        End Property
        
        Public ReadOnly Property E38_1_IntColumn() As DataColumn
            Get
                Return Me.dcE38_1_Int
            End Get
        End Property
        
        Public ReadOnly Property E40_IntColumn() As DataColumn
            Get
                Return Me.dcE40_Int
            End Get
        End Property
        
        Public ReadOnly Property F25_IntColumn() As DataColumn
            Get
                Return Me.dcF25_Int
            End Get
        End Property
        
        Public ReadOnly Property F27c1_IntColumn() As DataColumn
            Get
                Return Me.dcF27c1_Int
            End Get
        End Property
        
        Public ReadOnly Property F55_IntColumn() As DataColumn
            Get
                Return Me.dcF55_Int
            End Get
        End Property
        
        Public ReadOnly Property F_TotImp_IntColumn() As DataColumn
            Get
                Return Me.dcF_TotImp_Int
            End Get
        End Property
        
        Public ReadOnly Property L1_IntColumn() As DataColumn
            Get
                Return Me.dcL1_Int
            End Get
        End Property
        
        Public ReadOnly Property L2_IntColumn() As DataColumn
            Get
                Return Me.dcL2_Int
            End Get
        End Property
        
        Public ReadOnly Property L3_IntColumn() As DataColumn
            Get
                Return Me.dcL3_Int
            End Get
        End Property
        
        Public ReadOnly Property L4_IntColumn() As DataColumn
            Get
                Return Me.dcL4_Int
            End Get
        End Property
        
        Public ReadOnly Property L3DebDaIntColumn() As DataColumn
            Get
                Return Me.dcL3DebDaInt
            End Get
        End Property
        
        Public ReadOnly Property L4CreDaIntColumn() As DataColumn
            Get
                Return Me.dcL4CreDaInt
            End Get
        End Property
        
        Public ReadOnly Property G1_10_IntColumn() As DataColumn
            Get
                Return Me.dcG1_10_Int
            End Get
        End Property
        
        Public ReadOnly Property DicOrigColumn() As DataColumn
            Get
                Return Me.dcDicOrig
            End Get
        End Property
        
        Public ReadOnly Property X1Iva_OrigColumn() As DataColumn
            Get
                Return Me.dcX1Iva_Orig
            End Get
        End Property
        
        Public ReadOnly Property X2_OrigColumn() As DataColumn
            Get
                Return Me.dcX2_Orig
            End Get
        End Property
        
        Public ReadOnly Property Calc_SezIntColumn() As DataColumn
            Get
                Return Me.dcCalc_SezInt
            End Get
        End Property
        
        Public ReadOnly Property X1Iva_IntColumn() As DataColumn
            Get
                Return Me.dcX1Iva_Int
            End Get
        End Property
        
        Public ReadOnly Property DatPresenta_IntColumn() As DataColumn
            Get
                Return Me.dcDatPresenta_Int
            End Get
        End Property
        
        Public ReadOnly Property DataVerColumn() As DataColumn
            Get
                Return Me.dcDataVer
            End Get
        End Property
        
        Public ReadOnly Property NumVerColumn() As DataColumn
            Get
                Return Me.dcNumVer
            End Get
        End Property
        
        Public ReadOnly Property Riporto1Column() As DataColumn
            Get
                Return Me.dcRiporto1
            End Get
        End Property
        
        Public ReadOnly Property TotAcqColumn() As DataColumn
            Get
                Return Me.dcTotAcq
            End Get
        End Property
        
        Public ReadOnly Property TotAcqImpColumn() As DataColumn
            Get
                Return Me.dcTotAcqImp
            End Get
        End Property
        
        Public ReadOnly Property FlagAcqBeniAmmColumn() As DataColumn
            Get
                Return Me.dcFlagAcqBeniAmm
            End Get
        End Property
        
        Public ReadOnly Property AcqBeniAmmColumn() As DataColumn
            Get
                Return Me.dcAcqBeniAmm
            End Get
        End Property
        
        Public ReadOnly Property AcqBeniAmmImpColumn() As DataColumn
            Get
                Return Me.dcAcqBeniAmmImp
            End Get
        End Property
        
        Public ReadOnly Property TotAcqNettiColumn() As DataColumn
            Get
                Return Me.dcTotAcqNetti
            End Get
        End Property
        
        Public ReadOnly Property TotAcqNettiImpColumn() As DataColumn
            Get
                Return Me.dcTotAcqNettiImp
            End Get
        End Property
        
        Public ReadOnly Property TotOpAttiveColumn() As DataColumn
            Get
                Return Me.dcTotOpAttive
            End Get
        End Property
        
        Public ReadOnly Property TotOpAttiveImpColumn() As DataColumn
            Get
                Return Me.dcTotOpAttiveImp
            End Get
        End Property
        
        Public ReadOnly Property CesBeniAmmColumn() As DataColumn
            Get
                Return Me.dcCesBeniAmm
            End Get
        End Property
        
        Public ReadOnly Property CesBeniAmmImpColumn() As DataColumn
            Get
                Return Me.dcCesBeniAmmImp
            End Get
        End Property
        
        Public ReadOnly Property OpEffNormaArt17Column() As DataColumn
            Get
                Return Me.dcOpEffNormaArt17
            End Get
        End Property
        
        Public ReadOnly Property TotOpAttNetteColumn() As DataColumn
            Get
                Return Me.dcTotOpAttNette
            End Get
        End Property
        
        Public ReadOnly Property TotOpAttNetteImpColumn() As DataColumn
            Get
                Return Me.dcTotOpAttNetteImp
            End Get
        End Property
        
        Public ReadOnly Property AliMediaAcqColumn() As DataColumn
            Get
                Return Me.dcAliMediaAcq
            End Get
        End Property
        
        Public ReadOnly Property AliMediaOpEffColumn() As DataColumn
            Get
                Return Me.dcAliMediaOpEff
            End Get
        End Property
        
        Public ReadOnly Property AliMediaMaggColumn() As DataColumn
            Get
                Return Me.dcAliMediaMagg
            End Get
        End Property
        
        Public ReadOnly Property Riporto2Column() As DataColumn
            Get
                Return Me.dcRiporto2
            End Get
        End Property
        
        Public ReadOnly Property AmmOpNoImponColumn() As DataColumn
            Get
                Return Me.dcAmmOpNoImpon
            End Get
        End Property
        
        Public ReadOnly Property AmmOpEffColumn() As DataColumn
            Get
                Return Me.dcAmmOpEff
            End Get
        End Property
        
        Public ReadOnly Property PercentualeColumn() As DataColumn
            Get
                Return Me.dcPercentuale
            End Get
        End Property
        
        Public ReadOnly Property ImpBeniAmmAnnuaColumn() As DataColumn
            Get
                Return Me.dcImpBeniAmmAnnua
            End Get
        End Property
        
        Public ReadOnly Property ImpBeniAmmPrecColumn() As DataColumn
            Get
                Return Me.dcImpBeniAmmPrec
            End Get
        End Property
        
        Public ReadOnly Property ImpBeniStudiColumn() As DataColumn
            Get
                Return Me.dcImpBeniStudi
            End Get
        End Property
        
        Public ReadOnly Property OpNoSoggEsteroColumn() As DataColumn
            Get
                Return Me.dcOpNoSoggEstero
            End Get
        End Property
        
        Public ReadOnly Property Riporto3Column() As DataColumn
            Get
                Return Me.dcRiporto3
            End Get
        End Property
        
        Public ReadOnly Property IvaOpNoImpColumn() As DataColumn
            Get
                Return Me.dcIvaOpNoImp
            End Get
        End Property
        
        Public ReadOnly Property IvaOpNoImpPrecColumn() As DataColumn
            Get
                Return Me.dcIvaOpNoImpPrec
            End Get
        End Property
        
        Public ReadOnly Property R3Column() As DataColumn
            Get
                Return Me.dcR3
            End Get
        End Property
        
        Public ReadOnly Property R4Column() As DataColumn
            Get
                Return Me.dcR4
            End Get
        End Property
        
        Public ReadOnly Property EccDetrAnnuaColumn() As DataColumn
            Get
                Return Me.dcEccDetrAnnua
            End Get
        End Property
        
        Public ReadOnly Property R5_c1Column() As DataColumn
            Get
                Return Me.dcR5_c1
            End Get
        End Property
        
        Public ReadOnly Property R5_c2Column() As DataColumn
            Get
                Return Me.dcR5_c2
            End Get
        End Property
        
        Public ReadOnly Property R5_c3Column() As DataColumn
            Get
                Return Me.dcR5_c3
            End Get
        End Property
        
        Public ReadOnly Property NoCreIvaContF24Column() As DataColumn
            Get
                Return Me.dcNoCreIvaContF24
            End Get
        End Property
        
        Public ReadOnly Property CalcL12Column() As DataColumn
            Get
                Return Me.dcCalcL12
            End Get
        End Property
        
        Public ReadOnly Property L12c1Column() As DataColumn
            Get
                Return Me.dcL12c1
            End Get
        End Property
        
        Public ReadOnly Property L12c2Column() As DataColumn
            Get
                Return Me.dcL12c2
            End Get
        End Property
        
        Public ReadOnly Property L8_DaSocIvaGruppoColumn() As DataColumn
            Get
                Return Me.dcL8_DaSocIvaGruppo
            End Get
        End Property
        
        Public ReadOnly Property L30IvaPerCartPagColumn() As DataColumn
            Get
                Return Me.dcL30IvaPerCartPag
            End Get
        End Property
        
        Public ReadOnly Property VariazioneVersColumn() As DataColumn
            Get
                Return Me.dcVariazioneVers
            End Get
        End Property
        
        Public ReadOnly Property DatCessazioneColumn() As DataColumn
            Get
                Return Me.dcDatCessazione
            End Get
        End Property
        
        Public ReadOnly Property ContrPeriodiDivColumn() As DataColumn
            Get
                Return Me.dcContrPeriodiDiv
            End Get
        End Property
        
        Public ReadOnly Property IvaGruppoColumn() As DataColumn
            Get
                Return Me.dcIvaGruppo
            End Get
        End Property
        
        Public ReadOnly Property CreditoDicembreColumn() As DataColumn
            Get
                Return Me.dcCreditoDicembre
            End Get
        End Property
        
        Public ReadOnly Property DebitoOttobreColumn() As DataColumn
            Get
                Return Me.dcDebitoOttobre
            End Get
        End Property
        
        Public ReadOnly Property DebitoNovembreColumn() As DataColumn
            Get
                Return Me.dcDebitoNovembre
            End Get
        End Property
        
        Public ReadOnly Property DebitoDicembreColumn() As DataColumn
            Get
                Return Me.dcDebitoDicembre
            End Get
        End Property
        
        Public ReadOnly Property TotaleMensiliColumn() As DataColumn
            Get
                Return Me.dcTotaleMensili
            End Get
        End Property
        
        Public ReadOnly Property IvaDebitoColumn() As DataColumn
            Get
                Return Me.dcIvaDebito
            End Get
        End Property
        
        Public ReadOnly Property AccontoIvaDovutoColumn() As DataColumn
            Get
                Return Me.dcAccontoIvaDovuto
            End Get
        End Property
        
        Public ReadOnly Property LiqPeriodicheColumn() As DataColumn
            Get
                Return Me.dcLiqPeriodiche
            End Get
        End Property
        
        Public ReadOnly Property ImpAcconto_FlagColumn() As DataColumn
            Get
                Return Me.dcImpAcconto_Flag
            End Get
        End Property
        
        Public ReadOnly Property ImpAccontoColumn() As DataColumn
            Get
                Return Me.dcImpAcconto
            End Get
        End Property
        
        Public ReadOnly Property SpecialiCreditiResColumn() As DataColumn
            Get
                Return Me.dcSpecialiCreditiRes
            End Get
        End Property
        
        Public ReadOnly Property TotaleAccontoColumn() As DataColumn
            Get
                Return Me.dcTotaleAcconto
            End Get
        End Property
        
        Public ReadOnly Property SpecialiCreditiUtiColumn() As DataColumn
            Get
                Return Me.dcSpecialiCreditiUti
            End Get
        End Property
        
        Public ReadOnly Property TotaleAccontoDaVersColumn() As DataColumn
            Get
                Return Me.dcTotaleAccontoDaVers
            End Get
        End Property
        
        Public ReadOnly Property X4ImpostaDiCui_FlagColumn() As DataColumn
            Get
                Return Me.dcX4ImpostaDiCui_Flag
            End Get
        End Property
        
        Public ReadOnly Property MediaIndiciISAColumn() As DataColumn
            Get
                Return Me.dcMediaIndiciISA
            End Get
        End Property
        
        Public ReadOnly Property FlagCesBeniAmmColumn() As DataColumn
            Get
                Return Me.dcFlagCesBeniAmm
            End Get
        End Property
        
        Public ReadOnly Property DatAccoglimentoDichColumn() As DataColumn
            Get
                Return Me.dcDatAccoglimentoDich
            End Get
        End Property
        
        Public ReadOnly Property DataVerDatInt_FlagColumn() As DataColumn
            Get
                Return Me.dcDataVerDatInt_Flag
            End Get
        End Property
        
        Public ReadOnly Property DataVerDat_FlagColumn() As DataColumn
            Get
                Return Me.dcDataVerDat_Flag
            End Get
        End Property
        
        Public ReadOnly Property F24_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF24_Studi_Int
            End Get
        End Property
        
        Public ReadOnly Property F25_Studi_c1_IntColumn() As DataColumn
            Get
                Return Me.dcF25_Studi_c1_Int
            End Get
        End Property
        
        Public ReadOnly Property F25_Studi_c2_IntColumn() As DataColumn
            Get
                Return Me.dcF25_Studi_c2_Int
            End Get
        End Property
        
        Public ReadOnly Property F25_Studi_c3_IntColumn() As DataColumn
            Get
                Return Me.dcF25_Studi_c3_Int
            End Get
        End Property
        
        Public ReadOnly Property F26_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF26_Studi_Int
            End Get
        End Property
        
        Public ReadOnly Property F27_Studi_IntColumn() As DataColumn
            Get
                Return Me.dcF27_Studi_Int
            End Get
        End Property
        
        ''' <summary>
        ''' Sys_NumArc is the third value in the FindByKey search array, after ChiavePadre and
        ''' ChiaveCustom. Its place in the table's PrimaryKey columns must match that order.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        ''' <summary>
        ''' Count reports the live Rows.Count. Rows marked Deleted are still included, because
        ''' Delete only changes their state. Rows taken out with Remove_IVA_019Row are no longer
        ''' counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Nothing is cached here, so the value reflects every Add and Remove made up to
                ' the moment of the call.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' This is the default property, so table(i) works. The index is zero-based into Rows, and
        ''' rows in the Deleted state are returned as well. Reading their column properties then
        ''' throws, because a deleted row has no current values.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_019Row
            Get
                ' An index below 0, or at or above Count, makes Rows throw
                ' IndexOutOfRangeException before the cast is reached. The cast itself cannot
                ' fail, because NewRowFromBuilder creates every row of this table as an
                ' _IVA_019Row.
                Return CType(Me.Rows(index),_IVA_019Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns a table with the same schema and no rows. The copy must be prepared before its
        ''' column properties are used.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' DataTable.Clone creates a new instance of the runtime type, which here is
            ' _IVA_019DataTable, and copies only the schema. That is why the cast to the typed
            ' table succeeds.
            Dim cln As _IVA_019DataTable = CType(MyBase.Clone,_IVA_019DataTable)
            ' InitVars runs on the copy rather than on Me, so the copy's dc fields are set for the
            ' copy itself. Its column properties and row accessors then refer to its own columns,
            ' not to those of the source table.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returns a detached row that carries the table's schema and column defaults. It is not in
        ''' Rows until Add_IVA_019Row is called, so until then Count, Item, FindByKey and
        ''' enumeration do not see it.
        ''' </summary>
        Public Function New_IVA_019Row() As _IVA_019Row
            ' NewRow obtains the row from NewRowFromBuilder, which always builds an _IVA_019Row,
            ' so this cast cannot fail.
            Return CType(Me.NewRow,_IVA_019Row)
        End Function
        
        ''' <summary>
        ''' Removes the row from Rows at once, rather than marking it Deleted.
        ''' </summary>
        Public Sub Remove_IVA_019Row(ByVal row As _IVA_019Row)
            ' Because the row is detached immediately, a later DataAdapter update has no deletion
            ' to send for it. Call the row's Delete method when the removal must reach the data
            ' store. Passing a row that is not in this table's Rows makes Remove throw.
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_IVA_019Row(ByVal row As _IVA_019Row)
            ' Adding moves the row from Detached to Added and enforces the table's constraints. If
            ' constraints are enforced, a key already used by another row raises
            ' ConstraintException. A row already in a table, or one created by a different table,
            ' raises ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Implements IEnumerable so that For Each can be used directly on the table.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields rows as Object in Rows order, including Deleted rows. A For Each loop with an
            ' _IVA_019Row variable therefore depends on an implicit cast. Adding or removing rows
            ' during the loop makes the enumerator throw InvalidOperationException.
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this whenever it needs a new row, for example from NewRow,
            ' LoadDataRow or a fill. Every row of this table is therefore an _IVA_019Row, which
            ' lets Item, New_IVA_019Row and FindByKey cast without checking.
            Return New _IVA_019Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it builds row arrays, such as the one returned by
            ' Select. Those arrays can then be cast to an array of _IVA_019Row.
            Return GetType(_IVA_019Row)
        End Function
        
        ''' <summary>
        ''' The values must be passed in the order ChiavePadre, ChiaveCustom, Sys_NumArc, matching
        ''' the table's PrimaryKey columns one for one. Comparison follows the table's settings, so
        ''' CaseSensitive decides whether keys that differ only in letter case match.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_019Row
            ' Rows.Find throws MissingPrimaryKeyException when the table has no primary key, and
            ' ArgumentException when the key does not have exactly three columns. When no row
            ' matches it returns Nothing, which passes through the cast unchanged, so callers must
            ' test the result before using it.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_IVA_019Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _IVA_019Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Holds a typed reference to the owning table, set once in the constructor. Every property
        ''' accessor takes its DataColumn objects from this field, so the field must refer to the
        ''' table that built the row.
        ''' </summary>
        Private dtIVA_019 As _IVA_019DataTable
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly, in practice NewRowFromBuilder,
        ''' can call it. Outside callers get rows from New_IVA_019Row.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is set from the builder even while the row is still detached, so this
            ' cached reference is valid before Add_IVA_019Row is called. The cast cannot fail for
            ' rows built by NewRowFromBuilder, because that table is always an _IVA_019DataTable.
            Me.dtIVA_019 = CType(Me.Table,_IVA_019DataTable)
        End Sub
        
        ''' <summary>
        ''' Every property in this row follows the same pattern. The getter passes the raw value
        ''' ByRef to GetFieldString, and Visual Basic then assigns it back to the column. That
        ''' write-back is a real column assignment, so reading a property raises the table's
        ''' ColumnChanging and ColumnChanged events. Whatever the conversion call leaves there is
        ''' what stays in the row. Once the row is attached, ADO.NET throws
        ''' ReadOnlyException on any assignment to a ReadOnly column, so these getters would throw
        ''' if such a column were made ReadOnly.
        ''' </summary>
        Public Property FLAG() As String
            Get
                '--- Return end value
                With Me
                    ' Assigning to the property name sets the value that Get returns.
                    ' GetFieldString receives the column name with the stored value, so it alone
                    ' decides the String produced for DBNull or non-text content.
                    FLAG = .GetFieldString(.Item(dtIVA_019.FLAGColumn), dtIVA_019.FLAGColumn.ColumnName)
                End With
            End Get
            Set
                ' The current value is read before SetField so that SetField receives it alongside
                ' Value. The column then gets it as SetField leaves it, not Value directly.
                With Me
                    .SetField(.Item(dtIVA_019.FLAGColumn), Value, dtIVA_019.FLAGColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                '--- Return end value
                With Me
                    ' No date parsing takes place here. Callers receive whatever text
                    ' GetFieldString produces from the stored value, and assign DatVar as text in
                    ' turn.
                    DatVar = .GetFieldString(.Item(dtIVA_019.DatVarColumn), dtIVA_019.DatVarColumn.ColumnName)
                End With
            End Get
            Set
                With Me
                    ' Unlike CalcL, this setter checks nothing. Any string is handed to SetField
                    ' with the column's current value and name, and any rule on its content is
                    ' left to that call.
                    .SetField(.Item(dtIVA_019.DatVarColumn), Value, dtIVA_019.DatVarColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                '--- Return end value
                With Me
                    ' OraVar is kept as a String, like DatVar. Nothing here links the two, so
                    ' updating one leaves the other unchanged.
                    OraVar = .GetFieldString(.Item(dtIVA_019.OraVarColumn), dtIVA_019.OraVarColumn.ColumnName)
                End With
            End Get
            Set
                With Me
                    ' The pair of values and the column name reach SetField exactly as for DatVar.
                    ' Two assignments in a row raise two separate column change notifications.
                    .SetField(.Item(dtIVA_019.OraVarColumn), Value, dtIVA_019.OraVarColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                '--- Return end value
                With Me
                    ' Reading a property goes through the same helper every time. A read inside a
                    ' ColumnChanged handler for this table therefore passes through GetFieldString
                    ' again.
                    FlagEdit = .GetFieldString(.Item(dtIVA_019.FlagEditColumn), dtIVA_019.FlagEditColumn.ColumnName)
                End With
            End Get
            Set
                With Me
                    ' FlagEdit has no value list in this property, so any text, including values
                    ' another part of the program may not expect, is passed to SetField unchanged.
                    .SetField(.Item(dtIVA_019.FlagEditColumn), Value, dtIVA_019.FlagEditColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                '--- Return end value
                With Me
                    ' This is the first of the three key values. Reading it on a Deleted row
                    ' throws, because such a row has no current version to read.
                    ChiavePadre = .GetFieldString(.Item(dtIVA_019.ChiavePadreColumn), dtIVA_019.ChiavePadreColumn.ColumnName)
                End With
            End Get
            Set
                With Me
                    ' Changing ChiavePadre on an attached row changes one of the values FindByKey
                    ' searches on. Suppose the primary key is those three columns and constraints
                    ' are enforced. A value that makes the key equal to another row's raises
                    ' ConstraintException. Otherwise the row is then found only under its new key.
                    .SetField(.Item(dtIVA_019.ChiavePadreColumn), Value, dtIVA_019.ChiavePadreColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                '--- Return end value
                With Me
                    ' Read in the same way as ChiavePadre. The text returned is the value
                    ' FindByKey must receive as its second argument to find this row.
                    ChiaveCustom = .GetFieldString(.Item(dtIVA_019.ChiaveCustomColumn), dtIVA_019.ChiaveCustomColumn.ColumnName)
                End With
            End Get
            Set
                With Me
                    ' The same key rules apply as for ChiavePadre. Once ChiaveCustom changes,
                    ' FindByKey with the old combination no longer returns this row, and a
                    ' combination that duplicates another row can be rejected by the key
                    ' constraint.
                    .SetField(.Item(dtIVA_019.ChiaveCustomColumn), Value, dtIVA_019.ChiaveCustomColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property ForzaDati() As String
            Get
                '--- Return end value
                With Me
                    ' ForzaDati is returned as a String with no translation to a Boolean or a
                    ' number, so callers compare the text themselves.
                    ForzaDati = .GetFieldString(.Item(dtIVA_019.ForzaDatiColumn), dtIVA_019.ForzaDatiColumn.ColumnName)
                End With
            End Get
            Set
                With Me
                    ' No allowed-value list is checked here, unlike CalcL. Any string reaches
                    ' SetField.
                    .SetField(.Item(dtIVA_019.ForzaDatiColumn), Value, dtIVA_019.ForzaDatiColumn.ColumnName)
                End With
            End Set
        End Property
        
        ''' <summary>
        ''' CalcL is the only property here that checks assignments, and it reads through
        ''' GetFieldShort rather than GetFieldString, so callers get a Short.
        ''' </summary>
        Public Property CalcL() As Short
            Get
                '--- Return end value
                With Me
                    ' GetFieldShort converts whatever the column holds. A value other than 0 or 1
                    ' that was written through a path skipping the setter is still returned after
                    ' that conversion.
                    CalcL = .GetFieldShort(.Item(dtIVA_019.CalcLColumn), dtIVA_019.CalcLColumn.ColumnName)
                End With
            End Get
            Set
                ' The check is a substring test on the text form of Value. 0 gives "0" and 1 gives
                ' "1", both found in "0|1". 2 gives "2", 10 gives "10" and -1 gives "-1", none of
                ' which occur in it. So only 0 and 1 pass, and the "|" can never match, because a
                ' Short's text has only digits and a sign.
                If ("0|1".Contains(Value.ToString)=false) Then
                    ' A rejected value is not stored. The setter returns normally once the message
                    ' box is closed, so the caller gets no exception and the column keeps its
                    ' previous value. Code that assigns CalcL can detect the rejection only by
                    ' reading it back. The modal message box blocks the calling thread until it is
                    ' dismissed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcL della tabella IVA_019", Value.ToString))
                Else
                    With Me
                        ' Reached only for 0 or 1. The write then goes through SetField with the
                        ' column's current value and name, like every other property.
                        .SetField(.Item(dtIVA_019.CalcLColumn), Value, dtIVA_019.CalcLColumn.ColumnName)
                    End With
                End If
            End Set
        End Property
           
    End Class
    
End Class
