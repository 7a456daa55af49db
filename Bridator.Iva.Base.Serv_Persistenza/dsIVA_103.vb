' Defines a typed DataSet that holds one table, IVA_103, and exposes each of that table's columns
' as a strongly typed row property. On normal construction, InitClass creates the table. On
' deserialization, the table is rebuilt from an XML schema string instead. In both cases the table
' is cached in a field, and the _IVA_103 property returns that field. The nested table class
' builds eighteen columns and a four-column primary key, caches every column in a field and
' supplies the row factory hooks. Its InitVars must run again whenever columns come from a schema
' or a clone, so that those fields point at the live columns. Row objects keep a reference to
' their table and pass every read and write through the DataRowBase helpers.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Data.SqlTypes
Imports System.Xml
Imports System.IO

''' <summary>
''' Serializable lets the set be rebuilt through the protected constructor below, and
''' DebuggerStepThrough makes the debugger step over its members.
''' </summary>
<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_103
    Inherits DataSetBase


#Region " DataTables "
    ''' <summary>
    ''' Cached reference to the single table, filled by InitClass or InitVars and returned by
    ''' _IVA_103; it does not follow later changes to Tables, so any path that replaces the table
    ''' must call InitVars.
    ''' </summary>
    Private dtIVA_103 As _IVA_103DataTable
#End Region

    ''' <summary>
    ''' Produces an empty set whose table and columns already exist, ready for rows.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the set from the schema stored under the XmlSchema key. A temporary DataSet parses
    ''' the schema, and an IVA_103 table is created from it without columns. The temporary set is
    ''' then merged in with MissingSchemaAction.Add, which supplies the columns and constraints.
    ''' InitVars runs last, so the cached fields bind to what the merge produced.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        ' Reads as strSchema IsNot Nothing; with no stored schema, the ordinary column layout
        ' comes from InitClass instead.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' If the stored schema has no IVA_103 table, none is added here and InitVars later
            ' leaves dtIVA_103 as Nothing.
            If (Not (ds.Tables("IVA_103")) Is Nothing) Then
                MyBase.Tables.Add(New _IVA_103DataTable(ds.Tables("IVA_103")))
            End If
            ' Name and constraint mode come from the stored schema, not from the defaults that
            ' InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Passing False for preserveChanges, together with Add, makes every table and column
            ' of the schema that is not yet in this set appear here.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Loads the serialized row data into the tables built above, so the schema must already be
        ' in place when this runs.
        Me.GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Looks up the table by its name IVA_103 and lets it rebind its own column fields. If the name
    ''' is absent, the field stays Nothing and the inner call is skipped. If the name belongs to a
    ''' plain DataTable, the cast fails at run time.
    ''' </summary>
    Friend Sub InitVars()
        Me.dtIVA_103 = CType(MyBase.Tables("IVA_103"), _IVA_103DataTable)
        If Not (Me.dtIVA_103 Is Nothing) Then
            Me.dtIVA_103.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Sets the fixed set name and switches constraint checking on, so the table's primary key is
    ''' enforced each time a row is added.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "dsIVA_103"
        MyBase.EnforceConstraints = True

        Me.dtIVA_103 = New _IVA_103DataTable
        MyBase.Tables.Add(Me.dtIVA_103)
    End Sub


    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations tells the DataSet not to persist these
    ''' collections as properties, because the constructors rebuild the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a subclass of objtype
    ''' does not match. The result is Nothing when nothing matches, for example with
    ''' GetType(DataTable), since the only table is an _IVA_103DataTable. Under Option Strict Off
    ''' the DataTable is converted to DataTableBase implicitly, and that conversion throws for a
    ''' matching table of another base type.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        For Each item As DataTable In Me.Tables
            If Equals(item.GetType(), objtype) Then
                Return item
            End If
        Next item
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed access to the cached table; it is Nothing when a deserialized schema contained no
    ''' IVA_103 table.
    ''' </summary>
    Public ReadOnly Property _IVA_103() As _IVA_103DataTable
        Get
            Return Me.dtIVA_103
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies the schema into a new dsIVA_103, and InitVars then binds the clone's
    ''' cached field, and its table's column fields, to the objects inside the clone's own Tables.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_103 = CType(MyBase.Clone, dsIVA_103)
        cln.InitVars()
        Return cln
    End Function


    ''' <summary>
    ''' Table named IVA_103 with typed columns, typed row creation, lookup by primary key, and
    ''' enumeration straight over its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_103DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are cached by InitClass when the table is built in code, or by InitVars
        ''' when columns arrive from a schema or a clone; each stays Nothing until one of those
        ''' runs.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcCodAnag As DataColumn
        Private dcPronSta As DataColumn
        Private dcRegime As DataColumn
        Private dcTipoDich As DataColumn
        Private dcControllata As DataColumn
        Private dcStampata As DataColumn
        Private dcScaricata As DataColumn
        Private dcSimulazione As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn


        ''' <summary>
        ''' Builds the full column set, then fills the storage settings inherited from
        ''' DataTableBase: a fixed database name, a year, an empty schema and update order 0.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_103")

            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub


        ''' <summary>
        ''' Used when the table comes from a schema, so only the name and storage settings are set
        ''' and no columns are created; the caller must merge the schema in and call InitVars before
        ''' any column property is read.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub


        ''' <summary>
        ''' Looks up each column by name; a name missing from Columns leaves its field Nothing
        ''' without an error, and the matching property and row accessor then fail only when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcKeyDic = MyBase.Columns("KeyDic")
            Me.dcKeyRagSoc = MyBase.Columns("KeyRagSoc")
            Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
            Me.dcCodAnag = MyBase.Columns("CodAnag")
            Me.dcPronSta = MyBase.Columns("PronSta")
            Me.dcRegime = MyBase.Columns("Regime")
            Me.dcTipoDich = MyBase.Columns("TipoDich")
            Me.dcControllata = MyBase.Columns("Controllata")
            Me.dcStampata = MyBase.Columns("Stampata")
            Me.dcScaricata = MyBase.Columns("Scaricata")
            Me.dcSimulazione = MyBase.Columns("Simulazione")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub


        ''' <summary>
        ''' Creates the eighteen columns in a fixed order. MaxLength makes the DataTable reject
        ''' longer strings rather than truncate them; for example, writing a seven-character text to
        ''' DatVar, whose limit is 6, throws.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyDic.MaxLength = 4
            ' The PK entry in ExtendedProperties is only a marker for code that reads it. It sits
            ' on KeyDic, KeyRagSoc, KeyCodFis and CodAnag, which is a different set of columns
            ' from the primary key built at the end.
            Me.dcKeyDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyDic)
            Me.dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyRagSoc.MaxLength = 40
            Me.dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyRagSoc)
            Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 17
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyCodFis)
            Me.dcCodAnag = New DataColumn("CodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnag.MaxLength = 12
            Me.dcCodAnag.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCodAnag)
            Me.dcPronSta = New DataColumn("PronSta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPronSta.MaxLength = 1
            MyBase.Columns.Add(Me.dcPronSta)
            ' Int16 columns have no MaxLength, so their only limit is the type's range, -32768 to
            ' 32767.
            Me.dcRegime = New DataColumn("Regime", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRegime)
            Me.dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoDich)
            Me.dcControllata = New DataColumn("Controllata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcControllata.MaxLength = 1
            MyBase.Columns.Add(Me.dcControllata)
            Me.dcStampata = New DataColumn("Stampata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStampata.MaxLength = 1
            MyBase.Columns.Add(Me.dcStampata)
            Me.dcScaricata = New DataColumn("Scaricata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcScaricata.MaxLength = 1
            MyBase.Columns.Add(Me.dcScaricata)
            Me.dcSimulazione = New DataColumn("Simulazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSimulazione.MaxLength = 1
            MyBase.Columns.Add(Me.dcSimulazione)
            ' The table numbers this column itself: the first added row gets 1, the next 2, and so
            ' on, unless a value is assigned by hand; it can never be null.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_ProcessId and Sys_UserNumber have no default, and as primary key columns they
            ' become non-nullable, so each row must have both set before it is added.
            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            ' True makes this constraint the primary key, over KeyDic, Sys_Identity, Sys_ProcessId
            ' and Sys_UserNumber in that order. FindByKey depends on that order. With
            ' EnforceConstraints on, adding a second row with the same four values throws
            ' ConstraintException.
            Dim uq As UniqueConstraint = New UniqueConstraint("UqcIVA_103", New DataColumn() {Me.dcKeyDic, Me.dcSys_Identity, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True)
            MyBase.Constraints.Add(uq)
        End Sub

        ''' <summary>
        ''' These column accessors return the cached fields, so they reflect whichever of InitClass
        ''' or InitVars ran last.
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

        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                Return Me.dcKeyDic
            End Get
        End Property

        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                Return Me.dcKeyRagSoc
            End Get
        End Property

        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property

        Public ReadOnly Property CodAnagColumn() As DataColumn
            Get
                Return Me.dcCodAnag
            End Get
        End Property

        Public ReadOnly Property PronStaColumn() As DataColumn
            Get
                Return Me.dcPronSta
            End Get
        End Property

        Public ReadOnly Property RegimeColumn() As DataColumn
            Get
                Return Me.dcRegime
            End Get
        End Property

        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return Me.dcTipoDich
            End Get
        End Property

        Public ReadOnly Property ControllataColumn() As DataColumn
            Get
                Return Me.dcControllata
            End Get
        End Property

        Public ReadOnly Property StampataColumn() As DataColumn
            Get
                Return Me.dcStampata
            End Get
        End Property

        Public ReadOnly Property ScaricataColumn() As DataColumn
            Get
                Return Me.dcScaricata
            End Get
        End Property

        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return Me.dcSimulazione
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked deleted whose changes have not yet
        ''' been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Int32
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based over Rows, and any index outside 0 to Count-1 throws from the
        ''' row collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Int32) As _IVA_103Row
            Get
                Return CType(MyBase.Rows(index), _IVA_103Row)
            End Get
        End Property

        ''' <summary>
        ''' InitVars makes the clone's column properties return columns found in the clone's own
        ''' Columns collection.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_103DataTable = CType(MyBase.Clone, _IVA_103DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast holds; the row it returns is detached
        ''' and stays outside Rows until Add_IVA_103Row is called.
        ''' </summary>
        Public Function New_IVA_103Row() As _IVA_103Row
            Return CType(MyBase.NewRow, _IVA_103Row)
        End Function

        ''' <summary>
        ''' Takes the row out of Rows entirely instead of marking it deleted, so no deletion remains
        ''' recorded for a later update.
        ''' </summary>
        Public Sub Remove_IVA_103Row(ByVal row As _IVA_103Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks MaxLength, nulls in the key columns and uniqueness of the full key, and
        ''' assigns Sys_Identity if it was not set; a row created by another table is rejected.
        ''' </summary>
        Public Sub Add_IVA_103Row(ByVal row As _IVA_103Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each walk Rows directly, with each item being the _IVA_103Row instance that
        ''' NewRowFromBuilder created.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The DataTable calls this factory for every row it creates, whether through NewRow or
        ''' while loading data, so every row is an _IVA_103Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_103Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_103Row)
        End Function


        ''' <summary>
        ''' Arguments follow the key order KeyDic, Sys_Identity, Sys_ProcessId, Sys_UserNumber. For
        ''' example, FindByKey("A1", 1, 7, 3) returns the row whose four key cells hold exactly
        ''' those values, or Nothing when no such row exists.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As String, ByVal Sys_Identity As Int32, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _IVA_103Row
            Return CType(MyBase.Rows.Find(New Object() {KeyDic, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _IVA_103Row)
        End Function

    End Class


    ''' <summary>
    ''' Typed row in which each property reads or writes one cell through the DataRowBase helpers,
    ''' using columns taken from the owning table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_103Row
        Inherits DataRowBase


        ''' <summary>
        ''' Owning table, cached once so each property reaches its column without casting
        ''' MyBase.Table again.
        ''' </summary>
        Private dtIVA_103 As _IVA_103DataTable

        ''' <summary>
        ''' The builder has already tied the row to the table that created it, so MyBase.Table is
        ''' that _IVA_103DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            Me.dtIVA_103 = CType(MyBase.Table, _IVA_103DataTable)
        End Sub


        ''' <summary>
        ''' Each getter passes the raw cell value and the column name to a typed DataRowBase helper,
        ''' which produces the String, Int16 or Int32 returned. Each setter passes the cell, the new
        ''' value and the column name to SetField. The locals row and col only name Me and the
        ''' cached column.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.FLAGColumn
                Return GetFieldString(row(col), Me.dtIVA_103.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.FLAGColumn
                SetField(row(col), Value, Me.dtIVA_103.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column holds at most six characters, so a longer value cannot be stored in this
        ''' cell.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.DatVarColumn
                Return GetFieldString(row(col), Me.dtIVA_103.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.DatVarColumn
                SetField(row(col), Value, Me.dtIVA_103.DatVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column holds at most four characters.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.OraVarColumn
                Return GetFieldString(row(col), Me.dtIVA_103.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.OraVarColumn
                SetField(row(col), Value, Me.dtIVA_103.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.FlagEditColumn
                Return GetFieldString(row(col), Me.dtIVA_103.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.FlagEditColumn
                SetField(row(col), Value, Me.dtIVA_103.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' KeyDic is the first primary key column: it must be set before the row is added, and it
        ''' cannot be changed so that the row's full key equals another row's.
        ''' </summary>
        Public Property KeyDic() As String
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.KeyDicColumn
                Return GetFieldString(row(col), Me.dtIVA_103.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.KeyDicColumn
                SetField(row(col), Value, Me.dtIVA_103.KeyDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Limited to 40 characters, and outside the table's primary key, so the table allows equal
        ''' values in different rows.
        ''' </summary>
        Public Property KeyRagSoc() As String
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.KeyRagSocColumn
                Return GetFieldString(row(col), Me.dtIVA_103.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.KeyRagSocColumn
                SetField(row(col), Value, Me.dtIVA_103.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Limited to 17 characters; like KeyRagSoc, it is outside the primary key, so duplicates
        ''' pass the table's checks.
        ''' </summary>
        Public Property KeyCodFis() As String
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.KeyCodFisColumn
                Return GetFieldString(row(col), Me.dtIVA_103.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.KeyCodFisColumn
                SetField(row(col), Value, Me.dtIVA_103.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Limited to 12 characters and, although marked PK, not part of the enforced key.
        ''' </summary>
        Public Property CodAnag() As String
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.CodAnagColumn
                Return GetFieldString(row(col), Me.dtIVA_103.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.CodAnagColumn
                SetField(row(col), Value, Me.dtIVA_103.CodAnagColumn.ColumnName)
            End Set
        End Property

        Public Property PronSta() As String
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.PronStaColumn
                Return GetFieldString(row(col), Me.dtIVA_103.PronStaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.PronStaColumn
                SetField(row(col), Value, Me.dtIVA_103.PronStaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldShort, the Int16 counterpart of GetFieldString; TipoDich follows
        ''' the same path.
        ''' </summary>
        Public Property Regime() As Int16
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.RegimeColumn
                Return GetFieldShort(row(col), Me.dtIVA_103.RegimeColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.RegimeColumn
                SetField(row(col), Value, Me.dtIVA_103.RegimeColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDich() As Int16
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.TipoDichColumn
                Return GetFieldShort(row(col), Me.dtIVA_103.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.TipoDichColumn
                SetField(row(col), Value, Me.dtIVA_103.TipoDichColumn.ColumnName)
            End Set
        End Property

        Public Property Controllata() As String
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.ControllataColumn
                Return GetFieldString(row(col), Me.dtIVA_103.ControllataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.ControllataColumn
                SetField(row(col), Value, Me.dtIVA_103.ControllataColumn.ColumnName)
            End Set
        End Property

        Public Property Stampata() As String
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.StampataColumn
                Return GetFieldString(row(col), Me.dtIVA_103.StampataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.StampataColumn
                SetField(row(col), Value, Me.dtIVA_103.StampataColumn.ColumnName)
            End Set
        End Property

        Public Property Scaricata() As String
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.ScaricataColumn
                Return GetFieldString(row(col), Me.dtIVA_103.ScaricataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.ScaricataColumn
                SetField(row(col), Value, Me.dtIVA_103.ScaricataColumn.ColumnName)
            End Set
        End Property

        Public Property Simulazione() As String
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.SimulazioneColumn
                Return GetFieldString(row(col), Me.dtIVA_103.SimulazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.SimulazioneColumn
                SetField(row(col), Value, Me.dtIVA_103.SimulazioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filled by the table's auto-increment when left unset; a hand-assigned value replaces the
        ''' generated number and counts toward the key's uniqueness.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.Sys_IdentityColumn
                Return GetFieldInt(row(col), Me.dtIVA_103.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.Sys_IdentityColumn
                SetField(row(col), Value, Me.dtIVA_103.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key, so it must be set before the row is added.
        ''' </summary>
        Public Property Sys_ProcessId() As Int32
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.Sys_ProcessIdColumn
                Return GetFieldInt(row(col), Me.dtIVA_103.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.Sys_ProcessIdColumn
                SetField(row(col), Value, Me.dtIVA_103.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last of the four key columns, and it must likewise be set before the row is added.
        ''' </summary>
        Public Property Sys_UserNumber() As Int32
            Get
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.Sys_UserNumberColumn
                Return GetFieldInt(row(col), Me.dtIVA_103.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Dim row As DataRow
                Dim col As DataColumn
                row = Me
                col = Me.dtIVA_103.Sys_UserNumberColumn
                SetField(row(col), Value, Me.dtIVA_103.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
