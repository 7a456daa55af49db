' Defines a typed DataSet holding a single table, IVA_053, along with its typed table and row
' classes. On normal construction, InitClass builds the table with its columns and a five-column
' primary key. On deserialization, the layout is instead rebuilt from the serialized XML schema,
' and InitVars then rebinds the cached table and column fields. Rows are created through
' New_IVA_053Row, which goes through NewRowFromBuilder, and are read and written through typed row
' properties. Those properties pass each cell value and column name to helpers inherited from
' DataRowBase. Whenever the table or its columns are replaced, InitVars must run again, or the
' cached fields point at objects no longer in the collections.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml
Imports System.IO

''' <summary>
''' Typed DataSet whose only table is reached through the _IVA_053 property. Clone and the
''' deserializing constructor both end by calling InitVars, so the cached table field matches what
''' Tables actually holds.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class dsIVA_053
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the IVA_053 table in Tables. InitClass sets it and InitVars refreshes
    ''' it. It is Nothing when a deserialized schema lacks that table.
    ''' </summary>
    Private dtIVA_053 As _IVA_053DataTable

    ''' <summary>
    ''' Builds an empty DataSet with its table already created and added, so _IVA_053 is usable at
    ''' once.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserializing constructor. When an "XmlSchema" entry is present, the table layout comes from
    ''' that schema instead of from InitClass.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' Without a schema, the instance falls back to the same layout a new instance gets.
        If Not (schema Is Nothing) Then
            ' A scratch DataSet parses the schema text. Its table and settings are then copied
            ' into this instance.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(schema)))
            ' The _IVA_053DataTable(DataTable) constructor copies only the table name, not the
            ' columns. The columns arrive later through the Merge below.
            If Not (ds.Tables("IVA_053") Is Nothing) Then
                MyBase.Tables.Add(New _IVA_053DataTable(ds.Tables("IVA_053")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create the columns the schema describes inside
            ' the typed table that was just added. The False argument means changes are not
            ' preserved against existing rows.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge: before it, the columns do not exist yet, and the cached
            ' column fields would stay Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Reads the serialized row data into the tables, now that the schema is in place.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks up the table by name rather than trusting the cached field. This keeps it correct
    ''' after Clone or deserialization has replaced the Tables contents. It then lets the table
    ''' rebind its own column fields.
    ''' </summary>
    Friend Sub InitVars()
        Me.dtIVA_053 = CType(MyBase.Tables("IVA_053"), _IVA_053DataTable)
        ' The table is missing when a deserialized schema did not describe it, so column binding
        ' is skipped.
        If Not dtIVA_053 Is Nothing Then
            Me.dtIVA_053.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default layout used by the public constructor and by deserialization without a schema.
    ''' EnforceConstraints True makes the table's unique key apply while rows are added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_053"
        Me.EnforceConstraints = True
        Me.dtIVA_053 = New _IVA_053DataTable()
        MyBase.Tables.Add(Me.dtIVA_053)

    End Sub

    ''' <summary>
    ''' Returning False keeps the designer serializer from writing the Tables collection as a
    ''' property. The table layout is rebuilt by this class instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as ShouldSerializeTables, applied to the Relations collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; a subclass or base type
    ''' does not match. It returns Nothing when no table matches, for example
    ''' GetType(_IVA_053DataTable) on a schema-less deserialized instance.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' May be Nothing after deserialization from a schema without the IVA_053 table.
    ''' </summary>
    Public ReadOnly Property _IVA_053() As _IVA_053DataTable
        Get
            Return Me.dtIVA_053
        End Get
    End Property

    ''' <summary>
    ''' The base Clone produces a dsIVA_053 with the schema copied into its Tables. InitVars then
    ''' points the clone's cached field at the table the clone actually contains.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_053 = CType(MyBase.Clone, dsIVA_053)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for IVA_053. It builds the column set, keeps a field per column so row accessors
    ''' avoid name lookups, and exposes typed creation, removal, enumeration and key lookup of rows.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_053DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One cached DataColumn per column of the table. InitClass fills these when it creates the
        ''' columns, and InitVars re-reads them by name from Columns.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcLiPe1Mese As DataColumn
        Private dcLiPe1Trimestre As DataColumn
        Private dcLiPe1Subforniture As DataColumn
        Private dcLiPe1LiqGruppo As DataColumn
        Private dcLiPe2 As DataColumn
        Private dcLiPe3 As DataColumn
        Private dcLiPe4 As DataColumn
        Private dcLiPe5 As DataColumn
        Private dcLiPe6c1 As DataColumn
        Private dcLiPe6c2 As DataColumn
        Private dcLiPe7 As DataColumn
        Private dcLiPe8 As DataColumn
        Private dcLiPe9 As DataColumn
        Private dcLiPe10 As DataColumn
        Private dcLiPe11 As DataColumn
        Private dcLiPe13c1 As DataColumn
        Private dcLiPe13c2 As DataColumn
        Private dcLiPe14c1 As DataColumn
        Private dcLiPe14c2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Creates the columns before assigning the base properties. The remaining values are the
        ''' same as in the other constructor, so a change to one should be mirrored in the other.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_053")
            Me.InitClass()
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table and creates no columns. It is used on the
        ''' deserialization path, where Merge supplies the columns and InitVars binds them
        ''' afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Rebinds every cached column by name after Clone or deserialization. A name absent from
        ''' Columns yields Nothing for that field, and the matching row property then fails when
        ''' used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcLiPe1Mese = Me.Columns("LiPe1Mese")
            Me.dcLiPe1Trimestre = Me.Columns("LiPe1Trimestre")
            Me.dcLiPe1Subforniture = Me.Columns("LiPe1Subforniture")
            Me.dcLiPe1LiqGruppo = Me.Columns("LiPe1LiqGruppo")
            Me.dcLiPe2 = Me.Columns("LiPe2")
            Me.dcLiPe3 = Me.Columns("LiPe3")
            Me.dcLiPe4 = Me.Columns("LiPe4")
            Me.dcLiPe5 = Me.Columns("LiPe5")
            Me.dcLiPe6c1 = Me.Columns("LiPe6c1")
            Me.dcLiPe6c2 = Me.Columns("LiPe6c2")
            Me.dcLiPe7 = Me.Columns("LiPe7")
            Me.dcLiPe8 = Me.Columns("LiPe8")
            Me.dcLiPe9 = Me.Columns("LiPe9")
            Me.dcLiPe10 = Me.Columns("LiPe10")
            Me.dcLiPe11 = Me.Columns("LiPe11")
            Me.dcLiPe13c1 = Me.Columns("LiPe13c1")
            Me.dcLiPe13c2 = Me.Columns("LiPe13c2")
            Me.dcLiPe14c1 = Me.Columns("LiPe14c1")
            Me.dcLiPe14c2 = Me.Columns("LiPe14c2")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates each column in a fixed order, which becomes the column order of the table. On
        ''' string columns, MaxLength rejects longer values with an ArgumentException; a
        ''' four-character value in ChiaveCustom (MaxLength 3) is refused, for example.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is set on ChiavePadreDic, ChiavePadreCustom and
            ' ChiaveCustom only. Sys_NumArc and Sys_Identity are part of the unique key below but
            ' carry no such marker.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 7
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            Me.dcLiPe1Mese = New DataColumn("LiPe1Mese", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLiPe1Mese.MaxLength = 2
            MyBase.Columns.Add(dcLiPe1Mese)
            Me.dcLiPe1Trimestre = New DataColumn("LiPe1Trimestre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLiPe1Trimestre.MaxLength = 2
            MyBase.Columns.Add(dcLiPe1Trimestre)
            Me.dcLiPe1Subforniture = New DataColumn("LiPe1Subforniture", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLiPe1Subforniture.MaxLength = 1
            MyBase.Columns.Add(dcLiPe1Subforniture)
            Me.dcLiPe1LiqGruppo = New DataColumn("LiPe1LiqGruppo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLiPe1LiqGruppo.MaxLength = 1
            MyBase.Columns.Add(dcLiPe1LiqGruppo)
            ' The LiPe2 to LiPe11 columns, together with LiPe13c2, LiPe14c1 and LiPe14c2, are
            ' Decimal with no length limit. LiPe13c1 alone is Int16.
            Me.dcLiPe2 = New DataColumn("LiPe2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLiPe2)
            Me.dcLiPe3 = New DataColumn("LiPe3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLiPe3)
            Me.dcLiPe4 = New DataColumn("LiPe4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLiPe4)
            Me.dcLiPe5 = New DataColumn("LiPe5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLiPe5)
            Me.dcLiPe6c1 = New DataColumn("LiPe6c1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLiPe6c1)
            Me.dcLiPe6c2 = New DataColumn("LiPe6c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLiPe6c2)
            Me.dcLiPe7 = New DataColumn("LiPe7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLiPe7)
            Me.dcLiPe8 = New DataColumn("LiPe8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLiPe8)
            Me.dcLiPe9 = New DataColumn("LiPe9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLiPe9)
            Me.dcLiPe10 = New DataColumn("LiPe10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLiPe10)
            Me.dcLiPe11 = New DataColumn("LiPe11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLiPe11)
            Me.dcLiPe13c1 = New DataColumn("LiPe13c1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLiPe13c1)
            Me.dcLiPe13c2 = New DataColumn("LiPe13c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLiPe13c2)
            Me.dcLiPe14c1 = New DataColumn("LiPe14c1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLiPe14c1)
            Me.dcLiPe14c2 = New DataColumn("LiPe14c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLiPe14c2)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity cannot be null and auto-increments from 1 in steps of 1. Rows added to
            ' an empty table get 1, 2, 3 and so on unless a value is assigned explicitly.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and cannot be null. A row must be given a value before it
            ' is added, or Rows.Add raises NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The final True makes this unique constraint the table's primary key, which FindByKey
            ' relies on through Rows.Find. A row repeating all five values of an existing row is
            ' rejected with ConstraintException while constraints are enforced. Since Sys_Identity
            ' normally differs per row, this mostly happens when it is set by hand.
            Me.Constraints.Add(New UniqueConstraint("UqcIVA_053", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Read-only accessors for the cached columns, used by _IVA_053Row to address cells. Each
        ''' returns Nothing until InitClass or InitVars has run.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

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

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property LiPe1MeseColumn() As DataColumn
            Get
                Return Me.dcLiPe1Mese
            End Get
        End Property

        Public ReadOnly Property LiPe1TrimestreColumn() As DataColumn
            Get
                Return Me.dcLiPe1Trimestre
            End Get
        End Property

        Public ReadOnly Property LiPe1SubfornitureColumn() As DataColumn
            Get
                Return Me.dcLiPe1Subforniture
            End Get
        End Property

        Public ReadOnly Property LiPe1LiqGruppoColumn() As DataColumn
            Get
                Return Me.dcLiPe1LiqGruppo
            End Get
        End Property

        Public ReadOnly Property LiPe2Column() As DataColumn
            Get
                Return Me.dcLiPe2
            End Get
        End Property

        Public ReadOnly Property LiPe3Column() As DataColumn
            Get
                Return Me.dcLiPe3
            End Get
        End Property

        Public ReadOnly Property LiPe4Column() As DataColumn
            Get
                Return Me.dcLiPe4
            End Get
        End Property

        Public ReadOnly Property LiPe5Column() As DataColumn
            Get
                Return Me.dcLiPe5
            End Get
        End Property

        Public ReadOnly Property LiPe6c1Column() As DataColumn
            Get
                Return Me.dcLiPe6c1
            End Get
        End Property

        Public ReadOnly Property LiPe6c2Column() As DataColumn
            Get
                Return Me.dcLiPe6c2
            End Get
        End Property

        Public ReadOnly Property LiPe7Column() As DataColumn
            Get
                Return Me.dcLiPe7
            End Get
        End Property

        Public ReadOnly Property LiPe8Column() As DataColumn
            Get
                Return Me.dcLiPe8
            End Get
        End Property

        Public ReadOnly Property LiPe9Column() As DataColumn
            Get
                Return Me.dcLiPe9
            End Get
        End Property

        Public ReadOnly Property LiPe10Column() As DataColumn
            Get
                Return Me.dcLiPe10
            End Get
        End Property

        Public ReadOnly Property LiPe11Column() As DataColumn
            Get
                Return Me.dcLiPe11
            End Get
        End Property

        Public ReadOnly Property LiPe13c1Column() As DataColumn
            Get
                Return Me.dcLiPe13c1
            End Get
        End Property

        Public ReadOnly Property LiPe13c2Column() As DataColumn
            Get
                Return Me.dcLiPe13c2
            End Get
        End Property

        Public ReadOnly Property LiPe14c1Column() As DataColumn
            Get
                Return Me.dcLiPe14c1
            End Get
        End Property

        Public ReadOnly Property LiPe14c2Column() As DataColumn
            Get
                Return Me.dcLiPe14c2
            End Get
        End Property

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
        ''' Counts every row in Rows, including rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casting is valid because NewRowFromBuilder creates every row of this table as
        ''' _IVA_053Row. An index outside 0 to Count - 1 throws from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_053Row
            Get
                Return CType(Me.Rows(index), _IVA_053Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the columns into a new instance. InitVars then makes the cached
        ''' fields refer to the clone's own columns, not the original's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_053DataTable = CType(MyBase.Clone(), _IVA_053DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The returned row is detached: it has defaults and the next Sys_Identity value but is not
        ''' in Rows until Add_IVA_053Row.
        ''' </summary>
        Public Function New_IVA_053Row() As _IVA_053Row
            Return CType(Me.NewRow(), _IVA_053Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely. It is not left in the Deleted
        ''' state, so it does not show up as a pending deletion in later change tracking.
        ''' </summary>
        Public Sub Remove_IVA_053Row(ByVal row As _IVA_053Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Subject to the MaxLength, non-null and unique-key rules set up in InitClass.
        ''' </summary>
        Public Sub Add_IVA_053Row(ByVal row As _IVA_053Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows, so For Each over the table yields _IVA_053Row objects typed as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Called by NewRow and by row loading, so every row in this table is an _IVA_053Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_053Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_053Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the primary-key column order set in InitClass. Rows.Find
        ''' returns Nothing when no row matches, so the result is Nothing in that case.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _IVA_053Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _IVA_053Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row whose properties read and write cells through the GetField and SetField helpers of
    ''' DataRowBase. Each call passes the raw cell value and the column name.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_053Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table captured at construction, giving fast access to its cached columns.
        ''' </summary>
        Private dtIVA_053 As _IVA_053DataTable

        ''' <summary>
        ''' Called only through NewRowFromBuilder, so MyBase.Table is always an _IVA_053DataTable
        ''' here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_053 = CType(MyBase.Table, _IVA_053DataTable)
        End Sub

        ''' <summary>
        ''' The string properties follow one pattern: the getter passes the current cell value and
        ''' column name to GetFieldString, and the setter passes the new value to SetField. Column
        ''' MaxLength limits still apply to the stored value.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_053.FLAGColumn), Me.dtIVA_053.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_053.FLAGColumn), value, Me.dtIVA_053.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_053.DatVarColumn), Me.dtIVA_053.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_053.DatVarColumn), value, Me.dtIVA_053.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_053.OraVarColumn), Me.dtIVA_053.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_053.OraVarColumn), value, Me.dtIVA_053.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_053.FlagEditColumn), Me.dtIVA_053.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_053.FlagEditColumn), value, Me.dtIVA_053.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_053.ChiavePadreDicColumn), Me.dtIVA_053.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_053.ChiavePadreDicColumn), value, Me.dtIVA_053.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_053.ChiavePadreCustomColumn), Me.dtIVA_053.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_053.ChiavePadreCustomColumn), value, Me.dtIVA_053.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_053.ChiaveCustomColumn), Me.dtIVA_053.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_053.ChiaveCustomColumn), value, Me.dtIVA_053.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property LiPe1Mese() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_053.LiPe1MeseColumn), Me.dtIVA_053.LiPe1MeseColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_053.LiPe1MeseColumn), value, Me.dtIVA_053.LiPe1MeseColumn.ColumnName)
            End Set
        End Property

        Public Property LiPe1Trimestre() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_053.LiPe1TrimestreColumn), Me.dtIVA_053.LiPe1TrimestreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_053.LiPe1TrimestreColumn), value, Me.dtIVA_053.LiPe1TrimestreColumn.ColumnName)
            End Set
        End Property

        Public Property LiPe1Subforniture() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_053.LiPe1SubfornitureColumn), Me.dtIVA_053.LiPe1SubfornitureColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_053.LiPe1SubfornitureColumn), value, Me.dtIVA_053.LiPe1SubfornitureColumn.ColumnName)
            End Set
        End Property

        Public Property LiPe1LiqGruppo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_053.LiPe1LiqGruppoColumn), Me.dtIVA_053.LiPe1LiqGruppoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_053.LiPe1LiqGruppoColumn), value, Me.dtIVA_053.LiPe1LiqGruppoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each Decimal column has two readers. The parameterless property calls GetFieldDec with
        ''' False, so LiPe2 returns the same as LiPe2(False).
        ''' </summary>
        Public Property LiPe2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe2Column), Me.dtIVA_053.LiPe2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_053.LiPe2Column), value, Me.dtIVA_053.LiPe2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload passes the caller's bolNegative flag straight to GetFieldDec. Being
        ''' read-only, it has no setter, so writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property LiPe2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe2Column), Me.dtIVA_053.LiPe2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe3Column), Me.dtIVA_053.LiPe3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_053.LiPe3Column), value, Me.dtIVA_053.LiPe3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LiPe3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe3Column), Me.dtIVA_053.LiPe3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe4Column), Me.dtIVA_053.LiPe4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_053.LiPe4Column), value, Me.dtIVA_053.LiPe4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LiPe4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe4Column), Me.dtIVA_053.LiPe4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe5Column), Me.dtIVA_053.LiPe5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_053.LiPe5Column), value, Me.dtIVA_053.LiPe5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LiPe5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe5Column), Me.dtIVA_053.LiPe5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe6c1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe6c1Column), Me.dtIVA_053.LiPe6c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_053.LiPe6c1Column), value, Me.dtIVA_053.LiPe6c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LiPe6c1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe6c1Column), Me.dtIVA_053.LiPe6c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe6c2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe6c2Column), Me.dtIVA_053.LiPe6c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_053.LiPe6c2Column), value, Me.dtIVA_053.LiPe6c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LiPe6c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe6c2Column), Me.dtIVA_053.LiPe6c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe7() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe7Column), Me.dtIVA_053.LiPe7Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_053.LiPe7Column), value, Me.dtIVA_053.LiPe7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LiPe7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe7Column), Me.dtIVA_053.LiPe7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe8() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe8Column), Me.dtIVA_053.LiPe8Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_053.LiPe8Column), value, Me.dtIVA_053.LiPe8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LiPe8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe8Column), Me.dtIVA_053.LiPe8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe9() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe9Column), Me.dtIVA_053.LiPe9Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_053.LiPe9Column), value, Me.dtIVA_053.LiPe9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LiPe9(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe9Column), Me.dtIVA_053.LiPe9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe10() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe10Column), Me.dtIVA_053.LiPe10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_053.LiPe10Column), value, Me.dtIVA_053.LiPe10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LiPe10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe10Column), Me.dtIVA_053.LiPe10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe11Column), Me.dtIVA_053.LiPe11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_053.LiPe11Column), value, Me.dtIVA_053.LiPe11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LiPe11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe11Column), Me.dtIVA_053.LiPe11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read through GetFieldShort. Unlike the other setters, this setter filters the incoming
        ''' value before storing it.
        ''' </summary>
        Public Property LiPe13c1() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_053.LiPe13c1Column), Me.dtIVA_053.LiPe13c1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on the text of value. Values 0 to 4 match a single
                ' digit of the list; 5, 12 ("12" is not a substring of "0|1|2|3|4") and -1 do not.
                Const ListaValori As String = "0|1|2|3|4"
                If Not (ListaValori.Contains(value.ToString)) Then
                    ' A rejected value shows a message box and leaves the cell unchanged. No
                    ' exception reaches the caller, who cannot tell from the call alone that the
                    ' assignment was skipped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LiPe13c1 della tabella IVA_053", value.ToString))
                Else
                    Me.SetField(Me(Me.dtIVA_053.LiPe13c1Column), value, Me.dtIVA_053.LiPe13c1Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' LiPe13c2, LiPe14c1 and LiPe14c2 follow the same Decimal pattern as LiPe2, with no value
        ''' filter.
        ''' </summary>
        Public Property LiPe13c2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe13c2Column), Me.dtIVA_053.LiPe13c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_053.LiPe13c2Column), value, Me.dtIVA_053.LiPe13c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LiPe13c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe13c2Column), Me.dtIVA_053.LiPe13c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe14c1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe14c1Column), Me.dtIVA_053.LiPe14c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_053.LiPe14c1Column), value, Me.dtIVA_053.LiPe14c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LiPe14c1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe14c1Column), Me.dtIVA_053.LiPe14c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe14c2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe14c2Column), Me.dtIVA_053.LiPe14c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_053.LiPe14c2Column), value, Me.dtIVA_053.LiPe14c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LiPe14c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_053.LiPe14c2Column), Me.dtIVA_053.LiPe14c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Part of the primary key. Changing it on a row already in the table is checked against
        ''' the unique constraint.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_053.Sys_NumArcColumn), Me.dtIVA_053.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_053.Sys_NumArcColumn), value, Me.dtIVA_053.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning a value replaces the auto-increment value and must keep the five-column key
        ''' unique. The counter for later new rows continues from its own sequence.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtIVA_053.Sys_IdentityColumn), Me.dtIVA_053.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dtIVA_053.Sys_IdentityColumn), value, Me.dtIVA_053.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set on every row before it is added, since the column rejects null.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtIVA_053.Sys_NumDicColumn), Me.dtIVA_053.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dtIVA_053.Sys_NumDicColumn), value, Me.dtIVA_053.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
