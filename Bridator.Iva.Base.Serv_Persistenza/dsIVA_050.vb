' Defines an in-memory typed dataset with a single table, IVA_050, plus a typed row class whose
' properties read and write the table's columns. The dataset either builds the table from scratch
' through InitClass, or rebuilds it from a serialized XML schema and then merges the data in. The
' table's InitClass defines every column and a three-column primary key, and its NewRowFromBuilder
' makes every new row an _IVA_050Row. Row properties go through the base-class helpers GetField*
' and SetField. Both the dataset and the table cache column and table references in fields, so any
' instance built without InitClass (deserialization, Clone) must call InitVars before those fields
' are used.
Imports System
Imports System.Data
Imports System.Runtime.Remoting.Messaging
Imports System.Data.SqlClient
Imports System.Data.Common
Imports Bridator.Framework.Base.Serv_DefBase
#Region "DATASET"
''' <summary>
''' Serializable so the dataset can be rebuilt through the protected constructor below, which takes
''' SerializationInfo and StreamingContext.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_050
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table. It is set by InitClass or InitVars and returned by the
    ''' _IVA_050 property, and it stays Nothing until one of those runs.
    ''' </summary>
    Private dtIVA_050 As _IVA_050DataTable

    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When a schema string is present, the table is rebuilt from it
    ''' and the data is merged in. Without one, the dataset falls back to the same fresh structure
    ''' that New() creates.
    ''' </summary>
    Protected Sub New( _
            ByVal info As System.Runtime.Serialization.SerializationInfo, _
            ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not strSchema Is Nothing Then
            Dim ds As New System.Data.DataSet()
            ' The schema is read into a scratch DataSet only to recover table structure, name and
            ' constraint settings. No data is read from it at this point.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The wrapper is built with the table-copying constructor, which creates no columns.
            ' The columns arrive through the Merge below.
            If Not ds.Tables("IVA_050") Is Nothing Then
                Me.Tables.Add(New _IVA_050DataTable(ds.Tables("IVA_050")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge add to the empty typed table every column defined
            ' in the scratch schema. Passing False for preserveChanges means incoming values are
            ' not held back in favour of existing ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge, because only then do the columns exist for InitVars to look up
            ' by name.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized row data into the tables that now exist. Both branches above must
        ' finish first so the tables are ready to receive it.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field and, through the table's own InitVars, its column fields. If
    ''' no table named IVA_050 exists, the field stays Nothing and the table's column fields are not
    ''' rebound.
    ''' </summary>
    Friend Sub InitVars()
        dtIVA_050 = CType(Me.Tables("IVA_050"), _IVA_050DataTable)
        If Not dtIVA_050 Is Nothing Then dtIVA_050.InitVars()
    End Sub

    ''' <summary>
    ''' Builds a fresh dataset: one new typed table, whose constructor defines all columns and the
    ''' primary key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_050"
        ' With constraints enforced, duplicate keys and nulls in non-nullable columns raise errors
        ' as soon as rows are added or edited, not later.
        Me.EnforceConstraints = True
        dtIVA_050 = New _IVA_050DataTable()
        Me.Tables.Add(dtIVA_050)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being serialized as a property of its own.
    ''' Table contents reach a deserialized copy through the schema-plus-data path in the
    ''' constructor above.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for Relations. This dataset defines no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear search over the tables for one whose runtime type is exactly objtype. A subclass or
    ''' base type does not match, and Nothing is returned when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _IVA_050() As _IVA_050DataTable
        Get
            Return dtIVA_050
        End Get
    End Property

    ''' <summary>
    ''' The base Clone produces a dataset of the same type. InitVars then points the clone's cached
    ''' table field at the clone's own table, not the source's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_050 = CType(MyBase.Clone(), dsIVA_050)
        cln.InitVars()
        Return cln
    End Function



#Region "Tabella AdEPs"
    ''' <summary>
    ''' Typed table holding the column definitions, cached DataColumn references, typed row access
    ''' and lookup by the three-part key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _IVA_050DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references are cached in these fields so that row properties avoid a name lookup
        ''' on every access. InitClass or InitVars must set them before any row property is used.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcForzaDati As DataColumn
        Private dcCalcolo As DataColumn
        Private dcD1 As DataColumn
        Private dcD51 As DataColumn
        Private dcD52 As DataColumn
        Private dcD53 As DataColumn
        Private dcD54 As DataColumn
        Private dcD55 As DataColumn
        Private dcD56 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Constructor for a fresh table: InitClass creates the columns and key, then fixed
        ''' literals are assigned to the base-class settings for database, year, schema, update
        ''' order and program namespace.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_050")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Constructor used during deserialization. It copies only the name of the given table,
        ''' adds no columns and does not call InitClass, so the caller must add the columns (Merge)
        ''' and then call InitVars.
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
        ''' Looks each column up by name. A name missing from the table leaves its field Nothing,
        ''' and the matching row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcForzaDati = MyBase.Columns("ForzaDati")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcD1 = MyBase.Columns("D1")
            dcD51 = MyBase.Columns("D51")
            dcD52 = MyBase.Columns("D52")
            dcD53 = MyBase.Columns("D53")
            dcD54 = MyBase.Columns("D54")
            dcD55 = MyBase.Columns("D55")
            dcD56 = MyBase.Columns("D56")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Defines every column in a fixed order. Setting MaxLength on string columns makes ADO.NET
        ''' reject longer values; for example, a two-character FLAG raises an ArgumentException.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK extended property is set here on ChiavePadre and ChiaveCustom only, for
            ' readers of ExtendedProperties. The primary key itself is set by the constraint at
            ' the end of this method, and that constraint also includes Sys_NumArc.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 7
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcForzaDati = New DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            MyBase.Columns.Add(dcForzaDati)
            ' Calcolo is a Short column whose setter in the row class accepts only 0 or 1.
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            ' The amount columns D1 and D51–D56 are 64-bit integers with no length limit and allow
            ' nulls.
            dcD1 = New DataColumn("D1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD1)
            dcD51 = New DataColumn("D51", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD51)
            dcD52 = New DataColumn("D52", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD52)
            dcD53 = New DataColumn("D53", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD53)
            dcD54 = New DataColumn("D54", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD54)
            dcD55 = New DataColumn("D55", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD55)
            dcD56 = New DataColumn("D56", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcD56)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Auto-numbered within this in-memory table only: the first row added gets 1, the next
            ' 2, and so on. It says nothing about values stored elsewhere.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Non-nullable with no default, so a row added without a Sys_NumDic value raises
            ' NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The True argument makes this unique constraint the table's primary key, which
            ' FindByKey relies on. Adding a second row with the same ChiavePadre, ChiaveCustom and
            ' Sys_NumArc raises a ConstraintException while constraints are enforced.
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcIVA_050", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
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

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property D1Column() As DataColumn
            Get
                Return dcD1
            End Get
        End Property

        Public ReadOnly Property D51Column() As DataColumn
            Get
                Return dcD51
            End Get
        End Property

        Public ReadOnly Property D52Column() As DataColumn
            Get
                Return dcD52
            End Get
        End Property

        Public ReadOnly Property D53Column() As DataColumn
            Get
                Return dcD53
            End Get
        End Property

        Public ReadOnly Property D54Column() As DataColumn
            Get
                Return dcD54
            End Get
        End Property

        Public ReadOnly Property D55Column() As DataColumn
            Get
                Return dcD55
            End Get
        End Property

        Public ReadOnly Property D56Column() As DataColumn
            Get
                Return dcD56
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
        ''' Number of rows in the table, including rows marked deleted but not yet removed by
        ''' AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based positional access, cast to the typed row. An index outside 0 to Count-1
        ''' throws from the underlying row collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_050Row
            Get
                Return CType(MyBase.Rows(index), _IVA_050Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the dataset's Clone, InitVars rebinds the cached column fields to the clone's
        ''' own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_050DataTable = CType(MyBase.Clone(), _IVA_050DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached. It takes defaults, including the next auto-increment
        ''' Sys_Identity, and joins the table only through Add_IVA_050Row.
        ''' </summary>
        Public Function New_IVA_050Row() As _IVA_050Row
            Return CType(Me.NewRow(), _IVA_050Row)
        End Function

        Public Sub Remove_IVA_050Row(ByVal row As _IVA_050Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks every constraint. A missing Sys_NumDic or a duplicate key triple throws,
        ''' and in that case the row is not added.
        ''' </summary>
        Public Sub Add_IVA_050Row(ByVal row As _IVA_050Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying rows. Because every row is built by NewRowFromBuilder, each
        ''' item can be cast to _IVA_050Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' ADO.NET calls this for every row it creates, so every row in this table is an
        ''' _IVA_050Row. This is what makes the casts in Item, New_IVA_050Row and FindByKey succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _IVA_050Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_050Row)
        End Function

        ''' <summary>
        ''' Key values must be given in the constraint's column order: ChiavePadre, ChiaveCustom,
        ''' Sys_NumArc. Rows.Find returns Nothing when no row matches, so the result may be Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_050Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_050Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row. Each property resolves its column through the cached table and passes the current
    ''' value and the column name to the base-class get and set helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _IVA_050Row
        Inherits DataRowBase

        Private dtIVA_050 As _IVA_050DataTable

        ''' <summary>
        ''' The owning table is cached once here, so property accessors reach the column fields
        ''' without casting Table each time.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_050 = CType(Me.Table, _IVA_050DataTable)
        End Sub

        ''' <summary>
        ''' Each string getter passes the raw field value with its column name to GetFieldString.
        ''' How null is converted is decided there.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim dc As DataColumn = dtIVA_050.FLAGColumn
                Return GetFieldString(Me(dc), dtIVA_050.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The current field value is handed to SetField along with the new value. What
                ' SetField leaves there is what gets stored.
                Dim dc As DataColumn = dtIVA_050.FLAGColumn
                SetField(Me(dc), Value, dtIVA_050.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Dim dc As DataColumn = dtIVA_050.DatVarColumn
                Return GetFieldString(Me(dc), dtIVA_050.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dtIVA_050.DatVarColumn
                SetField(Me(dc), Value, dtIVA_050.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Dim dc As DataColumn = dtIVA_050.OraVarColumn
                Return GetFieldString(Me(dc), dtIVA_050.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dtIVA_050.OraVarColumn
                SetField(Me(dc), Value, dtIVA_050.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Dim dc As DataColumn = dtIVA_050.FlagEditColumn
                Return GetFieldString(Me(dc), dtIVA_050.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dtIVA_050.FlagEditColumn
                SetField(Me(dc), Value, dtIVA_050.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                Dim dc As DataColumn = dtIVA_050.ChiavePadreColumn
                Return GetFieldString(Me(dc), dtIVA_050.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dtIVA_050.ChiavePadreColumn
                SetField(Me(dc), Value, dtIVA_050.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Dim dc As DataColumn = dtIVA_050.ChiaveCustomColumn
                Return GetFieldString(Me(dc), dtIVA_050.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dtIVA_050.ChiaveCustomColumn
                SetField(Me(dc), Value, dtIVA_050.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ForzaDati() As String
            Get
                Dim dc As DataColumn = dtIVA_050.ForzaDatiColumn
                Return GetFieldString(Me(dc), dtIVA_050.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dtIVA_050.ForzaDatiColumn
                SetField(Me(dc), Value, dtIVA_050.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        Public Property Calcolo() As Short
            Get
                Dim dc As DataColumn = dtIVA_050.CalcoloColumn
                Return GetFieldShort(Me(dc), dtIVA_050.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Only the values 0 and 1 are accepted. For example, Value 1 gives "1", which is
                ' found in "0|1", so the value is stored; Value 2 gives "2", which is not found,
                ' so a message box is shown and the field keeps its previous value.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella IVA_050", Value.ToString))
                Else
                    Dim dc As DataColumn = dtIVA_050.CalcoloColumn
                    SetField(Me(dc), Value, dtIVA_050.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The parameterless getter always passes False for the third GetFieldlong argument. The
        ''' D1(bolNegative) overload below lets the caller choose that flag.
        ''' </summary>
        Public Property D1() As Long
            Get
                Dim dc As DataColumn = dtIVA_050.D1Column
                Return GetFieldlong(Me(dc), dtIVA_050.D1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIVA_050.D1Column
                SetField(Me(dc), Value, dtIVA_050.D1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that passes the caller's flag straight through to GetFieldlong. The
        ''' same pair of accessors is repeated for D51 to D56.
        ''' </summary>
        Public ReadOnly Property D1(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIVA_050.D1Column
                Return GetFieldlong(Me(dc), dtIVA_050.D1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D51() As Long
            Get
                Dim dc As DataColumn = dtIVA_050.D51Column
                Return GetFieldlong(Me(dc), dtIVA_050.D51Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIVA_050.D51Column
                SetField(Me(dc), Value, dtIVA_050.D51Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D51(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIVA_050.D51Column
                Return GetFieldlong(Me(dc), dtIVA_050.D51Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D52() As Long
            Get
                Dim dc As DataColumn = dtIVA_050.D52Column
                Return GetFieldlong(Me(dc), dtIVA_050.D52Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIVA_050.D52Column
                SetField(Me(dc), Value, dtIVA_050.D52Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D52(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIVA_050.D52Column
                Return GetFieldlong(Me(dc), dtIVA_050.D52Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D53() As Long
            Get
                Dim dc As DataColumn = dtIVA_050.D53Column
                Return GetFieldlong(Me(dc), dtIVA_050.D53Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIVA_050.D53Column
                SetField(Me(dc), Value, dtIVA_050.D53Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D53(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIVA_050.D53Column
                Return GetFieldlong(Me(dc), dtIVA_050.D53Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D54() As Long
            Get
                Dim dc As DataColumn = dtIVA_050.D54Column
                Return GetFieldlong(Me(dc), dtIVA_050.D54Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIVA_050.D54Column
                SetField(Me(dc), Value, dtIVA_050.D54Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D54(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIVA_050.D54Column
                Return GetFieldlong(Me(dc), dtIVA_050.D54Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D55() As Long
            Get
                Dim dc As DataColumn = dtIVA_050.D55Column
                Return GetFieldlong(Me(dc), dtIVA_050.D55Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIVA_050.D55Column
                SetField(Me(dc), Value, dtIVA_050.D55Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D55(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIVA_050.D55Column
                Return GetFieldlong(Me(dc), dtIVA_050.D55Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D56() As Long
            Get
                Dim dc As DataColumn = dtIVA_050.D56Column
                Return GetFieldlong(Me(dc), dtIVA_050.D56Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIVA_050.D56Column
                SetField(Me(dc), Value, dtIVA_050.D56Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D56(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIVA_050.D56Column
                Return GetFieldlong(Me(dc), dtIVA_050.D56Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Third part of the primary key. Changing it on a row already in the table is checked
        ''' against the unique constraint, so a clash with another row's key raises a
        ''' ConstraintException.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Dim dc As DataColumn = dtIVA_050.Sys_NumArcColumn
                Return GetFieldString(Me(dc), dtIVA_050.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dtIVA_050.Sys_NumArcColumn
                SetField(Me(dc), Value, dtIVA_050.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Writing this property overrides the auto-increment value. The column has no uniqueness
        ''' constraint, so duplicate values are not rejected here.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim dc As DataColumn = dtIVA_050.Sys_IdentityColumn
                Return GetFieldInt(Me(dc), dtIVA_050.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim dc As DataColumn = dtIVA_050.Sys_IdentityColumn
                SetField(Me(dc), Value, dtIVA_050.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Must hold a value before the row is added, because the column does not allow nulls.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Dim dc As DataColumn = dtIVA_050.Sys_NumDicColumn
                Return GetFieldInt(Me(dc), dtIVA_050.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim dc As DataColumn = dtIVA_050.Sys_NumDicColumn
                SetField(Me(dc), Value, dtIVA_050.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

#End Region

End Class
#End Region
