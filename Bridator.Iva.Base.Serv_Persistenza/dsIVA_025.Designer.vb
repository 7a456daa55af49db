Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml
Imports System.IO
Imports System.Runtime.Serialization

<Serializable()>
<Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_025
    Inherits DataSetBase

    Private dtIVA_025 As _IVA_025DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        'This section is generated code
        Dim strSchema As String
        strSchema = info.GetValue("XmlSchema", GetType(System.String))
        If strSchema IsNot Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            If ds.Tables("IVA_025") IsNot Nothing Then
                Tables.Add(New _IVA_025DataTable(ds.Tables("IVA_025")))
            End If
            Me.DataSetName = ds.DataSetName

            Me.EnforceConstraints = ds.EnforceConstraints

            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
        'This section is generated code
    End Sub

    Friend Overloads Sub InitVars()
        dtIVA_025 = CType(MyBase.Tables("IVA_025"), _IVA_025DataTable)

        If dtIVA_025 IsNot Nothing Then
            dtIVA_025.InitVars()
        End If
    End Sub

    Private Overloads Sub InitClass()
        Me.DataSetName = "dsIVA_025"
        Me.EnforceConstraints = True
        dtIVA_025 = New _IVA_025DataTable()
        MyBase.Tables.Add(dtIVA_025)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(objtype as system.Type) as DataTableBase
        Dim t As DataTable
        For Each t In MyBase.Tables
            If Object.Equals(t.GetType(), objtype) Then
                Return CType(t, DataTableBase)
            End If
        Next
        Return nothing
    End Function


    Public ReadOnly Property _IVA_025() As _IVA_025DataTable
        Get
            Return dtIVA_025
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_025 = CType(MyBase.Clone(), dsIVA_025)
        cln.InitVars()
        Return cln
    End Function
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_025DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcForzaDati As DataColumn
        Private dcCalcG2 As DataColumn
        Private dcTipoReg As DataColumn
        Private dcG2_1 As DataColumn
        Private dcG2_2Ali4 As DataColumn
        Private dcG2_2Ali10 As DataColumn
        Private dcG2_2Ali22 As DataColumn
        Private dcG2_2 As DataColumn
        Private dcG2_3 As DataColumn
        Private dcG2_4 As DataColumn
        Private dcG2_5_DiCui As DataColumn
        Private dcG2_5_DiCuiArt1 As DataColumn
        Private dcG2_5 As DataColumn
        Private dcG2_10Ali4 As DataColumn
        Private dcG2_10Ali10 As DataColumn
        Private dcG2_10Ali22 As DataColumn
        Private dcG2_11 As DataColumn
        Private dcG2_12_DiCui As DataColumn
        Private dcG2_12_DiCuiArt1 As DataColumn
        Private dcG2_12 As DataColumn
        Private dcG2_13 As DataColumn
        Private dcG2_14 As DataColumn
        Private dcG2_15 As DataColumn
        Private dcCalcG2_16 As DataColumn
        Private dcG2_16Ali4 As DataColumn
        Private dcG2_16Ali10 As DataColumn
        Private dcG2_16Ali22 As DataColumn
        Private dcG2_17 As DataColumn
        Private dcG2_18 As DataColumn
        Private dcG2_20Ali4 As DataColumn
        Private dcG2_20Ali10 As DataColumn
        Private dcG2_20Ali22 As DataColumn
        Private dcG2_21 As DataColumn
        Private dcCalcG2_22 As DataColumn
        Private dcG2_22Ali4 As DataColumn
        Private dcG2_22Ali10 As DataColumn
        Private dcG2_22Ali22 As DataColumn
        Private dcG2_23 As DataColumn
        Private dcG2_24 As DataColumn
        Private dcCalcX As DataColumn
        Private dcX1c1 As DataColumn
        Private dcX1c2 As DataColumn
        Private dcX1c3 As DataColumn
        Private dcX2c1 As DataColumn
        Private dcX2c2 As DataColumn
        Private dcX2c3 As DataColumn
        Private dcX3c1 As DataColumn
        Private dcX3c2 As DataColumn
        Private dcX3c3 As DataColumn
        Private dcX4c1 As DataColumn
        Private dcX4c2 As DataColumn
        Private dcX4c3 As DataColumn
        Private dcX5 As DataColumn
        Private dcX6 As DataColumn
        Private dcX7 As DataColumn
        Private dcX8 As DataColumn
        Private dcG2D_1 As DataColumn
        Private dcG2D_2_DiCui As DataColumn
        Private dcG2D_2_DiCuiArt1 As DataColumn
        Private dcG2D_2 As DataColumn
        Private dcG2D_3 As DataColumn
        Private dcG2D_4_4 As DataColumn
        Private dcG2D_4_10 As DataColumn
        Private dcG2D_4_22 As DataColumn
        Private dcG2D_4 As DataColumn
        Private dcG2D_5 As DataColumn
        Private dcG2D_6 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("IVA_025")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs="Iva"
        End Sub

        Friend Sub New(table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs="Iva"
        End Sub

        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcForzaDati = MyBase.Columns("ForzaDati")
            dcCalcG2 = MyBase.Columns("CalcG2")
            dcTipoReg = MyBase.Columns("TipoReg")
            dcG2_1 = MyBase.Columns("G2_1")
            dcG2_2Ali4 = MyBase.Columns("G2_2Ali4")
            dcG2_2Ali10 = MyBase.Columns("G2_2Ali10")
            dcG2_2Ali22 = MyBase.Columns("G2_2Ali22")
            dcG2_2 = MyBase.Columns("G2_2")
            dcG2_3 = MyBase.Columns("G2_3")
            dcG2_4 = MyBase.Columns("G2_4")
            dcG2_5_DiCui = MyBase.Columns("G2_5_DiCui")
            dcG2_5_DiCuiArt1 = MyBase.Columns("G2_5_DiCuiArt1")
            dcG2_5 = MyBase.Columns("G2_5")
            dcG2_10Ali4 = MyBase.Columns("G2_10Ali4")
            dcG2_10Ali10 = MyBase.Columns("G2_10Ali10")
            dcG2_10Ali22 = MyBase.Columns("G2_10Ali22")
            dcG2_11 = MyBase.Columns("G2_11")
            dcG2_12_DiCui = MyBase.Columns("G2_12_DiCui")
            dcG2_12_DiCuiArt1 = MyBase.Columns("G2_12_DiCuiArt1")
            dcG2_12 = MyBase.Columns("G2_12")
            dcG2_13 = MyBase.Columns("G2_13")
            dcG2_14 = MyBase.Columns("G2_14")
            dcG2_15 = MyBase.Columns("G2_15")
            dcCalcG2_16 = MyBase.Columns("CalcG2_16")
            dcG2_16Ali4 = MyBase.Columns("G2_16Ali4")
            dcG2_16Ali10 = MyBase.Columns("G2_16Ali10")
            dcG2_16Ali22 = MyBase.Columns("G2_16Ali22")
            dcG2_17 = MyBase.Columns("G2_17")
            dcG2_18 = MyBase.Columns("G2_18")
            dcG2_20Ali4 = MyBase.Columns("G2_20Ali4")
            dcG2_20Ali10 = MyBase.Columns("G2_20Ali10")
            dcG2_20Ali22 = MyBase.Columns("G2_20Ali22")
            dcG2_21 = MyBase.Columns("G2_21")
            dcCalcG2_22 = MyBase.Columns("CalcG2_22")
            dcG2_22Ali4 = MyBase.Columns("G2_22Ali4")
            dcG2_22Ali10 = MyBase.Columns("G2_22Ali10")
            dcG2_22Ali22 = MyBase.Columns("G2_22Ali22")
            dcG2_23 = MyBase.Columns("G2_23")
            dcG2_24 = MyBase.Columns("G2_24")
            dcCalcX = MyBase.Columns("CalcX")
            dcX1c1 = MyBase.Columns("X1c1")
            dcX1c2 = MyBase.Columns("X1c2")
            dcX1c3 = MyBase.Columns("X1c3")
            dcX2c1 = MyBase.Columns("X2c1")
            dcX2c2 = MyBase.Columns("X2c2")
            dcX2c3 = MyBase.Columns("X2c3")
            dcX3c1 = MyBase.Columns("X3c1")
            dcX3c2 = MyBase.Columns("X3c2")
            dcX3c3 = MyBase.Columns("X3c3")
            dcX4c1 = MyBase.Columns("X4c1")
            dcX4c2 = MyBase.Columns("X4c2")
            dcX4c3 = MyBase.Columns("X4c3")
            dcX5 = MyBase.Columns("X5")
            dcX6 = MyBase.Columns("X6")
            dcX7 = MyBase.Columns("X7")
            dcX8 = MyBase.Columns("X8")
            dcG2D_1 = MyBase.Columns("G2D_1")
            dcG2D_2_DiCui = MyBase.Columns("G2D_2_DiCui")
            dcG2D_2_DiCuiArt1 = MyBase.Columns("G2D_2_DiCuiArt1")
            dcG2D_2 = MyBase.Columns("G2D_2")
            dcG2D_3 = MyBase.Columns("G2D_3")
            dcG2D_4_4 = MyBase.Columns("G2D_4_4")
            dcG2D_4_10 = MyBase.Columns("G2D_4_10")
            dcG2D_4_22 = MyBase.Columns("G2D_4_22")
            dcG2D_4 = MyBase.Columns("G2D_4")
            dcG2D_5 = MyBase.Columns("G2D_5")
            dcG2D_6 = MyBase.Columns("G2D_6")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Overloads Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)

            Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 7
            dcChiaveCustom.ExtendedProperties.Add("PK", True)

            Columns.Add(dcChiaveCustom)
            dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, MappingType.Element)
            dcForzaDati.MaxLength = 1
            Columns.Add(dcForzaDati)
            dcCalcG2 = New DataColumn("CalcG2", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcCalcG2)
            dcTipoReg = New DataColumn("TipoReg", GetType(System.String), Nothing, MappingType.Element)
            dcTipoReg.MaxLength = 1
            Columns.Add(dcTipoReg)
            dcG2_1 = New DataColumn("G2_1", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_1)
            dcG2_2Ali4 = New DataColumn("G2_2Ali4", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_2Ali4)
            dcG2_2Ali10 = New DataColumn("G2_2Ali10", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_2Ali10)
            dcG2_2Ali22 = New DataColumn("G2_2Ali22", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_2Ali22)
            dcG2_2 = New DataColumn("G2_2", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_2)
            dcG2_3 = New DataColumn("G2_3", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_3)
            dcG2_4 = New DataColumn("G2_4", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_4)
            dcG2_5_DiCui = New DataColumn("G2_5_DiCui", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_5_DiCui)
            dcG2_5_DiCuiArt1 = New DataColumn("G2_5_DiCuiArt1", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_5_DiCuiArt1)
            dcG2_5 = New DataColumn("G2_5", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_5)
            dcG2_10Ali4 = New DataColumn("G2_10Ali4", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_10Ali4)
            dcG2_10Ali10 = New DataColumn("G2_10Ali10", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_10Ali10)
            dcG2_10Ali22 = New DataColumn("G2_10Ali22", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_10Ali22)
            dcG2_11 = New DataColumn("G2_11", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_11)
            dcG2_12_DiCui = New DataColumn("G2_12_DiCui", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_12_DiCui)
            dcG2_12_DiCuiArt1 = New DataColumn("G2_12_DiCuiArt1", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_12_DiCuiArt1)
            dcG2_12 = New DataColumn("G2_12", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_12)
            dcG2_13 = New DataColumn("G2_13", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_13)
            dcG2_14 = New DataColumn("G2_14", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_14)
            dcG2_15 = New DataColumn("G2_15", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_15)
            dcCalcG2_16 = New DataColumn("CalcG2_16", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcCalcG2_16)
            dcG2_16Ali4 = New DataColumn("G2_16Ali4", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_16Ali4)
            dcG2_16Ali10 = New DataColumn("G2_16Ali10", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_16Ali10)
            dcG2_16Ali22 = New DataColumn("G2_16Ali22", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_16Ali22)
            dcG2_17 = New DataColumn("G2_17", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_17)
            dcG2_18 = New DataColumn("G2_18", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_18)
            dcG2_20Ali4 = New DataColumn("G2_20Ali4", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_20Ali4)
            dcG2_20Ali10 = New DataColumn("G2_20Ali10", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_20Ali10)
            dcG2_20Ali22 = New DataColumn("G2_20Ali22", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_20Ali22)
            dcG2_21 = New DataColumn("G2_21", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_21)
            dcCalcG2_22 = New DataColumn("CalcG2_22", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcCalcG2_22)
            dcG2_22Ali4 = New DataColumn("G2_22Ali4", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_22Ali4)
            dcG2_22Ali10 = New DataColumn("G2_22Ali10", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_22Ali10)
            dcG2_22Ali22 = New DataColumn("G2_22Ali22", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_22Ali22)
            dcG2_23 = New DataColumn("G2_23", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_23)
            dcG2_24 = New DataColumn("G2_24", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2_24)
            dcCalcX = New DataColumn("CalcX", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcCalcX)
            dcX1c1 = New DataColumn("X1c1", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX1c1)
            dcX1c2 = New DataColumn("X1c2", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX1c2)
            dcX1c3 = New DataColumn("X1c3", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX1c3)
            dcX2c1 = New DataColumn("X2c1", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX2c1)
            dcX2c2 = New DataColumn("X2c2", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX2c2)
            dcX2c3 = New DataColumn("X2c3", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX2c3)
            dcX3c1 = New DataColumn("X3c1", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX3c1)
            dcX3c2 = New DataColumn("X3c2", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX3c2)
            dcX3c3 = New DataColumn("X3c3", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX3c3)
            dcX4c1 = New DataColumn("X4c1", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX4c1)
            dcX4c2 = New DataColumn("X4c2", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX4c2)
            dcX4c3 = New DataColumn("X4c3", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX4c3)
            dcX5 = New DataColumn("X5", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX5)
            dcX6 = New DataColumn("X6", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX6)
            dcX7 = New DataColumn("X7", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX7)
            dcX8 = New DataColumn("X8", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcX8)
            dcG2D_1 = New DataColumn("G2D_1", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2D_1)
            dcG2D_2_DiCui = New DataColumn("G2D_2_DiCui", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2D_2_DiCui)
            dcG2D_2_DiCuiArt1 = New DataColumn("G2D_2_DiCuiArt1", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2D_2_DiCuiArt1)
            dcG2D_2 = New DataColumn("G2D_2", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2D_2)
            dcG2D_3 = New DataColumn("G2D_3", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2D_3)
            dcG2D_4_4 = New DataColumn("G2D_4_4", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2D_4_4)
            dcG2D_4_10 = New DataColumn("G2D_4_10", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2D_4_10)
            dcG2D_4_22 = New DataColumn("G2D_4_22", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2D_4_22)
            dcG2D_4 = New DataColumn("G2D_4", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2D_4)
            dcG2D_5 = New DataColumn("G2D_5", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2D_5)
            dcG2D_6 = New DataColumn("G2D_6", GetType(System.Decimal), Nothing, MappingType.Element)
            Columns.Add(dcG2D_6)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3

            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1

            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False

            Columns.Add(dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("UqcIVA_025", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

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

        Public ReadOnly Property CalcG2Column() As DataColumn
            Get
                Return dcCalcG2
            End Get
        End Property

        Public ReadOnly Property TipoRegColumn() As DataColumn
            Get
                Return dcTipoReg
            End Get
        End Property

        Public ReadOnly Property G2_1Column() As DataColumn
            Get
                Return dcG2_1
            End Get
        End Property

        Public ReadOnly Property G2_2Ali4Column() As DataColumn
            Get
                Return dcG2_2Ali4
            End Get
        End Property

        Public ReadOnly Property G2_2Ali10Column() As DataColumn
            Get
                Return dcG2_2Ali10
            End Get
        End Property

        Public ReadOnly Property G2_2Ali22Column() As DataColumn
            Get
                Return dcG2_2Ali22
            End Get
        End Property

        Public ReadOnly Property G2_2Column() As DataColumn
            Get
                Return dcG2_2
            End Get
        End Property

        Public ReadOnly Property G2_3Column() As DataColumn
            Get
                Return dcG2_3
            End Get
        End Property

        Public ReadOnly Property G2_4Column() As DataColumn
            Get
                Return dcG2_4
            End Get
        End Property

        Public ReadOnly Property G2_5_DiCuiColumn() As DataColumn
            Get
                Return dcG2_5_DiCui
            End Get
        End Property

        Public ReadOnly Property G2_5_DiCuiArt1Column() As DataColumn
            Get
                Return dcG2_5_DiCuiArt1
            End Get
        End Property

        Public ReadOnly Property G2_5Column() As DataColumn
            Get
                Return dcG2_5
            End Get
        End Property

        Public ReadOnly Property G2_10Ali4Column() As DataColumn
            Get
                Return dcG2_10Ali4
            End Get
        End Property

        Public ReadOnly Property G2_10Ali10Column() As DataColumn
            Get
                Return dcG2_10Ali10
            End Get
        End Property

        Public ReadOnly Property G2_10Ali22Column() As DataColumn
            Get
                Return dcG2_10Ali22
            End Get
        End Property

        Public ReadOnly Property G2_11Column() As DataColumn
            Get
                Return dcG2_11
            End Get
        End Property

        Public ReadOnly Property G2_12_DiCuiColumn() As DataColumn
            Get
                Return dcG2_12_DiCui
            End Get
        End Property

        Public ReadOnly Property G2_12_DiCuiArt1Column() As DataColumn
            Get
                Return dcG2_12_DiCuiArt1
            End Get
        End Property

        Public ReadOnly Property G2_12Column() As DataColumn
            Get
                Return dcG2_12
            End Get
        End Property

        Public ReadOnly Property G2_13Column() As DataColumn
            Get
                Return dcG2_13
            End Get
        End Property

        Public ReadOnly Property G2_14Column() As DataColumn
            Get
                Return dcG2_14
            End Get
        End Property

        Public ReadOnly Property G2_15Column() As DataColumn
            Get
                Return dcG2_15
            End Get
        End Property

        Public ReadOnly Property CalcG2_16Column() As DataColumn
            Get
                Return dcCalcG2_16
            End Get
        End Property

        Public ReadOnly Property G2_16Ali4Column() As DataColumn
            Get
                Return dcG2_16Ali4
            End Get
        End Property

        Public ReadOnly Property G2_16Ali10Column() As DataColumn
            Get
                Return dcG2_16Ali10
            End Get
        End Property

        Public ReadOnly Property G2_16Ali22Column() As DataColumn
            Get
                Return dcG2_16Ali22
            End Get
        End Property

        Public ReadOnly Property G2_17Column() As DataColumn
            Get
                Return dcG2_17
            End Get
        End Property

        Public ReadOnly Property G2_18Column() As DataColumn
            Get
                Return dcG2_18
            End Get
        End Property

        Public ReadOnly Property G2_20Ali4Column() As DataColumn
            Get
                Return dcG2_20Ali4
            End Get
        End Property

        Public ReadOnly Property G2_20Ali10Column() As DataColumn
            Get
                Return dcG2_20Ali10
            End Get
        End Property

        Public ReadOnly Property G2_20Ali22Column() As DataColumn
            Get
                Return dcG2_20Ali22
            End Get
        End Property

        Public ReadOnly Property G2_21Column() As DataColumn
            Get
                Return dcG2_21
            End Get
        End Property

        Public ReadOnly Property CalcG2_22Column() As DataColumn
            Get
                Return dcCalcG2_22
            End Get
        End Property

        Public ReadOnly Property G2_22Ali4Column() As DataColumn
            Get
                Return dcG2_22Ali4
            End Get
        End Property

        Public ReadOnly Property G2_22Ali10Column() As DataColumn
            Get
                Return dcG2_22Ali10
            End Get
        End Property

        Public ReadOnly Property G2_22Ali22Column() As DataColumn
            Get
                Return dcG2_22Ali22
            End Get
        End Property

        Public ReadOnly Property G2_23Column() As DataColumn
            Get
                Return dcG2_23
            End Get
        End Property

        Public ReadOnly Property G2_24Column() As DataColumn
            Get
                Return dcG2_24
            End Get
        End Property

        Public ReadOnly Property CalcXColumn() As DataColumn
            Get
                Return dcCalcX
            End Get
        End Property

        Public ReadOnly Property X1c1Column() As DataColumn
            Get
                Return dcX1c1
            End Get
        End Property

        Public ReadOnly Property X1c2Column() As DataColumn
            Get
                Return dcX1c2
            End Get
        End Property

        Public ReadOnly Property X1c3Column() As DataColumn
            Get
                Return dcX1c3
            End Get
        End Property

        Public ReadOnly Property X2c1Column() As DataColumn
            Get
                Return dcX2c1
            End Get
        End Property

        Public ReadOnly Property X2c2Column() As DataColumn
            Get
                Return dcX2c2
            End Get
        End Property

        Public ReadOnly Property X2c3Column() As DataColumn
            Get
                Return dcX2c3
            End Get
        End Property

        Public ReadOnly Property X3c1Column() As DataColumn
            Get
                Return dcX3c1
            End Get
        End Property

        Public ReadOnly Property X3c2Column() As DataColumn
            Get
                Return dcX3c2
            End Get
        End Property

        Public ReadOnly Property X3c3Column() As DataColumn
            Get
                Return dcX3c3
            End Get
        End Property

        Public ReadOnly Property X4c1Column() As DataColumn
            Get
                Return dcX4c1
            End Get
        End Property

        Public ReadOnly Property X4c2Column() As DataColumn
            Get
                Return dcX4c2
            End Get
        End Property

        Public ReadOnly Property X4c3Column() As DataColumn
            Get
                Return dcX4c3
            End Get
        End Property

        Public ReadOnly Property X5Column() As DataColumn
            Get
                Return dcX5
            End Get
        End Property

        Public ReadOnly Property X6Column() As DataColumn
            Get
                Return dcX6
            End Get
        End Property

        Public ReadOnly Property X7Column() As DataColumn
            Get
                Return dcX7
            End Get
        End Property

        Public ReadOnly Property X8Column() As DataColumn
            Get
                Return dcX8
            End Get
        End Property

        Public ReadOnly Property G2D_1Column() As DataColumn
            Get
                Return dcG2D_1
            End Get
        End Property

        Public ReadOnly Property G2D_2_DiCuiColumn() As DataColumn
            Get
                Return dcG2D_2_DiCui
            End Get
        End Property

        Public ReadOnly Property G2D_2_DiCuiArt1Column() As DataColumn
            Get
                Return dcG2D_2_DiCuiArt1
            End Get
        End Property

        Public ReadOnly Property G2D_2Column() As DataColumn
            Get
                Return dcG2D_2
            End Get
        End Property

        Public ReadOnly Property G2D_3Column() As DataColumn
            Get
                Return dcG2D_3
            End Get
        End Property

        Public ReadOnly Property G2D_4_4Column() As DataColumn
            Get
                Return dcG2D_4_4
            End Get
        End Property

        Public ReadOnly Property G2D_4_10Column() As DataColumn
            Get
                Return dcG2D_4_10
            End Get
        End Property

        Public ReadOnly Property G2D_4_22Column() As DataColumn
            Get
                Return dcG2D_4_22
            End Get
        End Property

        Public ReadOnly Property G2D_4Column() As DataColumn
            Get
                Return dcG2D_4
            End Get
        End Property

        Public ReadOnly Property G2D_5Column() As DataColumn
            Get
                Return dcG2D_5
            End Get
        End Property

        Public ReadOnly Property G2D_6Column() As DataColumn
            Get
                Return dcG2D_6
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
                Return Me.Rows.Count
            End Get
        End Property


        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_025Row
            Get
                Return CType(Rows(index), _IVA_025Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_025DataTable = CType(MyBase.Clone(), _IVA_025DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_IVA_025Row() As _IVA_025Row
            Return CType(Me.NewRow(), _IVA_025Row)
        End Function

        Public Sub Remove_IVA_025Row(ByVal row As _IVA_025Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_IVA_025Row(ByVal row As _IVA_025Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_025Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_025Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_025Row

            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_025Row)
        End Function

    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_025Row
        Inherits DataRowBase

        Private dtIVA_025 As _IVA_025DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dtIVA_025 = CType(Me.Table, _IVA_025DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dtIVA_025.FLAGColumn), dtIVA_025.FLAGColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.FLAGColumn), value,dtIVA_025.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dtIVA_025.DatVarColumn), dtIVA_025.DatVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.DatVarColumn), value,dtIVA_025.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dtIVA_025.OraVarColumn), dtIVA_025.OraVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.OraVarColumn), value,dtIVA_025.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dtIVA_025.FlagEditColumn), dtIVA_025.FlagEditColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.FlagEditColumn), value,dtIVA_025.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dtIVA_025.ChiavePadreColumn), dtIVA_025.ChiavePadreColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.ChiavePadreColumn), value,dtIVA_025.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dtIVA_025.ChiaveCustomColumn), dtIVA_025.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.ChiaveCustomColumn), value,dtIVA_025.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaDati() As String
            Get
                Return GetFieldString(Me(dtIVA_025.ForzaDatiColumn), dtIVA_025.ForzaDatiColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.ForzaDatiColumn), value,dtIVA_025.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        Public Property CalcG2() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_025.CalcG2Column), dtIVA_025.CalcG2Column.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then
                     MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcG2 della tabella IVA_025", value.ToString))
                Else
                    SetField(Me(dtIVA_025.CalcG2Column), value,dtIVA_025.CalcG2Column.ColumnName)
                End If
            End Set
        End Property

        Public Property TipoReg() As String
            Get
                Return GetFieldString(Me(dtIVA_025.TipoRegColumn), dtIVA_025.TipoRegColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.TipoRegColumn), value,dtIVA_025.TipoRegColumn.ColumnName)
            End Set
        End Property

        Public Property G2_1() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_1Column), dtIVA_025.G2_1Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_1Column), value,dtIVA_025.G2_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_1Column), dtIVA_025.G2_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_2Ali4() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_2Ali4Column), dtIVA_025.G2_2Ali4Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_2Ali4Column), value,dtIVA_025.G2_2Ali4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_2Ali4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_2Ali4Column), dtIVA_025.G2_2Ali4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_2Ali10() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_2Ali10Column), dtIVA_025.G2_2Ali10Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_2Ali10Column), value,dtIVA_025.G2_2Ali10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_2Ali10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_2Ali10Column), dtIVA_025.G2_2Ali10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_2Ali22() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_2Ali22Column), dtIVA_025.G2_2Ali22Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_2Ali22Column), value,dtIVA_025.G2_2Ali22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_2Ali22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_2Ali22Column), dtIVA_025.G2_2Ali22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_2() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_2Column), dtIVA_025.G2_2Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_2Column), value,dtIVA_025.G2_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_2Column), dtIVA_025.G2_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_3() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_3Column), dtIVA_025.G2_3Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_3Column), value,dtIVA_025.G2_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_3Column), dtIVA_025.G2_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_4() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_4Column), dtIVA_025.G2_4Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_4Column), value,dtIVA_025.G2_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_4Column), dtIVA_025.G2_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_5_DiCui() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_5_DiCuiColumn), dtIVA_025.G2_5_DiCuiColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_5_DiCuiColumn), value,dtIVA_025.G2_5_DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_5_DiCui(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_5_DiCuiColumn), dtIVA_025.G2_5_DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_5_DiCuiArt1() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_5_DiCuiArt1Column), dtIVA_025.G2_5_DiCuiArt1Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_5_DiCuiArt1Column), value,dtIVA_025.G2_5_DiCuiArt1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_5_DiCuiArt1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_5_DiCuiArt1Column), dtIVA_025.G2_5_DiCuiArt1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_5() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_5Column), dtIVA_025.G2_5Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_5Column), value,dtIVA_025.G2_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_5Column), dtIVA_025.G2_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_10Ali4() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_10Ali4Column), dtIVA_025.G2_10Ali4Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_10Ali4Column), value,dtIVA_025.G2_10Ali4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_10Ali4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_10Ali4Column), dtIVA_025.G2_10Ali4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_10Ali10() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_10Ali10Column), dtIVA_025.G2_10Ali10Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_10Ali10Column), value,dtIVA_025.G2_10Ali10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_10Ali10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_10Ali10Column), dtIVA_025.G2_10Ali10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_10Ali22() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_10Ali22Column), dtIVA_025.G2_10Ali22Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_10Ali22Column), value,dtIVA_025.G2_10Ali22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_10Ali22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_10Ali22Column), dtIVA_025.G2_10Ali22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_11() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_11Column), dtIVA_025.G2_11Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_11Column), value,dtIVA_025.G2_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_11Column), dtIVA_025.G2_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_12_DiCui() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_12_DiCuiColumn), dtIVA_025.G2_12_DiCuiColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_12_DiCuiColumn), value,dtIVA_025.G2_12_DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_12_DiCui(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_12_DiCuiColumn), dtIVA_025.G2_12_DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_12_DiCuiArt1() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_12_DiCuiArt1Column), dtIVA_025.G2_12_DiCuiArt1Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_12_DiCuiArt1Column), value,dtIVA_025.G2_12_DiCuiArt1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_12_DiCuiArt1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_12_DiCuiArt1Column), dtIVA_025.G2_12_DiCuiArt1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_12() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_12Column), dtIVA_025.G2_12Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_12Column), value,dtIVA_025.G2_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_12Column), dtIVA_025.G2_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_13() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_13Column), dtIVA_025.G2_13Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_13Column), value,dtIVA_025.G2_13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_13Column), dtIVA_025.G2_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_14() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_14Column), dtIVA_025.G2_14Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_14Column), value,dtIVA_025.G2_14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_14Column), dtIVA_025.G2_14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_15() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_15Column), dtIVA_025.G2_15Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_15Column), value,dtIVA_025.G2_15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_15Column), dtIVA_025.G2_15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcG2_16() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_025.CalcG2_16Column), dtIVA_025.CalcG2_16Column.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then
                     MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcG2_16 della tabella IVA_025", value.ToString))
                Else
                    SetField(Me(dtIVA_025.CalcG2_16Column), value,dtIVA_025.CalcG2_16Column.ColumnName)
                End If
            End Set
        End Property

        Public Property G2_16Ali4() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_16Ali4Column), dtIVA_025.G2_16Ali4Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_16Ali4Column), value,dtIVA_025.G2_16Ali4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_16Ali4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_16Ali4Column), dtIVA_025.G2_16Ali4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_16Ali10() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_16Ali10Column), dtIVA_025.G2_16Ali10Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_16Ali10Column), value,dtIVA_025.G2_16Ali10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_16Ali10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_16Ali10Column), dtIVA_025.G2_16Ali10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_16Ali22() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_16Ali22Column), dtIVA_025.G2_16Ali22Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_16Ali22Column), value,dtIVA_025.G2_16Ali22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_16Ali22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_16Ali22Column), dtIVA_025.G2_16Ali22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_17() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_17Column), dtIVA_025.G2_17Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_17Column), value,dtIVA_025.G2_17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_17(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_17Column), dtIVA_025.G2_17Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_18() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_18Column), dtIVA_025.G2_18Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_18Column), value,dtIVA_025.G2_18Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_18(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_18Column), dtIVA_025.G2_18Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_20Ali4() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_20Ali4Column), dtIVA_025.G2_20Ali4Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_20Ali4Column), value,dtIVA_025.G2_20Ali4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_20Ali4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_20Ali4Column), dtIVA_025.G2_20Ali4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_20Ali10() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_20Ali10Column), dtIVA_025.G2_20Ali10Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_20Ali10Column), value,dtIVA_025.G2_20Ali10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_20Ali10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_20Ali10Column), dtIVA_025.G2_20Ali10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_20Ali22() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_20Ali22Column), dtIVA_025.G2_20Ali22Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_20Ali22Column), value,dtIVA_025.G2_20Ali22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_20Ali22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_20Ali22Column), dtIVA_025.G2_20Ali22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_21() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_21Column), dtIVA_025.G2_21Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_21Column), value,dtIVA_025.G2_21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_21Column), dtIVA_025.G2_21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcG2_22() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_025.CalcG2_22Column), dtIVA_025.CalcG2_22Column.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then
                     MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcG2_22 della tabella IVA_025", value.ToString))
                Else
                    SetField(Me(dtIVA_025.CalcG2_22Column), value,dtIVA_025.CalcG2_22Column.ColumnName)
                End If
            End Set
        End Property

        Public Property G2_22Ali4() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_22Ali4Column), dtIVA_025.G2_22Ali4Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_22Ali4Column), value,dtIVA_025.G2_22Ali4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_22Ali4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_22Ali4Column), dtIVA_025.G2_22Ali4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_22Ali10() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_22Ali10Column), dtIVA_025.G2_22Ali10Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_22Ali10Column), value,dtIVA_025.G2_22Ali10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_22Ali10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_22Ali10Column), dtIVA_025.G2_22Ali10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_22Ali22() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_22Ali22Column), dtIVA_025.G2_22Ali22Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_22Ali22Column), value,dtIVA_025.G2_22Ali22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_22Ali22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_22Ali22Column), dtIVA_025.G2_22Ali22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_23() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_23Column), dtIVA_025.G2_23Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_23Column), value,dtIVA_025.G2_23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_23Column), dtIVA_025.G2_23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2_24() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_24Column), dtIVA_025.G2_24Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2_24Column), value,dtIVA_025.G2_24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2_24Column), dtIVA_025.G2_24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcX() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_025.CalcXColumn), dtIVA_025.CalcXColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then
                     MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcX della tabella IVA_025", value.ToString))
                Else
                    SetField(Me(dtIVA_025.CalcXColumn), value,dtIVA_025.CalcXColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property X1c1() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X1c1Column), dtIVA_025.X1c1Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X1c1Column), value,dtIVA_025.X1c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X1c1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X1c1Column), dtIVA_025.X1c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X1c2() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X1c2Column), dtIVA_025.X1c2Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X1c2Column), value,dtIVA_025.X1c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X1c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X1c2Column), dtIVA_025.X1c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X1c3() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X1c3Column), dtIVA_025.X1c3Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X1c3Column), value,dtIVA_025.X1c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X1c3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X1c3Column), dtIVA_025.X1c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X2c1() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X2c1Column), dtIVA_025.X2c1Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X2c1Column), value,dtIVA_025.X2c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X2c1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X2c1Column), dtIVA_025.X2c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X2c2() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X2c2Column), dtIVA_025.X2c2Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X2c2Column), value,dtIVA_025.X2c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X2c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X2c2Column), dtIVA_025.X2c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X2c3() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X2c3Column), dtIVA_025.X2c3Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X2c3Column), value,dtIVA_025.X2c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X2c3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X2c3Column), dtIVA_025.X2c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X3c1() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X3c1Column), dtIVA_025.X3c1Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X3c1Column), value,dtIVA_025.X3c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X3c1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X3c1Column), dtIVA_025.X3c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X3c2() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X3c2Column), dtIVA_025.X3c2Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X3c2Column), value,dtIVA_025.X3c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X3c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X3c2Column), dtIVA_025.X3c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X3c3() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X3c3Column), dtIVA_025.X3c3Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X3c3Column), value,dtIVA_025.X3c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X3c3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X3c3Column), dtIVA_025.X3c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4c1() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X4c1Column), dtIVA_025.X4c1Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X4c1Column), value,dtIVA_025.X4c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X4c1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X4c1Column), dtIVA_025.X4c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4c2() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X4c2Column), dtIVA_025.X4c2Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X4c2Column), value,dtIVA_025.X4c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X4c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X4c2Column), dtIVA_025.X4c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4c3() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X4c3Column), dtIVA_025.X4c3Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X4c3Column), value,dtIVA_025.X4c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X4c3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X4c3Column), dtIVA_025.X4c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X5() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X5Column), dtIVA_025.X5Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X5Column), value,dtIVA_025.X5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X5Column), dtIVA_025.X5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X6() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X6Column), dtIVA_025.X6Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X6Column), value,dtIVA_025.X6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X6Column), dtIVA_025.X6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X7() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X7Column), dtIVA_025.X7Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X7Column), value,dtIVA_025.X7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X7Column), dtIVA_025.X7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X8() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X8Column), dtIVA_025.X8Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.X8Column), value,dtIVA_025.X8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.X8Column), dtIVA_025.X8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2D_1() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_1Column), dtIVA_025.G2D_1Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2D_1Column), value,dtIVA_025.G2D_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2D_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_1Column), dtIVA_025.G2D_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2D_2_DiCui() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_2_DiCuiColumn), dtIVA_025.G2D_2_DiCuiColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2D_2_DiCuiColumn), value,dtIVA_025.G2D_2_DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2D_2_DiCui(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_2_DiCuiColumn), dtIVA_025.G2D_2_DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2D_2_DiCuiArt1() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_2_DiCuiArt1Column), dtIVA_025.G2D_2_DiCuiArt1Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2D_2_DiCuiArt1Column), value,dtIVA_025.G2D_2_DiCuiArt1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2D_2_DiCuiArt1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_2_DiCuiArt1Column), dtIVA_025.G2D_2_DiCuiArt1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2D_2() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_2Column), dtIVA_025.G2D_2Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2D_2Column), value,dtIVA_025.G2D_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2D_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_2Column), dtIVA_025.G2D_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2D_3() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_3Column), dtIVA_025.G2D_3Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2D_3Column), value,dtIVA_025.G2D_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2D_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_3Column), dtIVA_025.G2D_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2D_4_4() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_4_4Column), dtIVA_025.G2D_4_4Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2D_4_4Column), value,dtIVA_025.G2D_4_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2D_4_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_4_4Column), dtIVA_025.G2D_4_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2D_4_10() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_4_10Column), dtIVA_025.G2D_4_10Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2D_4_10Column), value,dtIVA_025.G2D_4_10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2D_4_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_4_10Column), dtIVA_025.G2D_4_10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2D_4_22() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_4_22Column), dtIVA_025.G2D_4_22Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2D_4_22Column), value,dtIVA_025.G2D_4_22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2D_4_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_4_22Column), dtIVA_025.G2D_4_22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2D_4() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_4Column), dtIVA_025.G2D_4Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2D_4Column), value,dtIVA_025.G2D_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2D_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_4Column), dtIVA_025.G2D_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2D_5() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_5Column), dtIVA_025.G2D_5Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2D_5Column), value,dtIVA_025.G2D_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2D_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_5Column), dtIVA_025.G2D_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G2D_6() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_6Column), dtIVA_025.G2D_6Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.G2D_6Column), value,dtIVA_025.G2D_6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2D_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_025.G2D_6Column), dtIVA_025.G2D_6Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dtIVA_025.Sys_NumArcColumn), dtIVA_025.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.Sys_NumArcColumn), value,dtIVA_025.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dtIVA_025.Sys_IdentityColumn), dtIVA_025.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.Sys_IdentityColumn), value,dtIVA_025.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dtIVA_025.Sys_NumDicColumn), dtIVA_025.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtIVA_025.Sys_NumDicColumn), value,dtIVA_025.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class
End Class
