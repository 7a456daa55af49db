Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

<Serializable(), _
   DebuggerStepThrough()> _
Public Class dsIVA_016
    Inherits DataSetBase

    Private dtIVA_016 As _IVA_016DataTable

#Region " New Methods "
    Public Sub New()
        MyBase.New()

        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New IO.StringReader(strSchema)))
            If Not ds.Tables("IVA_016") Is Nothing Then
                Tables.Add(New _IVA_016DataTable(ds.Tables("IVA_016")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        MyBase.GetSerializationData(info, context)

    End Sub
#End Region

#Region " Table Properties "
    Friend Sub InitVars()
        dtIVA_016 = CType(Tables("IVA_016"), _IVA_016DataTable)
        If Not dtIVA_016 Is Nothing Then
            dtIVA_016.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        DataSetName = "dsIVA_016"
        EnforceConstraints = True
        dtIVA_016 = New _IVA_016DataTable
        Tables.Add(dtIVA_016)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function


    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dtb As DataTable
        For Each dtb In Tables
            If dtb.GetType Is objtype Then
                Return CType(dtb, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _IVA_016() As _IVA_016DataTable
        Get
            Return dtIVA_016
        End Get
    End Property


#End Region

    Public Overrides Function Clone() As DataSet
        Dim retValue As dsIVA_016 = CType(MyBase.Clone(), dsIVA_016)
        retValue.InitVars()
        Return retValue
    End Function

#Region "Tabella IVA_016"

    <DebuggerStepThrough()> _
    Public Class _IVA_016DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcForzaDati As DataColumn

        Private dcCalcE As DataColumn
        Private dcE1Imp As DataColumn
        Private dcE1Iva As DataColumn
        Private dcE2Imp As DataColumn
        Private dcE2Iva As DataColumn
        Private dcE3Imp As DataColumn
        Private dcE3Iva As DataColumn
        Private dcE4Imp As DataColumn
        Private dcE4Iva As DataColumn
        Private dcE5Imp As DataColumn
        Private dcE5Iva As DataColumn
        Private dcE6Imp As DataColumn
        Private dcE6Iva As DataColumn
        Private dcE7Imp As DataColumn
        Private dcE7Iva As DataColumn
        Private dcE8Imp As DataColumn
        Private dcE8Iva As DataColumn
        Private dcE9Imp As DataColumn
        Private dcE9Iva As DataColumn
        Private dcE10Imp As DataColumn
        Private dcE10Iva As DataColumn
        Private dcE11Imp As DataColumn
        Private dcE11Iva As DataColumn
        Private dcE20Ins As DataColumn
        Private dcE20Rip As DataColumn
        Private dcE20Imp As DataColumn
        Private dcE20Iva As DataColumn
        Private dcE21Imp As DataColumn
        Private dcE21Iva As DataColumn
        Private dcE22Ins As DataColumn
        Private dcE22Rip As DataColumn
        Private dcE22Imp As DataColumn
        Private dcE22Iva As DataColumn
        Private dcE23Ins As DataColumn
        Private dcE23Rip As DataColumn
        Private dcE23Imp As DataColumn
        Private dcE23Iva As DataColumn
        Private dcE24TotImpT As DataColumn
        Private dcE24TotIvaT As DataColumn
        Private dcE25 As DataColumn
        Private dcE25rip As DataColumn
        Private dcE26 As DataColumn
        Private dcCalcE30 As DataColumn
        Private dcE30 As DataColumn
        Private dcE30OpAssimilate As DataColumn
        Private dcE30Art8 As DataColumn
        Private dcE30CessIntr As DataColumn
        Private dcE30CessRSM As DataColumn
        Private dcE30BeniUsati As DataColumn
        Private dcE30Div As DataColumn
        Private dcE31 As DataColumn
        Private dcE32Ins As DataColumn
        Private dcE32Rip As DataColumn
        Private dcE32 As DataColumn
        Private dcE33 As DataColumn
        Private dcE34OpNoSogg As DataColumn
        Private dcE35 As DataColumn
        Private dcE35c2 As DataColumn
        Private dcE35c3 As DataColumn
        Private dcE35c4 As DataColumn
        Private dcE35c5 As DataColumn
        Private dcE35c6 As DataColumn
        Private dcE35c7 As DataColumn
        Private dcE35c8 As DataColumn
        Private dcE35c9 As DataColumn
        Private dcE36 As DataColumn
        Private dcE37Art32 As DataColumn
        Private dcE37Altre As DataColumn
        Private dcE37 As DataColumn
        Private dcE38 As DataColumn
        Private dcE39 As DataColumn
        Private dcE40 As DataColumn
        Private dcE50 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        Friend Sub New()
            MyBase.New("IVA_016")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"

        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"

        End Sub

        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcForzaDati = Columns("ForzaDati")
            dcCalcE = Columns("CalcE")
            dcE1Imp = Columns("E1Imp")
            dcE1Iva = Columns("E1Iva")
            dcE2Imp = Columns("E2Imp")
            dcE2Iva = Columns("E2Iva")
            dcE3Imp = Columns("E3Imp")
            dcE3Iva = Columns("E3Iva")
            dcE4Imp = Columns("E4Imp")
            dcE4Iva = Columns("E4Iva")
            dcE5Imp = Columns("E5Imp")
            dcE5Iva = Columns("E5Iva")
            dcE6Imp = Columns("E6Imp")
            dcE6Iva = Columns("E6Iva")
            dcE7Imp = Columns("E7Imp")
            dcE7Iva = Columns("E7Iva")
            dcE8Imp = Columns("E8Imp")
            dcE8Iva = Columns("E8Iva")
            dcE9Imp = Columns("E9Imp")
            dcE9Iva = Columns("E9Iva")
            dcE10Imp = Columns("E10Imp")
            dcE10Iva = Columns("E10Iva")
            dcE11Imp = Columns("E11Imp")
            dcE11Iva = Columns("E11Iva")
            dcE20Ins = Columns("E20Ins")
            dcE20Rip = Columns("E20Rip")
            dcE20Imp = Columns("E20Imp")
            dcE20Iva = Columns("E20Iva")
            dcE21Imp = Columns("E21Imp")
            dcE21Iva = Columns("E21Iva")
            dcE22Ins = Columns("E22Ins")
            dcE22Rip = Columns("E22Rip")
            dcE22Imp = Columns("E22Imp")
            dcE22Iva = Columns("E22Iva")
            dcE23Ins = Columns("E23Ins")
            dcE23Rip = Columns("E23Rip")
            dcE23Imp = Columns("E23Imp")
            dcE23Iva = Columns("E23Iva")
            dcE24TotImpT = Columns("E24TotImpT")
            dcE24TotIvaT = Columns("E24TotIvaT")
            dcE25 = Columns("E25")
            dcE25rip = Columns("E25rip")
            dcE26 = Columns("E26")
            dcCalcE30 = Columns("CalcE30")
            dcE30 = Columns("E30")
            dcE30OpAssimilate = Columns("E30OpAssimilate")
            dcE30Art8 = Columns("E30Art8")
            dcE30CessIntr = Columns("E30CessIntr")
            dcE30CessRSM = Columns("E30CessRSM")
            dcE30BeniUsati = Columns("E30BeniUsati")
            dcE30Div = Columns("E30Div")
            dcE31 = Columns("E31")
            dcE32Ins = Columns("E32Ins")
            dcE32Rip = Columns("E32Rip")
            dcE32 = Columns("E32")
            dcE33 = Columns("E33")
            dcE34OpNoSogg = Columns("E34OpNoSogg")
            dcE35 = Columns("E35")
            dcE35c2 = Columns("E35c2")
            dcE35c3 = Columns("E35c3")
            dcE35c4 = Columns("E35c4")
            dcE35c5 = Columns("E35c5")
            dcE35c6 = Columns("E35c6")
            dcE35c7 = Columns("E35c7")
            dcE35c8 = Columns("E35c8")
            dcE35c9 = Columns("E35c9")
            dcE36 = Columns("E36")
            dcE37Art32 = Columns("E37Art32")
            dcE37Altre = Columns("E37Altre")
            dcE37 = Columns("E37")
            dcE38 = Columns("E38")
            dcE39 = Columns("E39")
            dcE40 = Columns("E40")
            dcE50 = Columns("E50")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 7
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            dcForzaDati = New DataColumn("ForzaDati", GetType(String), Nothing, MappingType.Element)
            dcForzaDati.MaxLength = 1
            Columns.Add(dcForzaDati)

            dcCalcE = New DataColumn("CalcE", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalcE)

            dcE1Imp = New DataColumn("E1Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE1Imp)

            dcE1Iva = New DataColumn("E1Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE1Iva)

            dcE2Imp = New DataColumn("E2Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE2Imp)

            dcE2Iva = New DataColumn("E2Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE2Iva)

            dcE3Imp = New DataColumn("E3Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE3Imp)

            dcE3Iva = New DataColumn("E3Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE3Iva)

            dcE4Imp = New DataColumn("E4Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE4Imp)

            dcE4Iva = New DataColumn("E4Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE4Iva)

            dcE5Imp = New DataColumn("E5Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE5Imp)

            dcE5Iva = New DataColumn("E5Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE5Iva)

            dcE6Imp = New DataColumn("E6Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE6Imp)

            dcE6Iva = New DataColumn("E6Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE6Iva)

            dcE7Imp = New DataColumn("E7Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE7Imp)

            dcE7Iva = New DataColumn("E7Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE7Iva)

            dcE8Imp = New DataColumn("E8Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE8Imp)

            dcE8Iva = New DataColumn("E8Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE8Iva)

            dcE9Imp = New DataColumn("E9Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE9Imp)

            dcE9Iva = New DataColumn("E9Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE9Iva)

            dcE10Imp = New DataColumn("E10Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE10Imp)

            dcE10Iva = New DataColumn("E10Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE10Iva)

            dcE11Imp = New DataColumn("E11Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE11Imp)

            dcE11Iva = New DataColumn("E11Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE11Iva)

            dcE20Ins = New DataColumn("E20Ins", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE20Ins)

            dcE20Rip = New DataColumn("E20Rip", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE20Rip)

            dcE20Imp = New DataColumn("E20Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE20Imp)

            dcE20Iva = New DataColumn("E20Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE20Iva)

            dcE21Imp = New DataColumn("E21Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE21Imp)

            dcE21Iva = New DataColumn("E21Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE21Iva)

            dcE22Ins = New DataColumn("E22Ins", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE22Ins)

            dcE22Rip = New DataColumn("E22Rip", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE22Rip)

            dcE22Imp = New DataColumn("E22Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE22Imp)

            dcE22Iva = New DataColumn("E22Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE22Iva)

            dcE23Ins = New DataColumn("E23Ins", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE23Ins)

            dcE23Rip = New DataColumn("E23Rip", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE23Rip)

            dcE23Imp = New DataColumn("E23Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE23Imp)

            dcE23Iva = New DataColumn("E23Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE23Iva)

            dcE24TotImpT = New DataColumn("E24TotImpT", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE24TotImpT)

            dcE24TotIvaT = New DataColumn("E24TotIvaT", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE24TotIvaT)

            dcE25 = New DataColumn("E25", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE25)

            dcE25rip = New DataColumn("E25rip", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE25rip)

            dcE26 = New DataColumn("E26", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE26)

            dcCalcE30 = New DataColumn("CalcE30", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalcE30)

            dcE30 = New DataColumn("E30", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE30)

            dcE30OpAssimilate = New DataColumn("E30OpAssimilate", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE30OpAssimilate)

            dcE30Art8 = New DataColumn("E30Art8", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE30Art8)

            dcE30CessIntr = New DataColumn("E30CessIntr", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE30CessIntr)

            dcE30CessRSM = New DataColumn("E30CessRSM", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE30CessRSM)

            dcE30BeniUsati = New DataColumn("E30BeniUsati", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE30BeniUsati)

            dcE30Div = New DataColumn("E30Div", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE30Div)

            dcE31 = New DataColumn("E31", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE31)

            dcE32Ins = New DataColumn("E32Ins", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE32Ins)

            dcE32Rip = New DataColumn("E32Rip", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE32Rip)

            dcE32 = New DataColumn("E32", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE32)

            dcE33 = New DataColumn("E33", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE33)

            dcE34OpNoSogg = New DataColumn("E34OpNoSogg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE34OpNoSogg)

            dcE35 = New DataColumn("E35", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE35)

            dcE35c2 = New DataColumn("E35c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE35c2)

            dcE35c3 = New DataColumn("E35c3", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE35c3)

            dcE35c4 = New DataColumn("E35c4", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE35c4)

            dcE35c5 = New DataColumn("E35c5", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE35c5)

            dcE35c6 = New DataColumn("E35c6", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE35c6)

            dcE35c7 = New DataColumn("E35c7", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE35c7)

            dcE35c8 = New DataColumn("E35c8", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE35c8)

            dcE35c9 = New DataColumn("E35c9", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE35c9)

            dcE36 = New DataColumn("E36", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE36)

            dcE37Art32 = New DataColumn("E37Art32", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE37Art32)

            dcE37Altre = New DataColumn("E37Altre", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE37Altre)

            dcE37 = New DataColumn("E37", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE37)

            dcE38 = New DataColumn("E38", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE38)

            dcE39 = New DataColumn("E39", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE39)

            dcE40 = New DataColumn("E40", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE40)

            dcE50 = New DataColumn("E50", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcE50)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            Constraints.Add(New UniqueConstraint("UqcIVA_016", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property

        Public ReadOnly Property CalcEColumn() As DataColumn
            Get
                Return dcCalcE
            End Get
        End Property

        Public ReadOnly Property E1ImpColumn() As DataColumn
            Get
                Return dcE1Imp
            End Get
        End Property

        Public ReadOnly Property E1IvaColumn() As DataColumn
            Get
                Return dcE1Iva
            End Get
        End Property

        Public ReadOnly Property E2ImpColumn() As DataColumn
            Get
                Return dcE2Imp
            End Get
        End Property

        Public ReadOnly Property E2IvaColumn() As DataColumn
            Get
                Return dcE2Iva
            End Get
        End Property

        Public ReadOnly Property E3ImpColumn() As DataColumn
            Get
                Return dcE3Imp
            End Get
        End Property

        Public ReadOnly Property E3IvaColumn() As DataColumn
            Get
                Return dcE3Iva
            End Get
        End Property

        Public ReadOnly Property E4ImpColumn() As DataColumn
            Get
                Return dcE4Imp
            End Get
        End Property

        Public ReadOnly Property E4IvaColumn() As DataColumn
            Get
                Return dcE4Iva
            End Get
        End Property

        Public ReadOnly Property E5ImpColumn() As DataColumn
            Get
                Return dcE5Imp
            End Get
        End Property

        Public ReadOnly Property E5IvaColumn() As DataColumn
            Get
                Return dcE5Iva
            End Get
        End Property

        Public ReadOnly Property E6ImpColumn() As DataColumn
            Get
                Return dcE6Imp
            End Get
        End Property

        Public ReadOnly Property E6IvaColumn() As DataColumn
            Get
                Return dcE6Iva
            End Get
        End Property

        Public ReadOnly Property E7ImpColumn() As DataColumn
            Get
                Return dcE7Imp
            End Get
        End Property

        Public ReadOnly Property E7IvaColumn() As DataColumn
            Get
                Return dcE7Iva
            End Get
        End Property

        Public ReadOnly Property E8ImpColumn() As DataColumn
            Get
                Return dcE8Imp
            End Get
        End Property

        Public ReadOnly Property E8IvaColumn() As DataColumn
            Get
                Return dcE8Iva
            End Get
        End Property

        Public ReadOnly Property E9ImpColumn() As DataColumn
            Get
                Return dcE9Imp
            End Get
        End Property

        Public ReadOnly Property E9IvaColumn() As DataColumn
            Get
                Return dcE9Iva
            End Get
        End Property

        Public ReadOnly Property E10ImpColumn() As DataColumn
            Get
                Return dcE10Imp
            End Get
        End Property

        Public ReadOnly Property E10IvaColumn() As DataColumn
            Get
                Return dcE10Iva
            End Get
        End Property

        Public ReadOnly Property E11ImpColumn() As DataColumn
            Get
                Return dcE11Imp
            End Get
        End Property

        Public ReadOnly Property E11IvaColumn() As DataColumn
            Get
                Return dcE11Iva
            End Get
        End Property

        Public ReadOnly Property E20InsColumn() As DataColumn
            Get
                Return dcE20Ins
            End Get
        End Property

        Public ReadOnly Property E20RipColumn() As DataColumn
            Get
                Return dcE20Rip
            End Get
        End Property

        Public ReadOnly Property E20ImpColumn() As DataColumn
            Get
                Return dcE20Imp
            End Get
        End Property

        Public ReadOnly Property E20IvaColumn() As DataColumn
            Get
                Return dcE20Iva
            End Get
        End Property

        Public ReadOnly Property E21ImpColumn() As DataColumn
            Get
                Return dcE21Imp
            End Get
        End Property

        Public ReadOnly Property E21IvaColumn() As DataColumn
            Get
                Return dcE21Iva
            End Get
        End Property

        Public ReadOnly Property E22InsColumn() As DataColumn
            Get
                Return dcE22Ins
            End Get
        End Property

        Public ReadOnly Property E22RipColumn() As DataColumn
            Get
                Return dcE22Rip
            End Get
        End Property

        Public ReadOnly Property E22ImpColumn() As DataColumn
            Get
                Return dcE22Imp
            End Get
        End Property

        Public ReadOnly Property E22IvaColumn() As DataColumn
            Get
                Return dcE22Iva
            End Get
        End Property

        Public ReadOnly Property E23InsColumn() As DataColumn
            Get
                Return dcE23Ins
            End Get
        End Property

        Public ReadOnly Property E23RipColumn() As DataColumn
            Get
                Return dcE23Rip
            End Get
        End Property

        Public ReadOnly Property E23ImpColumn() As DataColumn
            Get
                Return dcE23Imp
            End Get
        End Property

        Public ReadOnly Property E23IvaColumn() As DataColumn
            Get
                Return dcE23Iva
            End Get
        End Property

        Public ReadOnly Property E24TotImpTColumn() As DataColumn
            Get
                Return dcE24TotImpT
            End Get
        End Property

        Public ReadOnly Property E24TotIvaTColumn() As DataColumn
            Get
                Return dcE24TotIvaT
            End Get
        End Property

        Public ReadOnly Property E25Column() As DataColumn
            Get
                Return dcE25
            End Get
        End Property

        Public ReadOnly Property E25ripColumn() As DataColumn
            Get
                Return dcE25rip
            End Get
        End Property

        Public ReadOnly Property E26Column() As DataColumn
            Get
                Return dcE26
            End Get
        End Property

        Public ReadOnly Property CalcE30Column() As DataColumn
            Get
                Return dcCalcE30
            End Get
        End Property

        Public ReadOnly Property E30Column() As DataColumn
            Get
                Return dcE30
            End Get
        End Property

        Public ReadOnly Property E30OpAssimilateColumn() As DataColumn
            Get
                Return dcE30OpAssimilate
            End Get
        End Property

        Public ReadOnly Property E30Art8Column() As DataColumn
            Get
                Return dcE30Art8
            End Get
        End Property

        Public ReadOnly Property E30CessIntrColumn() As DataColumn
            Get
                Return dcE30CessIntr
            End Get
        End Property

        Public ReadOnly Property E30CessRSMColumn() As DataColumn
            Get
                Return dcE30CessRSM
            End Get
        End Property

        Public ReadOnly Property E30BeniUsatiColumn() As DataColumn
            Get
                Return dcE30BeniUsati
            End Get
        End Property

        Public ReadOnly Property E30DivColumn() As DataColumn
            Get
                Return dcE30Div
            End Get
        End Property

        Public ReadOnly Property E31Column() As DataColumn
            Get
                Return dcE31
            End Get
        End Property

        Public ReadOnly Property E32InsColumn() As DataColumn
            Get
                Return dcE32Ins
            End Get
        End Property

        Public ReadOnly Property E32RipColumn() As DataColumn
            Get
                Return dcE32Rip
            End Get
        End Property

        Public ReadOnly Property E32Column() As DataColumn
            Get
                Return dcE32
            End Get
        End Property

        Public ReadOnly Property E33Column() As DataColumn
            Get
                Return dcE33
            End Get
        End Property

        Public ReadOnly Property E34OpNoSoggColumn() As DataColumn
            Get
                Return dcE34OpNoSogg
            End Get
        End Property

        Public ReadOnly Property E35Column() As DataColumn
            Get
                Return dcE35
            End Get
        End Property

        Public ReadOnly Property E35c2Column() As DataColumn
            Get
                Return dcE35c2
            End Get
        End Property

        Public ReadOnly Property E35c3Column() As DataColumn
            Get
                Return dcE35c3
            End Get
        End Property

        Public ReadOnly Property E35c4Column() As DataColumn
            Get
                Return dcE35c4
            End Get
        End Property

        Public ReadOnly Property E35c5Column() As DataColumn
            Get
                Return dcE35c5
            End Get
        End Property

        Public ReadOnly Property E35c6Column() As DataColumn
            Get
                Return dcE35c6
            End Get
        End Property

        Public ReadOnly Property E35c7Column() As DataColumn
            Get
                Return dcE35c7
            End Get
        End Property

        Public ReadOnly Property E35c8Column() As DataColumn
            Get
                Return dcE35c8
            End Get
        End Property

        Public ReadOnly Property E35c9Column() As DataColumn
            Get
                Return dcE35c9
            End Get
        End Property

        Public ReadOnly Property E36Column() As DataColumn
            Get
                Return dcE36
            End Get
        End Property

        Public ReadOnly Property E37Art32Column() As DataColumn
            Get
                Return dcE37Art32
            End Get
        End Property

        Public ReadOnly Property E37AltreColumn() As DataColumn
            Get
                Return dcE37Altre
            End Get
        End Property

        Public ReadOnly Property E37Column() As DataColumn
            Get
                Return dcE37
            End Get
        End Property

        Public ReadOnly Property E38Column() As DataColumn
            Get
                Return dcE38
            End Get
        End Property

        Public ReadOnly Property E39Column() As DataColumn
            Get
                Return dcE39
            End Get
        End Property

        Public ReadOnly Property E40Column() As DataColumn
            Get
                Return dcE40
            End Get
        End Property

        Public ReadOnly Property E50Column() As DataColumn
            Get
                Return dcE50
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_016Row
            Get
                Return CType(Rows(index), _IVA_016Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim retValue As _IVA_016DataTable = CType(MyBase.Clone(), _IVA_016DataTable)
            retValue.InitVars()
            Return retValue
        End Function

        Public Function New_IVA_016Row() As _IVA_016Row
            Return CType(NewRow(), _IVA_016Row)
        End Function

        Public Sub Remove_IVA_016Row(ByVal row As _IVA_016Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_IVA_016Row(ByVal row As _IVA_016Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_016Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_016Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_016Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_016Row)
        End Function
    End Class

    <DebuggerStepThrough()> _
    Public Class _IVA_016Row
        Inherits DataRowBase

        Private dtIVA_016 As _IVA_016DataTable


        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_016 = CType(Me.Table, _IVA_016DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dtIVA_016.FLAGColumn), dtIVA_016.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_016.FLAGColumn), Value, dtIVA_016.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dtIVA_016.DatVarColumn), dtIVA_016.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_016.DatVarColumn), Value, dtIVA_016.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dtIVA_016.OraVarColumn), dtIVA_016.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_016.OraVarColumn), Value, dtIVA_016.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dtIVA_016.FlagEditColumn), dtIVA_016.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_016.FlagEditColumn), Value, dtIVA_016.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dtIVA_016.ChiavePadreColumn), dtIVA_016.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_016.ChiavePadreColumn), Value, dtIVA_016.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dtIVA_016.ChiaveCustomColumn), dtIVA_016.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_016.ChiaveCustomColumn), Value, dtIVA_016.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaDati() As String
            Get
                Return GetFieldString(Me(dtIVA_016.ForzaDatiColumn), dtIVA_016.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_016.ForzaDatiColumn), Value, dtIVA_016.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        Public Property CalcE() As Short
            Get
                Return GetFieldShort(Me(dtIVA_016.CalcEColumn), dtIVA_016.CalcEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcE della tabella IVA_016", Value.ToString))
                Else
                    SetField(Me(dtIVA_016.CalcEColumn), Value, dtIVA_016.CalcEColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property E1Imp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E1ImpColumn), dtIVA_016.E1ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E1ImpColumn), Value, dtIVA_016.E1ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E1Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E1ImpColumn), dtIVA_016.E1ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E1Iva() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E1IvaColumn), dtIVA_016.E1IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E1IvaColumn), Value, dtIVA_016.E1IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E1Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E1IvaColumn), dtIVA_016.E1IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E2Imp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E2ImpColumn), dtIVA_016.E2ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E2ImpColumn), Value, dtIVA_016.E2ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E2Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E2ImpColumn), dtIVA_016.E2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E2Iva() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E2IvaColumn), dtIVA_016.E2IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E2IvaColumn), Value, dtIVA_016.E2IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E2Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E2IvaColumn), dtIVA_016.E2IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E3Imp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E3ImpColumn), dtIVA_016.E3ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E3ImpColumn), Value, dtIVA_016.E3ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E3Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E3ImpColumn), dtIVA_016.E3ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E3Iva() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E3IvaColumn), dtIVA_016.E3IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E3IvaColumn), Value, dtIVA_016.E3IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E3Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E3IvaColumn), dtIVA_016.E3IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E4Imp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E4ImpColumn), dtIVA_016.E4ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E4ImpColumn), Value, dtIVA_016.E4ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E4Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E4ImpColumn), dtIVA_016.E4ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E4Iva() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E4IvaColumn), dtIVA_016.E4IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E4IvaColumn), Value, dtIVA_016.E4IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E4Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E4IvaColumn), dtIVA_016.E4IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E5Imp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E5ImpColumn), dtIVA_016.E5ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E5ImpColumn), Value, dtIVA_016.E5ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E5Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E5ImpColumn), dtIVA_016.E5ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E5Iva() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E5IvaColumn), dtIVA_016.E5IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E5IvaColumn), Value, dtIVA_016.E5IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E5Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E5IvaColumn), dtIVA_016.E5IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E6Imp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E6ImpColumn), dtIVA_016.E6ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E6ImpColumn), Value, dtIVA_016.E6ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E6Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E6ImpColumn), dtIVA_016.E6ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E6Iva() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E6IvaColumn), dtIVA_016.E6IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E6IvaColumn), Value, dtIVA_016.E6IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E6Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E6IvaColumn), dtIVA_016.E6IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E7Imp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E7ImpColumn), dtIVA_016.E7ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E7ImpColumn), Value, dtIVA_016.E7ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E7Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E7ImpColumn), dtIVA_016.E7ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E7Iva() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E7IvaColumn), dtIVA_016.E7IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E7IvaColumn), Value, dtIVA_016.E7IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E7Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E7IvaColumn), dtIVA_016.E7IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E8Imp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E8ImpColumn), dtIVA_016.E8ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E8ImpColumn), Value, dtIVA_016.E8ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E8Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E8ImpColumn), dtIVA_016.E8ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E8Iva() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E8IvaColumn), dtIVA_016.E8IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E8IvaColumn), Value, dtIVA_016.E8IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E8Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E8IvaColumn), dtIVA_016.E8IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E9Imp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E9ImpColumn), dtIVA_016.E9ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E9ImpColumn), Value, dtIVA_016.E9ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E9Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E9ImpColumn), dtIVA_016.E9ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E9Iva() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E9IvaColumn), dtIVA_016.E9IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E9IvaColumn), Value, dtIVA_016.E9IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E9Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E9IvaColumn), dtIVA_016.E9IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E10Imp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E10ImpColumn), dtIVA_016.E10ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E10ImpColumn), Value, dtIVA_016.E10ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E10Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E10ImpColumn), dtIVA_016.E10ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E10Iva() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E10IvaColumn), dtIVA_016.E10IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E10IvaColumn), Value, dtIVA_016.E10IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E10Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E10IvaColumn), dtIVA_016.E10IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E11Imp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E11ImpColumn), dtIVA_016.E11ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E11ImpColumn), Value, dtIVA_016.E11ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E11Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E11ImpColumn), dtIVA_016.E11ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E11Iva() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E11IvaColumn), dtIVA_016.E11IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E11IvaColumn), Value, dtIVA_016.E11IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E11Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E11IvaColumn), dtIVA_016.E11IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E20Ins() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E20InsColumn), dtIVA_016.E20InsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E20InsColumn), Value, dtIVA_016.E20InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E20Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E20InsColumn), dtIVA_016.E20InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E20Rip() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E20RipColumn), dtIVA_016.E20RipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E20RipColumn), Value, dtIVA_016.E20RipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E20Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E20RipColumn), dtIVA_016.E20RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E20Imp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E20ImpColumn), dtIVA_016.E20ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E20ImpColumn), Value, dtIVA_016.E20ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E20Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E20ImpColumn), dtIVA_016.E20ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E20Iva() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E20IvaColumn), dtIVA_016.E20IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E20IvaColumn), Value, dtIVA_016.E20IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E20Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E20IvaColumn), dtIVA_016.E20IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E21Imp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E21ImpColumn), dtIVA_016.E21ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E21ImpColumn), Value, dtIVA_016.E21ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E21Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E21ImpColumn), dtIVA_016.E21ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E21Iva() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E21IvaColumn), dtIVA_016.E21IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E21IvaColumn), Value, dtIVA_016.E21IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E21Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E21IvaColumn), dtIVA_016.E21IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E22Ins() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E22InsColumn), dtIVA_016.E22InsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E22InsColumn), Value, dtIVA_016.E22InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E22Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E22InsColumn), dtIVA_016.E22InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E22Rip() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E22RipColumn), dtIVA_016.E22RipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E22RipColumn), Value, dtIVA_016.E22RipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E22Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E22RipColumn), dtIVA_016.E22RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E22Imp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E22ImpColumn), dtIVA_016.E22ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E22ImpColumn), Value, dtIVA_016.E22ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E22Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E22ImpColumn), dtIVA_016.E22ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E22Iva() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E22IvaColumn), dtIVA_016.E22IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E22IvaColumn), Value, dtIVA_016.E22IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E22Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E22IvaColumn), dtIVA_016.E22IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E23Ins() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E23InsColumn), dtIVA_016.E23InsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E23InsColumn), Value, dtIVA_016.E23InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E23Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E23InsColumn), dtIVA_016.E23InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E23Rip() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E23RipColumn), dtIVA_016.E23RipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E23RipColumn), Value, dtIVA_016.E23RipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E23Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E23RipColumn), dtIVA_016.E23RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E23Imp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E23ImpColumn), dtIVA_016.E23ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E23ImpColumn), Value, dtIVA_016.E23ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E23Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E23ImpColumn), dtIVA_016.E23ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E23Iva() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E23IvaColumn), dtIVA_016.E23IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E23IvaColumn), Value, dtIVA_016.E23IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E23Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E23IvaColumn), dtIVA_016.E23IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E24TotImpT() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E24TotImpTColumn), dtIVA_016.E24TotImpTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E24TotImpTColumn), Value, dtIVA_016.E24TotImpTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E24TotImpT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E24TotImpTColumn), dtIVA_016.E24TotImpTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E24TotIvaT() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E24TotIvaTColumn), dtIVA_016.E24TotIvaTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E24TotIvaTColumn), Value, dtIVA_016.E24TotIvaTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E24TotIvaT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E24TotIvaTColumn), dtIVA_016.E24TotIvaTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E25() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E25Column), dtIVA_016.E25Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E25Column), Value, dtIVA_016.E25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E25(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E25Column), dtIVA_016.E25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E25rip() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E25ripColumn), dtIVA_016.E25ripColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E25ripColumn), Value, dtIVA_016.E25ripColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E25rip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E25ripColumn), dtIVA_016.E25ripColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E26() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E26Column), dtIVA_016.E26Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E26Column), Value, dtIVA_016.E26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E26(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E26Column), dtIVA_016.E26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcE30() As Short
            Get
                Return GetFieldShort(Me(dtIVA_016.CalcE30Column), dtIVA_016.CalcE30Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_016.CalcE30Column), Value, dtIVA_016.CalcE30Column.ColumnName)
            End Set
        End Property

        Public Property E30() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E30Column), dtIVA_016.E30Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E30Column), Value, dtIVA_016.E30Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E30(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E30Column), dtIVA_016.E30Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E30OpAssimilate() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E30OpAssimilateColumn), dtIVA_016.E30OpAssimilateColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E30OpAssimilateColumn), Value, dtIVA_016.E30OpAssimilateColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E30OpAssimilate(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E30OpAssimilateColumn), dtIVA_016.E30OpAssimilateColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E30Art8() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E30Art8Column), dtIVA_016.E30Art8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E30Art8Column), Value, dtIVA_016.E30Art8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E30Art8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E30Art8Column), dtIVA_016.E30Art8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E30CessIntr() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E30CessIntrColumn), dtIVA_016.E30CessIntrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E30CessIntrColumn), Value, dtIVA_016.E30CessIntrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E30CessIntr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E30CessIntrColumn), dtIVA_016.E30CessIntrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E30CessRSM() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E30CessRSMColumn), dtIVA_016.E30CessRSMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E30CessRSMColumn), Value, dtIVA_016.E30CessRSMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E30CessRSM(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E30CessRSMColumn), dtIVA_016.E30CessRSMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E30BeniUsati() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E30BeniUsatiColumn), dtIVA_016.E30BeniUsatiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E30BeniUsatiColumn), Value, dtIVA_016.E30BeniUsatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E30BeniUsati(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E30BeniUsatiColumn), dtIVA_016.E30BeniUsatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E30Div() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E30DivColumn), dtIVA_016.E30DivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E30DivColumn), Value, dtIVA_016.E30DivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E30Div(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E30DivColumn), dtIVA_016.E30DivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E31() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E31Column), dtIVA_016.E31Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E31Column), Value, dtIVA_016.E31Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E31(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E31Column), dtIVA_016.E31Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E32Ins() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E32InsColumn), dtIVA_016.E32InsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E32InsColumn), Value, dtIVA_016.E32InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E32Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E32InsColumn), dtIVA_016.E32InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E32Rip() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E32RipColumn), dtIVA_016.E32RipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E32RipColumn), Value, dtIVA_016.E32RipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E32Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E32RipColumn), dtIVA_016.E32RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E32() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E32Column), dtIVA_016.E32Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E32Column), Value, dtIVA_016.E32Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E32(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E32Column), dtIVA_016.E32Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E33() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E33Column), dtIVA_016.E33Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E33Column), Value, dtIVA_016.E33Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E33(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E33Column), dtIVA_016.E33Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E34OpNoSogg() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E34OpNoSoggColumn), dtIVA_016.E34OpNoSoggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E34OpNoSoggColumn), Value, dtIVA_016.E34OpNoSoggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E34OpNoSogg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E34OpNoSoggColumn), dtIVA_016.E34OpNoSoggColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E35() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35Column), dtIVA_016.E35Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E35Column), Value, dtIVA_016.E35Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E35(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35Column), dtIVA_016.E35Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E35c2() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c2Column), dtIVA_016.E35c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E35c2Column), Value, dtIVA_016.E35c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E35c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c2Column), dtIVA_016.E35c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E35c3() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c3Column), dtIVA_016.E35c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E35c3Column), Value, dtIVA_016.E35c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E35c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c3Column), dtIVA_016.E35c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E35c4() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c4Column), dtIVA_016.E35c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E35c4Column), Value, dtIVA_016.E35c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E35c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c4Column), dtIVA_016.E35c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E35c5() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c5Column), dtIVA_016.E35c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E35c5Column), Value, dtIVA_016.E35c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E35c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c5Column), dtIVA_016.E35c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E35c6() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c6Column), dtIVA_016.E35c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E35c6Column), Value, dtIVA_016.E35c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E35c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c6Column), dtIVA_016.E35c6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E35c7() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c7Column), dtIVA_016.E35c7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E35c7Column), Value, dtIVA_016.E35c7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E35c7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c7Column), dtIVA_016.E35c7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E35c8() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c8Column), dtIVA_016.E35c8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E35c8Column), Value, dtIVA_016.E35c8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E35c8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c8Column), dtIVA_016.E35c8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E35c9() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c9Column), dtIVA_016.E35c9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E35c9Column), Value, dtIVA_016.E35c9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E35c9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E35c9Column), dtIVA_016.E35c9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E36() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E36Column), dtIVA_016.E36Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E36Column), Value, dtIVA_016.E36Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E36(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E36Column), dtIVA_016.E36Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E37Art32() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E37Art32Column), dtIVA_016.E37Art32Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E37Art32Column), Value, dtIVA_016.E37Art32Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E37Art32(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E37Art32Column), dtIVA_016.E37Art32Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E37Altre() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E37AltreColumn), dtIVA_016.E37AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E37AltreColumn), Value, dtIVA_016.E37AltreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E37Altre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E37AltreColumn), dtIVA_016.E37AltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E37() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E37Column), dtIVA_016.E37Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E37Column), Value, dtIVA_016.E37Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E37(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E37Column), dtIVA_016.E37Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E38() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E38Column), dtIVA_016.E38Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E38Column), Value, dtIVA_016.E38Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E38(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E38Column), dtIVA_016.E38Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E39() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E39Column), dtIVA_016.E39Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E39Column), Value, dtIVA_016.E39Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E39(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E39Column), dtIVA_016.E39Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E40() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E40Column), dtIVA_016.E40Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E40Column), Value, dtIVA_016.E40Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E40(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E40Column), dtIVA_016.E40Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E50() As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E50Column), dtIVA_016.E50Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_016.E50Column), Value, dtIVA_016.E50Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E50(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_016.E50Column), dtIVA_016.E50Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dtIVA_016.Sys_NumArcColumn), dtIVA_016.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_016.Sys_NumArcColumn), Value, dtIVA_016.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dtIVA_016.Sys_IdentityColumn), dtIVA_016.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dtIVA_016.Sys_IdentityColumn), Value, dtIVA_016.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dtIVA_016.Sys_NumDicColumn), dtIVA_016.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dtIVA_016.Sys_NumDicColumn), Value, dtIVA_016.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
