' A typed ADO.NET dataset holding one table, IVA_112, with a typed table class exposing its
' eighteen columns and a typed row class with one property per column. The dataset is built either
' from scratch, where InitClass creates the table and its columns, or from serialization data,
' where a schema string is read, an empty typed table is registered and Merge fills in its
' columns. After any path that leaves columns created elsewhere (deserialization, Clone), InitVars
' must run so the cached DataColumn fields match the table's real columns. Row accessors read and
' write through helpers inherited from DataRowBase, always passing the column name.
Option Strict Off

Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml
Imports System.IO
Imports System.Runtime.Serialization

''' <summary>
''' Serializable together with the protected (SerializationInfo, StreamingContext) constructor lets
''' the runtime serializer rebuild the dataset as a dsIVA_112 rather than a plain DataSet.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_112
    Inherits DataSetBase

    ''' <summary>
    ''' Fresh instance: InitClass builds the IVA_112 table with all its columns and its unique key,
    ''' so the typed fields are valid as soon as this returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: it rebuilds the schema first and loads the row data last, so rows land
    ''' in the typed table and are created as _IVA_112Row objects.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        ' If the schema entry is present the typed table is rebuilt from it; if the value is
        ' Nothing the code falls back to the designed layout in InitClass.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ' The schema is read into a throwaway DataSet, used only as a source of table layout,
            ' name and constraint setting for the steps below.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' The empty typed table is added before Merge so that Merge matches it by name and
            ' fills its columns, instead of adding a plain DataTable. The DataTable-based
            ' constructor does not call InitClass, so the table starts with no columns. If the
            ' schema has no IVA_112 table, nothing is added here and InitVars later leaves the
            ' typed field Nothing.
            If Not (ds.Tables("IVA_112") Is Nothing) Then
                Me.Tables.Add(New _IVA_112DataTable(ds.Tables("IVA_112")))
            End If
            ' Name and EnforceConstraints are copied explicitly because they are settings of the
            ' dataset, not of a table.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates in this dataset every column and table found in the
            ' schema but not yet here. Passing False for preserveChanges has no effect on data
            ' because the source holds no rows.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must come after Merge: before it the typed table has no columns, and every lookup in
            ' the table's InitVars would return Nothing.
            InitVars()
        Else
            ' The designed layout is used here, so the columns and the UqcIVA_112 key are the same
            ' as for a new instance.
            InitClass()
        End If
        ' Loads the serialized rows into the tables just prepared; calling it earlier would find
        ' no matching typed table.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' It looks the table up by name, so it works on clones and deserialized instances whose table
    ''' object was not created by InitClass. If no IVA_112 table exists, dtIVA_112 stays Nothing and
    ''' the table's own InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dtIVA_112 = CType(Me.Tables("IVA_112"), _IVA_112DataTable)
        If Not (dtIVA_112 Is Nothing) Then
            dtIVA_112.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' The table is created with its parameterless constructor, which builds every column, so no
    ''' InitVars call is needed on this path.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_112"
        Me.EnforceConstraints = True

        dtIVA_112 = New _IVA_112DataTable()
        Me.Tables.Add(dtIVA_112)
    End Sub

    ''' <summary>
    ''' Returning False keeps design-time code generation from writing out the Tables collection;
    ''' the table is recreated by InitClass each time instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables for the Relations collection; this dataset defines no
    ''' relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The match is on the exact runtime type, not on assignability, so a base type such as
    ''' GetType(DataTableBase) finds nothing. For example GetType(_IVA_112DataTable) returns the
    ''' IVA_112 table, and any type not present returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As System.Data.DataTable
        For Each dt In Me.Tables
            ' Object.Equals on two Type objects compares the types themselves; the first matching
            ' table in collection order is returned.
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Cached reference to the only table; set by InitClass or InitVars and read by the _IVA_112
    ''' property without any lookup.
    ''' </summary>
    Private dtIVA_112 As _IVA_112DataTable

    Public ReadOnly Property _IVA_112() As _IVA_112DataTable
        Get
            Return dtIVA_112
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone creates an instance of the runtime type, so the cast to dsIVA_112 holds.
    ''' InitVars then points the cached table field, and that table's column fields, at objects
    ''' belonging to the copy.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim ds As dsIVA_112 = CType(MyBase.Clone, dsIVA_112)
        ds.InitVars()
        Return ds
    End Function

