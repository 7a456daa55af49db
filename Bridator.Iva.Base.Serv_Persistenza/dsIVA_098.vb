' Defines a typed ADO.NET DataSet holding one table, IVA_098, plus its typed table and row classes
' built on the Bridator framework base types. A new instance builds the table's columns in code,
' while a deserialized instance rebuilds them from an XML schema string and then loads the
' serialized data. In both cases InitVars must run once the table exists, so that the cached table
' and column fields point at the live objects. Rows are created, added, found and read through the
' typed table, and each typed row reads and writes its cells through its table's column fields.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Typed DataSet whose single table is reached through the _IVA_098 property. It is marked
''' Serializable so it can use the serialization constructor below.
''' </summary>
<Serializable(), _
DebuggerStepThrough()> _
Public Class dsIVA_098
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    ''' <summary>
    ''' Cached reference to the IVA_098 table in Tables. It is set by InitClass or InitVars and must
    ''' be refreshed whenever the Tables collection is rebuilt.
    ''' </summary>
    Private dtIVA_098 As _IVA_098DataTable

    ''' <summary>
    ''' Builds a fresh dataset whose table schema is defined in code by InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Serialization constructor. If the stored schema string is present, the table is rebuilt from
    ''' it; otherwise the schema is built in code. In both cases the data is loaded afterwards by
    ''' GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws a SerializationException if no "XmlSchema" entry was
        ' stored. The Else branch therefore covers only an entry that is present but Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            ' This table constructor creates only an empty, named table with no columns. Its
            ' columns arrive from the schema in the Merge call below.
            If Not (ds.Tables("IVA_098") Is Nothing) Then Me.Tables.Add(New _IVA_098DataTable(ds.Tables("IVA_098")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge copy the schema's columns and constraints into
            ' the empty typed table. False keeps the existing values in Me when they conflict.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This runs after Merge so the cached column fields bind to columns that now exist.
            ' Called before Merge, every field would be Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Loads the serialized rows into the schema built by either branch above, so it has to
        ' come after the table exists.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field, and through it the table's column fields, by looking the
    ''' table up by name. If no table named IVA_098 exists, the field becomes Nothing and the column
    ''' rebinding is skipped.
    ''' </summary>
    Friend Sub InitVars()

        Me.dtIVA_098 = CType(Me.Tables("IVA_098"), _IVA_098DataTable)
        If Not (Me.dtIVA_098 Is Nothing) Then Me.dtIVA_098.InitVars()

    End Sub

    ''' <summary>
    ''' Builds the schema in code for a new instance. EnforceConstraints True makes the unique key
    ''' on the table apply to rows added later.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "dsIVA_098"
        Me.EnforceConstraints = True
        Me.dtIVA_098 = New _IVA_098DataTable()
        Me.Tables.Add(Me.dtIVA_098)

    End Sub

    ''' <summary>
    ''' Reports Tables, and below it Relations, as not needing serialization as properties. The
    ''' table structure therefore always comes from InitClass or from the stored schema.
    ''' </summary>
    Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype; a derived type does not
    ''' match. Returns Nothing when none matches. A match whose type does not inherit DataTableBase
    ''' makes the CType throw InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim objTabella As DataTable
        For Each objTabella In Me.Tables
            If objTabella.GetType.Equals(objtype) Then
                Return CType(objTabella, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _IVA_098() As _IVA_098DataTable
        Get
            Return Me.dtIVA_098
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies only the schema into a new dsIVA_098. InitVars then points the clone's
    ''' cached field at the clone's own table instead of the one held by the original.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_098 = CType(MyBase.Clone, dsIVA_098)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for IVA_098. It owns the column definitions, the composite key and the typed row
    ''' factory.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_098DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Column fields cached for fast typed access. InitClass fills them when it creates the
        ''' columns, and InitVars fills them by name for a table whose columns came from elsewhere.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcNumInter As DataColumn
        Private dcInterQua As DataColumn
        Private dcCodifica As DataColumn
        Private dcDesAtt As DataColumn
        Private dcDesIntercalare As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Used for a new dataset. It creates the columns through InitClass and then gives the
        ''' DataTableBase properties fixed values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_098")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"

        End Sub

        ''' <summary>
        ''' Used on the schema path. It only names the table and copies the same fixed DataTableBase
        ''' settings as the other constructor, so both paths stay consistent. It adds no columns, so
        ''' InitVars must run after the columns are merged in.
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
        ''' Looks each column up by name. A column the schema lacks leaves its field Nothing, and
        ''' the matching row property then fails when it is used.
        ''' </summary>
        Friend Sub InitVars()

            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcNumInter = MyBase.Columns("NumInter")
            Me.dcInterQua = MyBase.Columns("InterQua")
            Me.dcCodifica = MyBase.Columns("Codifica")
            Me.dcDesAtt = MyBase.Columns("DesAtt")
            Me.dcDesIntercalare = MyBase.Columns("DesIntercalare")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")

        End Sub

        ''' <summary>
        ''' Defines every column in order and then the table's key. String columns get a MaxLength,
        ''' and InterQua plus the three Sys_ columns are numeric.
        ''' </summary>
        Private Sub InitClass()

            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on assignment. For example, storing "AB" in FLAG, which allows
            ' 1 character, raises an ArgumentException; the same rule applies to the other
            ' MaxLength values such as 50 for DesAtt.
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

            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is only a marker kept with the column for code that reads
            ' ExtendedProperties. The real key is the five-column constraint at the end of this
            ' method.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 7
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcNumInter = New DataColumn("NumInter", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumInter.MaxLength = 4
            MyBase.Columns.Add(Me.dcNumInter)
            Me.dcInterQua = New DataColumn("InterQua", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcInterQua)
            Me.dcCodifica = New DataColumn("Codifica", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodifica.MaxLength = 6
            MyBase.Columns.Add(Me.dcCodifica)
            Me.dcDesAtt = New DataColumn("DesAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDesAtt.MaxLength = 50
            MyBase.Columns.Add(Me.dcDesAtt)
            Me.dcDesIntercalare = New DataColumn("DesIntercalare", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDesIntercalare.MaxLength = 20
            MyBase.Columns.Add(Me.dcDesIntercalare)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' The table assigns Sys_Identity itself with seed 1 and step 1, so rows added in
            ' sequence get 1, 2, 3 and so on. This keeps rows with the same ChiavePadre and
            ' ChiaveCustom distinct under the key.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            ' Passing True makes this the table's primary key. All five columns become
            ' non-nullable, and Rows.Find expects its values in exactly this column order.
            ' Sys_ProcessId and Sys_UserNumber have no default, so they need values before a row
            ' is added.
            Dim pk As UniqueConstraint = New UniqueConstraint("UqcIVA_098", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_Identity, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True)
            MyBase.Constraints.Add(pk)

        End Sub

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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property NumInterColumn() As DataColumn
            Get
                Return Me.dcNumInter
            End Get
        End Property

        Public ReadOnly Property InterQuaColumn() As DataColumn
            Get
                Return Me.dcInterQua
            End Get
        End Property

        Public ReadOnly Property CodificaColumn() As DataColumn
            Get
                Return Me.dcCodifica
            End Get
        End Property

        Public ReadOnly Property DesAttColumn() As DataColumn
            Get
                Return Me.dcDesAtt
            End Get
        End Property

        Public ReadOnly Property DesIntercalareColumn() As DataColumn
            Get
                Return Me.dcDesIntercalare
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
        ''' Number of rows in the table, including rows marked deleted that are still in Rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count()
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at a zero-based position to the typed row. An out-of-range index throws
        ''' from DataRowCollection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_098Row
            Get
                Return CType(MyBase.Rows(index), _IVA_098Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the dataset Clone, MyBase.Clone copies only the schema, and InitVars rebinds the
        ''' column fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_098DataTable = CType(MyBase.Clone, _IVA_098DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached typed row with this table's schema. It is not part of the table until
        ''' Add_IVA_098Row is called.
        ''' </summary>
        Public Function New_IVA_098Row() As _IVA_098Row
            Return CType(MyBase.NewRow, _IVA_098Row)
        End Function

        Public Sub Remove_IVA_098Row(ByVal row As _IVA_098Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding a row whose five key values match an existing row raises a ConstraintException. A
        ''' null in any key column also makes the add fail.
        ''' </summary>
        Public Sub Add_IVA_098Row(ByVal row As _IVA_098Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRow objects, so each item must be cast to _IVA_098Row by
        ''' the caller.
        ''' </summary>
        Public Overloads Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this override from NewRow, which is why New_IVA_098Row can safely cast
        ''' its result to _IVA_098Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
            Return New _IVA_098Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_098Row)
        End Function

        ''' <summary>
        ''' Finds a row by its full five-part key, with the arguments in the constraint's column
        ''' order. It returns Nothing when no row matches, and Rows.Find throws
        ''' MissingPrimaryKeyException if the table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_Identity As Integer, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _IVA_098Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _IVA_098Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row for IVA_098. Each property reads or writes one cell through the column fields of
    ''' its owning table.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_098Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The owning table is cast once here so every property can reach its column fields without
        ''' casting again.
        ''' </summary>
        Private dtIVA_098 As _IVA_098DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by the row builder at this point. The cast succeeds because
            ' only _IVA_098DataTable creates these rows, through NewRowFromBuilder.
            Me.dtIVA_098 = CType(Me.Table, _IVA_098DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each getter reads the raw cell and passes it with the column name to a base
                ' GetField helper. Any conversion, including of a DBNull cell, is left to that
                ' helper.
                Dim objValue As Object
                objValue = MyBase.Item(Me.dtIVA_098.FLAGColumn)
                Return MyBase.GetFieldString(objValue, Me.dtIVA_098.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value stored is whatever SetField leaves in the cell argument. Writing it back
                ' also runs the column checks such as MaxLength.
                MyBase.SetField(MyBase.Item(Me.dtIVA_098.FLAGColumn), Value, Me.dtIVA_098.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim objValue As Object
                objValue = MyBase.Item(Me.dtIVA_098.DatVarColumn)
                Return MyBase.GetFieldString(objValue, Me.dtIVA_098.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Same write pattern as the FLAG setter, so the DatVar column's 6-character
                ' MaxLength applies to the stored value.
                MyBase.SetField(MyBase.Item(Me.dtIVA_098.DatVarColumn), Value, Me.dtIVA_098.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim objValue As Object
                objValue = MyBase.Item(Me.dtIVA_098.OraVarColumn)
                Return MyBase.GetFieldString(objValue, Me.dtIVA_098.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_098.OraVarColumn), Value, Me.dtIVA_098.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim objValue As Object
                objValue = MyBase.Item(Me.dtIVA_098.FlagEditColumn)
                Return MyBase.GetFieldString(objValue, Me.dtIVA_098.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_098.FlagEditColumn), Value, Me.dtIVA_098.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Dim objValue As Object
                objValue = MyBase.Item(Me.dtIVA_098.ChiavePadreColumn)
                Return MyBase.GetFieldString(objValue, Me.dtIVA_098.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ChiavePadre is part of the primary key, so changing it on a row already in the
                ' table can raise a ConstraintException if another row then has the same five key
                ' values.
                MyBase.SetField(MyBase.Item(Me.dtIVA_098.ChiavePadreColumn), Value, Me.dtIVA_098.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim objValue As Object
                objValue = MyBase.Item(Me.dtIVA_098.ChiaveCustomColumn)
                Return MyBase.GetFieldString(objValue, Me.dtIVA_098.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_098.ChiaveCustomColumn), Value, Me.dtIVA_098.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property NumInter() As String
            Get
                Dim objValue As Object
                objValue = MyBase.Item(Me.dtIVA_098.NumInterColumn)
                Return MyBase.GetFieldString(objValue, Me.dtIVA_098.NumInterColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_098.NumInterColumn), Value, Me.dtIVA_098.NumInterColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The property is Short to match the Int16 column type given to InterQua in InitClass.
        ''' </summary>
        Public Property InterQua() As Short
            Get
                Dim objValue As Object
                objValue = MyBase.Item(Me.dtIVA_098.InterQuaColumn)
                Return MyBase.GetFieldShort(objValue, Me.dtIVA_098.InterQuaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_098.InterQuaColumn), Value, Me.dtIVA_098.InterQuaColumn.ColumnName)
            End Set
        End Property

        Public Property Codifica() As String
            Get
                Dim objValue As Object
                objValue = MyBase.Item(Me.dtIVA_098.CodificaColumn)
                Return MyBase.GetFieldString(objValue, Me.dtIVA_098.CodificaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_098.CodificaColumn), Value, Me.dtIVA_098.CodificaColumn.ColumnName)
            End Set
        End Property

        Public Property DesAtt() As String
            Get
                Dim objValue As Object
                objValue = MyBase.Item(Me.dtIVA_098.DesAttColumn)
                Return MyBase.GetFieldString(objValue, Me.dtIVA_098.DesAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_098.DesAttColumn), Value, Me.dtIVA_098.DesAttColumn.ColumnName)
            End Set
        End Property

        Public Property DesIntercalare() As String
            Get
                Dim objValue As Object
                objValue = MyBase.Item(Me.dtIVA_098.DesIntercalareColumn)
                Return MyBase.GetFieldString(objValue, Me.dtIVA_098.DesIntercalareColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_098.DesIntercalareColumn), Value, Me.dtIVA_098.DesIntercalareColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Dim objValue As Object
                objValue = MyBase.Item(Me.dtIVA_098.Sys_IdentityColumn)
                Return MyBase.GetFieldInt(objValue, Me.dtIVA_098.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Overwriting Sys_Identity replaces the value the table generated. Because the
                ' column is in the key, the new value can collide with another row's key.
                MyBase.SetField(MyBase.Item(Me.dtIVA_098.Sys_IdentityColumn), Value, Me.dtIVA_098.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As Integer
            Get
                Dim objValue As Object
                objValue = MyBase.Item(Me.dtIVA_098.Sys_ProcessIdColumn)
                Return MyBase.GetFieldInt(objValue, Me.dtIVA_098.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_ProcessId has no default and cannot be null as a key column, so this setter
                ' or a direct cell write must run before the row is added.
                MyBase.SetField(MyBase.Item(Me.dtIVA_098.Sys_ProcessIdColumn), Value, Me.dtIVA_098.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                Dim objValue As Object
                objValue = MyBase.Item(Me.dtIVA_098.Sys_UserNumberColumn)
                Return MyBase.GetFieldInt(objValue, Me.dtIVA_098.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Like Sys_ProcessId, this key column needs a value before Add_IVA_098Row, or the
                ' add fails on the null.
                MyBase.SetField(MyBase.Item(Me.dtIVA_098.Sys_UserNumberColumn), Value, Me.dtIVA_098.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
