' Defines a typed ADO.NET dataset holding one table, IVA_042, along with its typed table and row
' classes. A new instance builds the columns and the composite unique key in code. A deserialized
' instance rebuilds the table from the "XmlSchema" string stored in the serialization info, merges
' it in and then reloads the row data. Outer and inner classes each keep cached references: the
' dataset caches its table, and the table caches its columns. Whenever the table is created from a
' schema or a clone rather than by InitClass, those references must be re-bound by name through
' InitVars. Row properties then use the cached columns to read and write values through the
' DataRowBase helpers.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' The class is serializable and supplies a protected (SerializationInfo, StreamingContext)
''' constructor, so a binary round trip rebuilds the typed table rather than a plain DataTable.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough> _
Public Class dsIVA_042
	Inherits DataSetBase
    ''' <summary>
    ''' Holds the typed table that backs the _IVA_042 property. It is set by InitClass for new
    ''' instances and by InitVars after deserialization or cloning, and it is Nothing if no table
    ''' named "IVA_042" exists.
    ''' </summary>
    Private dtIVA_042 As _IVA_042DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Reads the schema under the "XmlSchema" key. If it is Nothing, the dataset is built from
        ' scratch by InitClass instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' Loads only the schema into a scratch dataset, so its table definitions and settings
            ' can be copied before any data arrives.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not ds.Tables("IVA_042") Is Nothing Then
                ' The typed table is added first, with only the right name and none of its
                ' columns. The Merge below then adds the columns from the schema, so the typed
                ' instance receives them rather than a plain DataTable.
                Me.Tables.Add(New _IVA_042DataTable(ds.Tables("IVA_042")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes the merge create every column and constraint found in
            ' the schema. The merge must come before InitVars, because InitVars looks the columns
            ' up by name and would otherwise cache Nothing for each one.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        ' Reads the serialized row data into the tables just built. It runs after both branches,
        ' so the schema is always in place before any rows are loaded.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds the cached table by name and then lets the table re-bind its own column fields. It
    ''' is skipped when no "IVA_042" table is present.
    ''' </summary>
    Friend Sub InitVars()
        dtIVA_042 = CType(MyBase.Tables.Item("IVA_042"), _IVA_042DataTable)
        If Not dtIVA_042 Is Nothing Then
            dtIVA_042.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the dataset for a fresh instance. The table's own parameterless constructor creates
    ''' every column and the composite unique key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_042"
        Me.EnforceConstraints = True

        dtIVA_042 = New _IVA_042DataTable
        MyBase.Tables.Add(dtIVA_042)
    End Sub

    ''' <summary>
    ''' Returning False tells design-time serialization not to persist the Tables and Relations
    ''' collections, because the table is recreated either by InitClass or from the schema string.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a base or derived type
    ''' does not match. It returns Nothing when no table matches. For example,
    ''' GetType(_IVA_042DataTable) returns the IVA_042 table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In MyBase.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _IVA_042() As _IVA_042DataTable
        Get
            Return dtIVA_042
        End Get
    End Property


    ''' <summary>
    ''' The base Clone copies structure without data, and the copy's tables are not the objects
    ''' cached in its fields. InitVars re-points the clone's table and column references at the
    ''' tables it actually contains.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As dsIVA_042 = CType(MyBase.Clone(), dsIVA_042)
        cln.InitVars()
        Return cln
    End Function

#Region "[DataTable]"
    ''' <summary>
    ''' Typed table with one cached DataColumn field per column. The properties and typed row
    ''' accessors use these fields, so they must be valid before any row property is read or
    ''' written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_042DataTable
        Inherits DataTableBase
        Implements IEnumerable
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcDataDec As DataColumn
        Private dcParIva As DataColumn
        Private dcRagSocPartecipante As DataColumn
        Private dcParIvaControllante As DataColumn
        Private dcRagSocControllante As DataColumn
        Private dcPercPoss As DataColumn
        Private dcRinuncia As DataColumn
        Private dcSoggEst As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used for new datasets. It builds every column via InitClass and then sets the
        ''' DataTableBase properties that both constructors share.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_042")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"


        End Sub

        ''' <summary>
        ''' Used when rebuilding from a schema. It takes only the name and does not call InitClass,
        ''' because the columns come from the later Merge and are bound by InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"

        End Sub

        ''' <summary>
        ''' Looks up each column by name. A column missing from the table leaves its field Nothing,
        ''' and any row property that uses that field will then fail.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcDataDec = MyBase.Columns("DataDec")
            dcParIva = MyBase.Columns("ParIva")
            dcRagSocPartecipante = MyBase.Columns("RagSocPartecipante")
            dcParIvaControllante = MyBase.Columns("ParIvaControllante")
            dcRagSocControllante = MyBase.Columns("RagSocControllante")
            dcPercPoss = MyBase.Columns("PercPoss")
            dcRinuncia = MyBase.Columns("Rinuncia")
            dcSoggEst = MyBase.Columns("SoggEst")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order. MaxLength on a string column rejects longer values
        ''' with an ArgumentException; for example, an 11-character ParIva is accepted and a
        ''' 12-character one is refused.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property marks this column and the next two for code that reads
            ' ExtendedProperties. It does not itself create any key; the constraint at the end of
            ' this method does that.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 7
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcDataDec = New DataColumn("DataDec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataDec.MaxLength = 8
            MyBase.Columns.Add(dcDataDec)
            dcParIva = New DataColumn("ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIva.MaxLength = 11
            MyBase.Columns.Add(dcParIva)
            dcRagSocPartecipante = New DataColumn("RagSocPartecipante", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRagSocPartecipante.MaxLength = 60
            MyBase.Columns.Add(dcRagSocPartecipante)
            dcParIvaControllante = New DataColumn("ParIvaControllante", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIvaControllante.MaxLength = 11
            MyBase.Columns.Add(dcParIvaControllante)
            dcRagSocControllante = New DataColumn("RagSocControllante", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRagSocControllante.MaxLength = 60
            MyBase.Columns.Add(dcRagSocControllante)
            ' PercPoss is the only decimal column and has no MaxLength. Its row accessor comes in
            ' two forms, the second taking a Boolean flag.
            dcPercPoss = New DataColumn("PercPoss", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPercPoss)
            dcRinuncia = New DataColumn("Rinuncia", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRinuncia.MaxLength = 1
            MyBase.Columns.Add(dcRinuncia)
            dcSoggEst = New DataColumn("SoggEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSoggEst.MaxLength = 1
            MyBase.Columns.Add(dcSoggEst)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity cannot be null and numbers itself from seed 1 in steps of 1. The first
            ' row created gets 1, the next gets 2, and so on, unless a value is set explicitly.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic cannot be null and has no default or auto-increment, so every row must
            ' have it set before Add_IVA_042Row. Otherwise the add fails with a
            ' NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' Sets a composite unique key that is also the primary key, in this order:
            ' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. Rows.Find
            ' depends on this key, and adding a row that repeats all five values raises a
            ' ConstraintException. A table built only from a schema has this key only if the
            ' schema carries it.
            Me.Constraints.Add(New UniqueConstraint("UqcIVA_042", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property DataDecColumn() As DataColumn
            Get
                Return dcDataDec
            End Get
        End Property
        Public ReadOnly Property ParIvaColumn() As DataColumn
            Get
                Return dcParIva
            End Get
        End Property
        Public ReadOnly Property RagSocPartecipanteColumn() As DataColumn
            Get
                Return dcRagSocPartecipante
            End Get
        End Property
        Public ReadOnly Property ParIvaControllanteColumn() As DataColumn
            Get
                Return dcParIvaControllante
            End Get
        End Property
        Public ReadOnly Property RagSocControllanteColumn() As DataColumn
            Get
                Return dcRagSocControllante
            End Get
        End Property
        Public ReadOnly Property PercPossColumn() As DataColumn
            Get
                Return dcPercPoss
            End Get
        End Property
        Public ReadOnly Property RinunciaColumn() As DataColumn
            Get
                Return dcRinuncia
            End Get
        End Property
        Public ReadOnly Property SoggEstColumn() As DataColumn
            Get
                Return dcSoggEst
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


        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that are not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position. The cast always holds because NewRowFromBuilder
        ''' creates only _IVA_042Row instances. An index outside 0 to Count - 1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_042Row
            Get
                Return CType(MyBase.Rows(index), _IVA_042Row)
            End Get
        End Property


        ''' <summary>
        ''' Same reason as the dataset's Clone: the copied table must re-bind its cached column
        ''' fields to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_042DataTable = CType(MyBase.Clone(), _IVA_042DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row of this table, with Sys_Identity already assigned. It becomes
        ''' part of the table only when passed to Add_IVA_042Row.
        ''' </summary>
        Public Function New_IVA_042Row() As _IVA_042Row
            Return CType(MyBase.NewRow(), _IVA_042Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection instead of marking it Deleted, so no
        ''' pending deletion remains for it afterwards.
        ''' </summary>
        Public Sub Remove_IVA_042Row(ByVal row As _IVA_042Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding enforces the not-null rules and the five-column key, so a row with a duplicate
        ''' key or an unset Sys_NumDic is rejected here.
        ''' </summary>
        Public Sub Add_IVA_042Row(ByVal row As _IVA_042Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the rows as DataRow objects in collection order. Callers cast each one to
        ''' _IVA_042Row to use the typed properties.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Together with GetRowType, this makes every row this table creates, including those
        ''' loaded by Merge or deserialization, a _IVA_042Row. The casts in Item and New_IVA_042Row
        ''' rely on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_042Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_042Row)
        End Function

        ''' <summary>
        ''' Searches by primary key. The values must follow the constraint's column order, for
        ''' example FindByKey(a, b, c, arc, 5) matches only the row whose Sys_Identity is 5 and
        ''' whose other four key columns equal a, b, c and arc. It returns Nothing when no row
        ''' matches and throws if the table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _IVA_042Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _IVA_042Row)
        End Function

    End Class
#End Region

#Region "[DataRow]"
    ''' <summary>
    ''' Typed row whose properties pass the current value and the column name of each column to the
    ''' DataRowBase get and set helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_042Row
        Inherits DataRowBase
        ''' <summary>
        ''' The owning typed table, cached once so each property can reach its column without
        ''' casting Table on every call.
        ''' </summary>
        Private dtIVA_042 As _IVA_042DataTable

        ''' <summary>
        ''' DataRowBuilder is supplied by NewRowFromBuilder, so Table is always an _IVA_042DataTable
        ''' here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_042 = CType(MyBase.Table, _IVA_042DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_042.FLAGColumn), dtIVA_042.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dtIVA_042.FLAGColumn), Value, dtIVA_042.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_042.DatVarColumn), dtIVA_042.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dtIVA_042.DatVarColumn), Value, dtIVA_042.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_042.OraVarColumn), dtIVA_042.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dtIVA_042.OraVarColumn), Value, dtIVA_042.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_042.FlagEditColumn), dtIVA_042.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dtIVA_042.FlagEditColumn), Value, dtIVA_042.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_042.ChiavePadreDicColumn), dtIVA_042.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dtIVA_042.ChiavePadreDicColumn), Value, dtIVA_042.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_042.ChiavePadreCustomColumn), dtIVA_042.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dtIVA_042.ChiavePadreCustomColumn), Value, dtIVA_042.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_042.ChiaveCustomColumn), dtIVA_042.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dtIVA_042.ChiaveCustomColumn), Value, dtIVA_042.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property DataDec() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_042.DataDecColumn), dtIVA_042.DataDecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dtIVA_042.DataDecColumn), Value, dtIVA_042.DataDecColumn.ColumnName)
            End Set
        End Property
        Public Property ParIva() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_042.ParIvaColumn), dtIVA_042.ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dtIVA_042.ParIvaColumn), Value, dtIVA_042.ParIvaColumn.ColumnName)
            End Set
        End Property
        Public Property RagSocPartecipante() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_042.RagSocPartecipanteColumn), dtIVA_042.RagSocPartecipanteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dtIVA_042.RagSocPartecipanteColumn), Value, dtIVA_042.RagSocPartecipanteColumn.ColumnName)
            End Set
        End Property
        Public Property ParIvaControllante() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_042.ParIvaControllanteColumn), dtIVA_042.ParIvaControllanteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dtIVA_042.ParIvaControllanteColumn), Value, dtIVA_042.ParIvaControllanteColumn.ColumnName)
            End Set
        End Property
        Public Property RagSocControllante() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_042.RagSocControllanteColumn), dtIVA_042.RagSocControllanteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dtIVA_042.RagSocControllanteColumn), Value, dtIVA_042.RagSocControllanteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless form is the flagged overload below called with bolNegative set to
        ''' False.
        ''' </summary>
        Public Property PercPoss() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIVA_042.PercPossColumn), dtIVA_042.PercPossColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(dtIVA_042.PercPossColumn), Value, dtIVA_042.PercPossColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same column read as PercPoss, but the caller chooses the bolNegative flag passed to
        ''' GetFieldDec. There is no setter, so values are written through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property PercPoss(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIVA_042.PercPossColumn), dtIVA_042.PercPossColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Rinuncia() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_042.RinunciaColumn), dtIVA_042.RinunciaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dtIVA_042.RinunciaColumn), Value, dtIVA_042.RinunciaColumn.ColumnName)
            End Set
        End Property
        Public Property SoggEst() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_042.SoggEstColumn), dtIVA_042.SoggEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dtIVA_042.SoggEstColumn), Value, dtIVA_042.SoggEstColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_042.Sys_NumArcColumn), dtIVA_042.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dtIVA_042.Sys_NumArcColumn), Value, dtIVA_042.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Writing Sys_Identity explicitly bypasses auto-increment. A value already used by another
        ''' row with the same other four key values breaks the unique key.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dtIVA_042.Sys_IdentityColumn), dtIVA_042.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(dtIVA_042.Sys_IdentityColumn), Value, dtIVA_042.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Must be set before the row is added, because the column does not allow nulls and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dtIVA_042.Sys_NumDicColumn), dtIVA_042.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(dtIVA_042.Sys_NumDicColumn), Value, dtIVA_042.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
#End Region

End Class