#Region " _IVA_112 "
    ''' <summary>
    ''' Typed wrapper over the IVA_112 table: it holds a field per column, defines the column layout
    ''' and a six-column primary key, and makes the table create _IVA_112Row objects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_112DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references are cached so row accessors avoid a name lookup per access; they are
        ''' valid only after InitClass or InitVars has run on this instance.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodDich As DataColumn
        Private dcRagSoc As DataColumn
        Private dcCodAnag As DataColumn
        Private dcCodFis As DataColumn
        Private dcRegime As DataColumn
        Private dcCodAtt As DataColumn
        Private dcF31_Studi As DataColumn
        Private dcF32_Studi As DataColumn
        Private dcF33_Studi As DataColumn
        Private dcF35_StudiA As DataColumn
        Private dcF35_StudiB As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn


        ''' <summary>
        ''' Used for a fresh table: InitClass builds the columns first, then the five base-class
        ''' settings are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_112")
            InitClass()
            ' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs are
            ' base-class properties; both constructors assign them the same values, so a change
            ' must be made in both places.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Only the table name is taken from the given table; columns, constraints and rows are not
        ''' copied, and InitClass is not called. The caller must fill the columns (as Merge does)
        ''' and then call InitVars.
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
        ''' DataColumnCollection returns Nothing for a name it does not hold, so any column absent
        ''' from the table leaves its field Nothing, and the matching row property fails only when
        ''' it is used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCodDich = MyBase.Columns("CodDich")
            dcRagSoc = MyBase.Columns("RagSoc")
            dcCodAnag = MyBase.Columns("CodAnag")
            dcCodFis = MyBase.Columns("CodFis")
            dcRegime = MyBase.Columns("Regime")
            dcCodAtt = MyBase.Columns("CodAtt")
            dcF31_Studi = MyBase.Columns("F31_Studi")
            dcF32_Studi = MyBase.Columns("F32_Studi")
            dcF33_Studi = MyBase.Columns("F33_Studi")
            dcF35_StudiA = MyBase.Columns("F35_StudiA")
            dcF35_StudiB = MyBase.Columns("F35_StudiB")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Column order here is the order of the table's columns, and the order of the key array
        ''' below must match the parameter order of FindByKey.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength on a string column makes ADO.NET reject a longer value: setting a
            ' 2-character string into FLAG throws an ArgumentException.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" marker is only an extended property for code that reads ExtendedProperties.
            ' It is set on ChiavePadre, ChiaveCustom, ChiaveMov, RagSoc and CodAnag, while the
            ' table's actual primary key is the six columns of UqcIVA_112 below.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            dcCodDich = New DataColumn("CodDich", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodDich.MaxLength = 4
            MyBase.Columns.Add(dcCodDich)
            dcRagSoc = New DataColumn("RagSoc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRagSoc.MaxLength = 40
            dcRagSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcRagSoc)
            dcCodAnag = New DataColumn("CodAnag", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAnag.MaxLength = 12
            dcCodAnag.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodAnag)
            dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            MyBase.Columns.Add(dcCodFis)
            dcRegime = New DataColumn("Regime", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRegime)
            dcCodAtt = New DataColumn("CodAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAtt.MaxLength = 6
            MyBase.Columns.Add(dcCodAtt)
            dcF31_Studi = New DataColumn("F31_Studi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF31_Studi)
            dcF32_Studi = New DataColumn("F32_Studi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF32_Studi)
            dcF33_Studi = New DataColumn("F33_Studi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF33_Studi)
            dcF35_StudiA = New DataColumn("F35_StudiA", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF35_StudiA)
            dcF35_StudiB = New DataColumn("F35_StudiB", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF35_StudiB)
            ' Auto-increment numbering starts at 1 and steps by 1 within this table instance: the
            ' first new row gets 1, the next 2, and so on. Values loaded from elsewhere keep what
            ' they carry.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)
            ' The last argument True makes this unique constraint the table's primary key, which
            ' also makes its six columns non-nullable. Adding a row whose six values equal an
            ' existing row's throws a ConstraintException while EnforceConstraints is True.
            Me.Constraints.Add(New UniqueConstraint("UqcIVA_112", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_Identity, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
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
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property CodDichColumn() As DataColumn
            Get
                Return dcCodDich
            End Get
        End Property
        Public ReadOnly Property RagSocColumn() As DataColumn
            Get
                Return dcRagSoc
            End Get
        End Property
        Public ReadOnly Property CodAnagColumn() As DataColumn
            Get
                Return dcCodAnag
            End Get
        End Property
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property
        Public ReadOnly Property RegimeColumn() As DataColumn
            Get
                Return dcRegime
            End Get
        End Property
        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return dcCodAtt
            End Get
        End Property
        Public ReadOnly Property F31_StudiColumn() As DataColumn
            Get
                Return dcF31_Studi
            End Get
        End Property
        Public ReadOnly Property F32_StudiColumn() As DataColumn
            Get
                Return dcF32_Studi
            End Get
        End Property
        Public ReadOnly Property F33_StudiColumn() As DataColumn
            Get
                Return dcF33_Studi
            End Get
        End Property
        Public ReadOnly Property F35_StudiAColumn() As DataColumn
            Get
                Return dcF35_StudiA
            End Get
        End Property
        Public ReadOnly Property F35_StudiBColumn() As DataColumn
            Get
                Return dcF35_StudiB
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Counts rows in every state held by the Rows collection, including rows marked Deleted
        ''' and not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index goes straight to Rows, so a value outside 0 to Count - 1 throws; the cast
        ''' holds because the table only creates _IVA_112Row objects.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_112Row
            Get
                Return CType(Me.Rows(index), _IVA_112Row)
            End Get
        End Property

        ''' <summary>
        ''' The inherited Clone builds a table with the same columns; InitVars then looks each one
        ''' up by name in the copy, so the fields of the returned table refer to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _IVA_112DataTable = CType(MyBase.Clone, _IVA_112DataTable)
            dt.InitVars()
            Return dt
        End Function


        ''' <summary>
        ''' NewRow routes through NewRowFromBuilder, so the result is an _IVA_112Row; it stays
        ''' detached until passed to Add_IVA_112Row.
        ''' </summary>
        Public Function New_IVA_112Row() As _IVA_112Row
            Return CType(Me.NewRow, _IVA_112Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row at once rather than leaving it in the Deleted state, so the
        ''' removal is not kept as a pending change.
        ''' </summary>
        Public Sub Remove_IVA_112Row(ByVal row As _IVA_112Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding attaches the row and checks the UqcIVA_112 key; a duplicate of the six key values
        ''' throws and the row is not added.
        ''' </summary>
        Public Sub Add_IVA_112Row(ByVal row As _IVA_112Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection, so For Each over this table yields its rows, each typed
        ''' as _IVA_112Row at run time.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This override is what makes every row of the table an _IVA_112Row, which the casts in
        ''' Item, New_IVA_112Row and FindByKey depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_112Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to DataTable so that arrays it builds internally for rows hold
        ''' _IVA_112Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_112Row)
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key, so the values must follow the key order:
        ''' ChiavePadre, ChiaveCustom, ChiaveMov, Sys_Identity, Sys_ProcessId, Sys_UserNumber. It
        ''' returns Nothing when no row matches, and throws if the table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_Identity As Integer, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _IVA_112Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _IVA_112Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes its column through helpers inherited from
    ''' DataRowBase, always passing the column name alongside the value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_112Row
        Inherits DataRowBase

        Private dtIVA_112 As _IVA_112DataTable

        ''' <summary>
        ''' The cast holds because only _IVA_112DataTable.NewRowFromBuilder constructs this class;
        ''' the cached table gives every accessor its column objects.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dtIVA_112 = CType(Me.Table, _IVA_112DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each accessor reads the raw value, converts it through the base helper and then
                ' writes it back into the column. Whatever the helper call leaves there is stored.
                Return GetFieldString(Me(dtIVA_112.FLAGColumn), dtIVA_112.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter passes the current raw value and the new value to SetField, then
                ' stores what SetField leaves there. The column receives that, not Value directly.
                SetField(Me(dtIVA_112.FLAGColumn), Value, dtIVA_112.FLAGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The remaining string properties follow the same pattern as FLAG, each bound to its own
        ''' column and its own MaxLength.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dtIVA_112.ChiavePadreColumn), dtIVA_112.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_112.ChiavePadreColumn), Value, dtIVA_112.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dtIVA_112.ChiaveCustomColumn), dtIVA_112.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_112.ChiaveCustomColumn), Value, dtIVA_112.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dtIVA_112.ChiaveMovColumn), dtIVA_112.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_112.ChiaveMovColumn), Value, dtIVA_112.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property CodDich() As String
            Get
                Return GetFieldString(Me(dtIVA_112.CodDichColumn), dtIVA_112.CodDichColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_112.CodDichColumn), Value, dtIVA_112.CodDichColumn.ColumnName)
            End Set
        End Property
        Public Property RagSoc() As String
            Get
                Return GetFieldString(Me(dtIVA_112.RagSocColumn), dtIVA_112.RagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_112.RagSocColumn), Value, dtIVA_112.RagSocColumn.ColumnName)
            End Set
        End Property
        Public Property CodAnag() As String
            Get
                Return GetFieldString(Me(dtIVA_112.CodAnagColumn), dtIVA_112.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_112.CodAnagColumn), Value, dtIVA_112.CodAnagColumn.ColumnName)
            End Set
        End Property
        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dtIVA_112.CodFisColumn), dtIVA_112.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_112.CodFisColumn), Value, dtIVA_112.CodFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Regime is a nullable Int16 column; its value is read through GetFieldShort, while every
        ''' setter shares the one SetField name for all value types.
        ''' </summary>
        Public Property Regime() As Short
            Get
                Return GetFieldShort(Me(dtIVA_112.RegimeColumn), dtIVA_112.RegimeColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_112.RegimeColumn), Value, dtIVA_112.RegimeColumn.ColumnName)
            End Set
        End Property
        Public Property CodAtt() As String
            Get
                Return GetFieldString(Me(dtIVA_112.CodAttColumn), dtIVA_112.CodAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_112.CodAttColumn), Value, dtIVA_112.CodAttColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless Long getters call GetFieldlong with False as the third argument; the
        ''' overload that follows passes the caller's flag instead.
        ''' </summary>
        Public Property F31_Studi() As Long
            Get
                Return GetFieldlong(Me(dtIVA_112.F31_StudiColumn), dtIVA_112.F31_StudiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_112.F31_StudiColumn), Value, dtIVA_112.F31_StudiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload of F31_Studi: the same column and helper as the property above, with
        ''' bolNegative passed through unchanged. The F32, F33, F35A and F35B pairs repeat this
        ''' pattern.
        ''' </summary>
        Public ReadOnly Property F31_Studi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_112.F31_StudiColumn), dtIVA_112.F31_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F32_Studi() As Long
            Get
                Return GetFieldlong(Me(dtIVA_112.F32_StudiColumn), dtIVA_112.F32_StudiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_112.F32_StudiColumn), Value, dtIVA_112.F32_StudiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F32_Studi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_112.F32_StudiColumn), dtIVA_112.F32_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F33_Studi() As Long
            Get
                Return GetFieldlong(Me(dtIVA_112.F33_StudiColumn), dtIVA_112.F33_StudiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_112.F33_StudiColumn), Value, dtIVA_112.F33_StudiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F33_Studi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_112.F33_StudiColumn), dtIVA_112.F33_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F35_StudiA() As Long
            Get
                Return GetFieldlong(Me(dtIVA_112.F35_StudiAColumn), dtIVA_112.F35_StudiAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_112.F35_StudiAColumn), Value, dtIVA_112.F35_StudiAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F35_StudiA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_112.F35_StudiAColumn), dtIVA_112.F35_StudiAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F35_StudiB() As Long
            Get
                Return GetFieldlong(Me(dtIVA_112.F35_StudiBColumn), dtIVA_112.F35_StudiBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_112.F35_StudiBColumn), Value, dtIVA_112.F35_StudiBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F35_StudiB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_112.F35_StudiBColumn), dtIVA_112.F35_StudiBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Sys_Identity is normally filled by auto-increment; assigning it by hand changes a
        ''' primary key column, so the new value must not repeat another row's six-column key.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dtIVA_112.Sys_IdentityColumn), dtIVA_112.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dtIVA_112.Sys_IdentityColumn), Value, dtIVA_112.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_ProcessId() As Integer
            Get
                Return GetFieldInt(Me(dtIVA_112.Sys_ProcessIdColumn), dtIVA_112.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dtIVA_112.Sys_ProcessIdColumn), Value, dtIVA_112.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_UserNumber() As Integer
            Get
                Return GetFieldInt(Me(dtIVA_112.Sys_UserNumberColumn), dtIVA_112.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dtIVA_112.Sys_UserNumberColumn), Value, dtIVA_112.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class


#End Region
End Class
