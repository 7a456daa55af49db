Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsTmpTraIva
    Inherits DataSetBase
    
    Partial Public Class X802DatDataTable
        Inherits DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property X802_O9Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O9Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O9Opz2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O9Opz2
            End Get
        End Property
        
        Public ReadOnly Property X802_O9Opz3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O9Opz3
            End Get
        End Property
        
        Public ReadOnly Property X802_O9Rev4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O9Rev4
            End Get
        End Property
        
        Public ReadOnly Property X802_O9Rev5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O9Rev5
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzBeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzBe
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzDeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzDe
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzDkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzDk
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzElColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzEl
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzEs
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzFrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzFr
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzXiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzXi
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzIeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzIe
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzLuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzLu
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzNlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzNl
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzPtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzPt
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzSmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzSm
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzAt
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzFiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzFi
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzSeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzSe
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzCyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzCy
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzEeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzEe
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzLvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzLv
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzLtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzLt
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzMtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzMt
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzPlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzPl
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzCzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzCz
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzSkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzSk
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzSiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzSi
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzHuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzHu
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzBGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzBG
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzRO
            End Get
        End Property
        
        Public ReadOnly Property X802_O10OpzHRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O10OpzHR
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevBeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevBe
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevDeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevDe
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevDkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevDk
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevElColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevEl
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevEs
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevFrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevFr
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevXiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevXi
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevIeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevIe
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevLuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevLu
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevNlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevNl
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevPtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevPt
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevSmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevSm
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevAt
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevFiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevFi
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevSeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevSe
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevCYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevCY
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevEEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevEE
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevLVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevLV
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevLT
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevMT
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevPLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevPL
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevCZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevCZ
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevSKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevSK
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevSI
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevHUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevHU
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevBGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevBG
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevRO
            End Get
        End Property
        
        Public ReadOnly Property X802_O11RevHRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O11RevHR
            End Get
        End Property
        
        Public ReadOnly Property X802_O12Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O12Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O12Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O12Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O13Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O13Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O13Opz2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O13Opz2
            End Get
        End Property
        
        Public ReadOnly Property X802_O13Rev3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O13Rev3
            End Get
        End Property
        
        Public ReadOnly Property X802_O13Opz4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O13Opz4
            End Get
        End Property
        
        Public ReadOnly Property X802_O14Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O14Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O14Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O14Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O15Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O15Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O15Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O15Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O20Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O20Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O20Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O20Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O21Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O21Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O21Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O21Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O22Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O22Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O22Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O22Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O23Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O23Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O23Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O23Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O24Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O24Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O24Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O24Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O25Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O25Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O25Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O25Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O26Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O26Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O30Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O30Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O30Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O30Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O31Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O31Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O31Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O31Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O32Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O32Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O32Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O32Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O33Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O33Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O33Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O33Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O34Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O34Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O34Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O34Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O40Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O40Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O40Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O40Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O50Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O50Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O50Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O50Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_T1c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T1c3
            End Get
        End Property
        
        Public ReadOnly Property X802_T1c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T1c4
            End Get
        End Property
        
        Public ReadOnly Property X802_T2c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T2c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T2c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T2c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T3c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T3c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T3c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T3c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T4c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T4c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T4c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T4c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T5c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T5c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T5c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T5c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T6c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T6c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T6c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T6c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T7c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T7c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T7c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T7c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T8c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T8c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T8c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T8c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T9c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T9c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T9c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T9c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T10c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T10c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T10c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T10c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T11c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T11c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T11c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T11c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T12c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T12c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T12c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T12c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T13c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T13c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T13c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T13c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T14c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T14c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T14c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T14c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T15c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T15c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T15c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T15c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T16c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T16c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T16c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T16c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T17c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T17c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T17c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T17c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T18c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T18c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T18c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T18c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T19c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T19c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T19c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T19c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T20c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T20c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T20c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T20c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T21c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T21c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T21c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T21c2
            End Get
        End Property
        
        Public ReadOnly Property X802_T22c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T22c1
            End Get
        End Property
        
        Public ReadOnly Property X802_T22c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_T22c2
            End Get
        End Property
        
        Public ReadOnly Property X802_CampoSHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_CampoSH
            End Get
        End Property
        
        Public ReadOnly Property X802_A11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_A11
            End Get
        End Property
        
        Public ReadOnly Property X802_X2DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X2DiCui
            End Get
        End Property
        
        Public ReadOnly Property X802_O34Rev3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O34Rev3
            End Get
        End Property
        
        Public ReadOnly Property X802_L30IvaPerDaContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_L30IvaPerDaCont
            End Get
        End Property
        
        Public ReadOnly Property X802_E3ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_E3Imp
            End Get
        End Property
        
        Public ReadOnly Property X802_F4ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F4Imp
            End Get
        End Property
        
        Public ReadOnly Property X802_Filler10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Filler10
            End Get
        End Property
        
        Public ReadOnly Property X802_CalSez9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_CalSez9
            End Get
        End Property
        
        Public ReadOnly Property X802_F41c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F41c1
            End Get
        End Property
        
        Public ReadOnly Property X802_O35Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O35Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_F34c9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F34c9
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzBeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzBe
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzDeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzDe
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzDkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzDk
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzElColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzEl
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzEs
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzFrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzFr
            End Get
        End Property
        
        Public ReadOnly Property X802_Filler14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Filler14
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzIeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzIe
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzLuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzLu
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzNlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzNl
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzPtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzPt
            End Get
        End Property
        
        Public ReadOnly Property X802_Filler15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Filler15
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzAt
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzFiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzFi
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzSeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzSe
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzCyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzCy
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzEeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzEe
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzLvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzLv
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzLtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzLt
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzMtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzMt
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzPlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzPl
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzCzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzCz
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzSkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzSk
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzSiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzSi
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzHuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzHu
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzBGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzBG
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzRO
            End Get
        End Property
        
        Public ReadOnly Property X802_O16OpzHRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O16OpzHR
            End Get
        End Property
        
        Public ReadOnly Property X802_O26Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O26Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_O36Opz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O36Opz1
            End Get
        End Property
        
        Public ReadOnly Property X802_O36Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O36Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_VersAccTrasfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_VersAccTrasf
            End Get
        End Property
        
        Public ReadOnly Property X802_X4ImpArt17ter_daContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_X4ImpArt17ter_daCont
            End Get
        End Property
        
        Public ReadOnly Property X802_CalSez10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_CalSez10
            End Get
        End Property
        
        Public ReadOnly Property X802_Filler16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Filler16
            End Get
        End Property
        
        Public ReadOnly Property X802_Filler17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_Filler17
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevBeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevBe
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevDeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevDe
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevDkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevDk
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevElColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevEl
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevEs
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevFrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevFr
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevIeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevIe
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevLuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevLu
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevNlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevNl
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevPtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevPt
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevAt
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevFiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevFi
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevSeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevSe
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevCyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevCy
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevEeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevEe
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevLvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevLv
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevLtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevLt
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevMtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevMt
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevPlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevPl
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevCzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevCz
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevSkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevSk
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevSiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevSi
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevHuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevHu
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevBGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevBG
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevRO
            End Get
        End Property
        
        Public ReadOnly Property X802_O17RevHRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O17RevHR
            End Get
        End Property
        
        Public ReadOnly Property X802_O35Rev2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_O35Rev2
            End Get
        End Property
        
        Public ReadOnly Property X802_F24_StudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F24_Studi
            End Get
        End Property
        
        Public ReadOnly Property X802_F25_Studi_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F25_Studi_c1
            End Get
        End Property
        
        Public ReadOnly Property X802_F25_Studi_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F25_Studi_c2
            End Get
        End Property
        
        Public ReadOnly Property X802_F25_Studi_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F25_Studi_c3
            End Get
        End Property
        
        Public ReadOnly Property X802_F26_StudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F26_Studi
            End Get
        End Property
        
        Public ReadOnly Property X802_F27_StudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F27_Studi
            End Get
        End Property
        
        Public ReadOnly Property X802_F29c4ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX802_F29c4Man
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As X802DatRow
            Get
                Return CType(Me.Rows(index),X802DatRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X802DatDataTable = CType(MyBase.Clone,X802DatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function NewX802DatRow() As X802DatRow
            Return CType(Me.NewRow,X802DatRow)
        End Function
        
        Public Sub RemoveX802DatRow(ByVal row As X802DatRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub AddX802DatRow(ByVal row As X802DatRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X802DatRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X802DatRow)
        End Function
        
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoCampoOrg"))
            End Get
        End Property
        
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenCampoOrg"))
            End Get
        End Property
        
        Public ReadOnly Property ExtLenDec(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenDec"))
            End Get
        End Property
        
        Public ReadOnly Property ExtTipoValidita(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoValidita"))
            End Get
        End Property
        
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 6849
            End Get
        End Property
        
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As Global.System.Data.DataColumn) As String
            Get
                Return CStr(dc.ExtendedProperties("ExtDescrizioneOrg"))
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X802DatRow
        Inherits Global.System.Data.DataRow
        
        Private dtX802Dat As X802DatDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtX802Dat = CType(Me.Table,X802DatDataTable)
        End Sub
        
    End Class
    
End Class
