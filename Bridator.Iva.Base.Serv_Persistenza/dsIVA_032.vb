' Defines a typed ADO.NET DataSet that holds one table, IVA_032, along with the typed table and
' row classes used to read and write its columns. A new instance builds the table and all of its
' columns in code through InitClass. The serialization constructor instead rebuilds the table from
' a stored XML schema, merges that schema into a typed table, and only then binds the cached
' column fields through InitVars. The table class keeps one DataColumn field per column, and every
' row accessor goes through those fields, so they must be bound after the columns exist and
' rebound after a Clone. Values pass through conversion helpers of the framework base classes, two
' Short columns accept only 0 or 1, and rows are unique on ChiavePadre, ChiaveCustom and
' Sys_NumArc, the key that FindByKey searches.
Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class dsIVA_032
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, kept in step with the entry named IVA_032 in Tables. It
    ''' is Nothing when a deserialized schema carried no such table, and then the _IVA_032 property
    ''' returns Nothing too.
    ''' </summary>
    Private dtIVA_032 As _IVA_032DataTable

    ''' <summary>
    ''' Builds an empty dataset whose single table and columns come from InitClass, so it is ready
    ''' for rows as soon as construction ends.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub

    ''' <summary>
    ''' Deserialization path: the stored schema is rebuilt first and the row data is read last,
    ''' because the data can only land in columns that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        ' GetValue is asked for a String stored under the "XmlSchema" name; a Nothing value sends
        ' construction down the InitClass branch instead.
        Dim schema As String = CType(info.GetValue("XmlSchema",  GetType(string)),String)
        If (Not (schema) Is Nothing) Then
            ' A temporary DataSet receives the schema alone, so the table and column definitions
            ' can be read before anything is copied into this instance.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(schema)))
            ' The stored schema may lack the table; in that case no typed table is added, and the
            ' field stays Nothing after InitVars.
            If (Not (ds.Tables("IVA_032")) Is Nothing) Then
                ' The typed table is added under the schema's table name before Merge runs, so
                ' Merge fills this _IVA_032DataTable by name instead of creating a plain
                ' DataTable. That constructor copies only the name, so the columns arrive through
                ' Merge.
                Me.Tables.Add(New _IVA_032DataTable(ds.Tables("IVA_032")))
            End If
            ' The name and constraint enforcement come from the stored schema rather than from the
            ' InitClass defaults, and they are set before the merge.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The source holds no rows, so the merge moves schema only. MissingSchemaAction.Add
            ' adds each column and constraint the typed table lacks, and false for preserveChanges
            ' has nothing to preserve here.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Binding must follow the merge: before it the typed table has no columns, and every
            ' cached column field would stay Nothing.
            Me.InitVars
        Else
            ' Without a stored schema the instance is built exactly as the public constructor
            ' builds it.
            Me.InitClass
        End If
        ' Runs on both branches and reads the serialized row data into the tables that now exist;
        ' it is a protected member of the base DataSet.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field and, through it, the table's column fields to the objects
    ''' currently in Tables. It is needed after deserialization and after Clone, where the table in
    ''' Tables was not produced by InitClass of this instance.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables("IVA_032") yields Nothing when no table has that name, and CType passes that
        ' Nothing on. A table under that name that is not an _IVA_032DataTable makes CType throw
        ' InvalidCastException.
        Me.dtIVA_032 = CType(Me.Tables("IVA_032"), _IVA_032DataTable)
        ' Guard for schemas without the table: the dataset stays usable but has no typed table to
        ' bind.
        If (Not (Me.dtIVA_032) Is Nothing) Then
            Me.dtIVA_032.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Creates the default schema: it sets the dataset name, turns constraint checking on, and adds
    ''' one newly built typed table whose own constructor has already created the columns and key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_032"
        ' With enforcement on, the three-column key is checked on every row add or key change, so
        ' a duplicate raises ConstraintException at once rather than later when enforcement is
        ' switched back on.
        Me.EnforceConstraints = true
        Me.dtIVA_032 = New _IVA_032DataTable
        ' The same object is stored in the field and in Tables, so _IVA_032 and Tables("IVA_032")
        ' return one instance.
        Me.Tables.Add(Me.dtIVA_032)
    End Sub

    ''' <summary>
    ''' Reports the Tables collection as not needing serialization as a property, since the class
    ''' recreates its table itself in InitClass or from the stored schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' Same for Relations; the schema built here defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' Linear search of Tables for the first table whose runtime type is exactly objtype, returned
    ''' as DataTableBase. The result is Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tbl As System.Data.DataTable
        For Each tbl In Me.Tables
            ' Object.Equals on two Type objects is an exact match, so a base type does not match a
            ' derived table. Example: passing GetType(dsIVA_032._IVA_032DataTable) returns the
            ' IVA_032 table, while passing GetType(DataTableBase) returns Nothing, because no
            ' table's runtime type is that base class itself.
            If Object.Equals(tbl.GetType, objtype) Then
                ' The cast holds for the typed table, which inherits DataTableBase; a match on a
                ' table type outside that hierarchy would throw InvalidCastException here.
                Return CType(tbl, DataTableBase)
            End If
        Next
        ' Reached when the loop finds no match, including when Tables is empty.
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed shortcut to the single table. It is Nothing only in the deserialization case where the
    ''' stored schema had no IVA_032 table.
    ''' </summary>
    Public ReadOnly Property _IVA_032() As _IVA_032DataTable
        Get
            Return Me.dtIVA_032
        End Get
    End Property

    ''' <summary>
    ''' Returns a copy of the schema without rows. The base Clone builds the new instance and its
    ''' tables on its own.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsIVA_032 = CType(MyBase.Clone, dsIVA_032)
        ' InitVars points the copy's cached table and column fields at the table that now sits in
        ' the copy's own Tables collection.
        cln.InitVars
        Return cln
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _IVA_032DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects, one per column. InitClass creates them for a new table, and
        ''' InitVars looks them up by name for a table whose columns came from elsewhere. Every
        ''' typed row accessor reads through these fields, so a column absent by name leaves its
        ''' field Nothing, and that accessor then fails.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn

        Private dcDatVar As Global.System.Data.DataColumn

        Private dcOraVar As Global.System.Data.DataColumn

        Private dcFlagEdit As Global.System.Data.DataColumn

        Private dcChiavePadre As Global.System.Data.DataColumn

        Private dcChiaveCustom As Global.System.Data.DataColumn

        Private dcForzaDati As Global.System.Data.DataColumn

        Private dcCalcJ As Global.System.Data.DataColumn

        Private dcCalcImposta As Global.System.Data.DataColumn

        Private dcJ1c1 As Global.System.Data.DataColumn

        Private dcJ1c2 As Global.System.Data.DataColumn

        Private dcJ2c1 As Global.System.Data.DataColumn

        Private dcJ2c2 As Global.System.Data.DataColumn

        Private dcJ3c1 As Global.System.Data.DataColumn

        Private dcJ3c2 As Global.System.Data.DataColumn

        Private dcJ4c1 As Global.System.Data.DataColumn

        Private dcJ4c2 As Global.System.Data.DataColumn

        Private dcJ5c1 As Global.System.Data.DataColumn

        Private dcJ5c2 As Global.System.Data.DataColumn

        Private dcJ6c1 As Global.System.Data.DataColumn

        Private dcJ6c2 As Global.System.Data.DataColumn

        Private dcJ7c1 As Global.System.Data.DataColumn

        Private dcJ7c2 As Global.System.Data.DataColumn

        Private dcJ8c1 As Global.System.Data.DataColumn

        Private dcJ8c2 As Global.System.Data.DataColumn

        Private dcJ9c1 As Global.System.Data.DataColumn

        Private dcJ9c2 As Global.System.Data.DataColumn

        Private dcJ10c1 As Global.System.Data.DataColumn

        Private dcJ10c2 As Global.System.Data.DataColumn

        Private dcJ11c1 As Global.System.Data.DataColumn

        Private dcJ11c2 As Global.System.Data.DataColumn

        Private dcJ12c1 As Global.System.Data.DataColumn

        Private dcJ12c2 As Global.System.Data.DataColumn

        Private dcJ13c1 As Global.System.Data.DataColumn

        Private dcJ13c2 As Global.System.Data.DataColumn

        Private dcJ14c1 As Global.System.Data.DataColumn

        Private dcJ14c2 As Global.System.Data.DataColumn

        Private dcJ15c1 As Global.System.Data.DataColumn

        Private dcJ15c2 As Global.System.Data.DataColumn

        Private dcJ16c1 As Global.System.Data.DataColumn

        Private dcJ16c2 As Global.System.Data.DataColumn

        Private dcJ17c1 As Global.System.Data.DataColumn

        Private dcJ17c2 As Global.System.Data.DataColumn

        Private dcJ18c1 As Global.System.Data.DataColumn

        Private dcJ18c2 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Index 19 has only a c2 column; there is no J19c1 field, column or accessor.
        ''' </summary>
        Private dcJ19c2 As Global.System.Data.DataColumn

        Private dcCalcJ9 As Global.System.Data.DataColumn

        Private dcJ9Ripc1 As Global.System.Data.DataColumn

        Private dcJ9Ripc2 As Global.System.Data.DataColumn

        Private dcSys_NumArc As Global.System.Data.DataColumn

        Private dcSys_Identity As Global.System.Data.DataColumn

        Private dcSys_NumDic As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds a new table named IVA_032 with all its columns and its key through InitClass,
        ''' then assigns the DataTableBase settings.
        ''' </summary>
        Friend Sub New()
            ' The name passed here is the one the dataset looks up with Tables("IVA_032");
            ' changing it breaks InitVars and the deserialization branch.
            MyBase.New("IVA_032")
            Me.InitClass
            ' The database, year, schema, update order and program settings belong to
            ' DataTableBase. The second constructor assigns the same literals, so the two must be
            ' changed together.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Copies only the table name from the given table and adds no columns. The caller must
        ''' bring the columns in, as the dataset does with Merge, and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Only TableName is read from the argument, so a Nothing argument throws here before
            ' any setting is assigned.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Looks each column up by name in Columns and stores it in its field; an absent name gives
        ''' Nothing for that field. Called after deserialization through the dataset's InitVars and
        ''' by Clone.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadre = Me.Columns("ChiavePadre")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcForzaDati = Me.Columns("ForzaDati")
            Me.dcCalcJ = Me.Columns("CalcJ")
            Me.dcCalcImposta = Me.Columns("CalcImposta")
            Me.dcJ1c1 = Me.Columns("J1c1")
            Me.dcJ1c2 = Me.Columns("J1c2")
            Me.dcJ2c1 = Me.Columns("J2c1")
            Me.dcJ2c2 = Me.Columns("J2c2")
            Me.dcJ3c1 = Me.Columns("J3c1")
            Me.dcJ3c2 = Me.Columns("J3c2")
            Me.dcJ4c1 = Me.Columns("J4c1")
            Me.dcJ4c2 = Me.Columns("J4c2")
            Me.dcJ5c1 = Me.Columns("J5c1")
            Me.dcJ5c2 = Me.Columns("J5c2")
            Me.dcJ6c1 = Me.Columns("J6c1")
            Me.dcJ6c2 = Me.Columns("J6c2")
            Me.dcJ7c1 = Me.Columns("J7c1")
            Me.dcJ7c2 = Me.Columns("J7c2")
            Me.dcJ8c1 = Me.Columns("J8c1")
            Me.dcJ8c2 = Me.Columns("J8c2")
            Me.dcJ9c1 = Me.Columns("J9c1")
            Me.dcJ9c2 = Me.Columns("J9c2")
            Me.dcJ10c1 = Me.Columns("J10c1")
            Me.dcJ10c2 = Me.Columns("J10c2")
            Me.dcJ11c1 = Me.Columns("J11c1")
            Me.dcJ11c2 = Me.Columns("J11c2")
            Me.dcJ12c1 = Me.Columns("J12c1")
            Me.dcJ12c2 = Me.Columns("J12c2")
            Me.dcJ13c1 = Me.Columns("J13c1")
            Me.dcJ13c2 = Me.Columns("J13c2")
            Me.dcJ14c1 = Me.Columns("J14c1")
            Me.dcJ14c2 = Me.Columns("J14c2")
            Me.dcJ15c1 = Me.Columns("J15c1")
            Me.dcJ15c2 = Me.Columns("J15c2")
            Me.dcJ16c1 = Me.Columns("J16c1")
            Me.dcJ16c2 = Me.Columns("J16c2")
            Me.dcJ17c1 = Me.Columns("J17c1")
            Me.dcJ17c2 = Me.Columns("J17c2")
            Me.dcJ18c1 = Me.Columns("J18c1")
            Me.dcJ18c2 = Me.Columns("J18c2")
            Me.dcJ19c2 = Me.Columns("J19c2")
            Me.dcCalcJ9 = Me.Columns("CalcJ9")
            Me.dcJ9Ripc1 = Me.Columns("J9Ripc1")
            Me.dcJ9Ripc2 = Me.Columns("J9Ripc2")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Builds every column in order, then the unique key. String columns get a MaxLength, which
        ''' DataColumn enforces when a value is set. For example, assigning a two-character string
        ''' to FLAG, limited to one character, raises an ArgumentException.
        ''' </summary>
        Private Sub InitClass()
            ' Each column starts with no expression and maps to an XML element, so it is written
            ' as a child element when the table is serialized to XML.
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' DatVar accepts at most six characters and OraVar below at most four; longer strings
            ' are rejected by the column.
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New Global.System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is only a tag stored on the column; the key itself is the
            ' UniqueConstraint created at the end of this method.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Second key column, limited to seven characters, so a longer key value is rejected
            ' before any uniqueness check.
            Me.dcChiaveCustom.MaxLength = 7
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcChiaveCustom)
            Me.dcForzaDati = New Global.System.Data.DataColumn("ForzaDati", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcForzaDati.MaxLength = 1
            Me.Columns.Add(Me.dcForzaDati)
            ' CalcJ is a nullable Short column with no default; the row setter limits what it
            ' accepts to 0 or 1.
            Me.dcCalcJ = New Global.System.Data.DataColumn("CalcJ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcJ)
            ' CalcImposta is also Short but has no restricted setter in the row class.
            Me.dcCalcImposta = New Global.System.Data.DataColumn("CalcImposta", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcImposta)
            ' The J columns are all Long with no MaxLength and no default, so a new row holds
            ' DBNull in each of them until a value is set.
            Me.dcJ1c1 = New Global.System.Data.DataColumn("J1c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ1c1)
            Me.dcJ1c2 = New Global.System.Data.DataColumn("J1c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ1c2)
            Me.dcJ2c1 = New Global.System.Data.DataColumn("J2c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ2c1)
            Me.dcJ2c2 = New Global.System.Data.DataColumn("J2c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ2c2)
            Me.dcJ3c1 = New Global.System.Data.DataColumn("J3c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ3c1)
            Me.dcJ3c2 = New Global.System.Data.DataColumn("J3c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ3c2)
            Me.dcJ4c1 = New Global.System.Data.DataColumn("J4c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ4c1)
            Me.dcJ4c2 = New Global.System.Data.DataColumn("J4c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ4c2)
            Me.dcJ5c1 = New Global.System.Data.DataColumn("J5c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ5c1)
            Me.dcJ5c2 = New Global.System.Data.DataColumn("J5c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ5c2)
            Me.dcJ6c1 = New Global.System.Data.DataColumn("J6c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ6c1)
            Me.dcJ6c2 = New Global.System.Data.DataColumn("J6c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ6c2)
            Me.dcJ7c1 = New Global.System.Data.DataColumn("J7c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ7c1)
            Me.dcJ7c2 = New Global.System.Data.DataColumn("J7c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ7c2)
            Me.dcJ8c1 = New Global.System.Data.DataColumn("J8c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ8c1)
            Me.dcJ8c2 = New Global.System.Data.DataColumn("J8c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ8c2)
            Me.dcJ9c1 = New Global.System.Data.DataColumn("J9c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ9c1)
            Me.dcJ9c2 = New Global.System.Data.DataColumn("J9c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ9c2)
            Me.dcJ10c1 = New Global.System.Data.DataColumn("J10c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ10c1)
            Me.dcJ10c2 = New Global.System.Data.DataColumn("J10c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ10c2)
            Me.dcJ11c1 = New Global.System.Data.DataColumn("J11c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ11c1)
            Me.dcJ11c2 = New Global.System.Data.DataColumn("J11c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ11c2)
            Me.dcJ12c1 = New Global.System.Data.DataColumn("J12c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ12c1)
            Me.dcJ12c2 = New Global.System.Data.DataColumn("J12c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ12c2)
            Me.dcJ13c1 = New Global.System.Data.DataColumn("J13c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ13c1)
            Me.dcJ13c2 = New Global.System.Data.DataColumn("J13c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ13c2)
            Me.dcJ14c1 = New Global.System.Data.DataColumn("J14c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ14c1)
            Me.dcJ14c2 = New Global.System.Data.DataColumn("J14c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ14c2)
            Me.dcJ15c1 = New Global.System.Data.DataColumn("J15c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ15c1)
            Me.dcJ15c2 = New Global.System.Data.DataColumn("J15c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ15c2)
            Me.dcJ16c1 = New Global.System.Data.DataColumn("J16c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ16c1)
            Me.dcJ16c2 = New Global.System.Data.DataColumn("J16c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ16c2)
            Me.dcJ17c1 = New Global.System.Data.DataColumn("J17c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ17c1)
            Me.dcJ17c2 = New Global.System.Data.DataColumn("J17c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ17c2)
            Me.dcJ18c1 = New Global.System.Data.DataColumn("J18c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ18c1)
            Me.dcJ18c2 = New Global.System.Data.DataColumn("J18c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ18c2)
            Me.dcJ19c2 = New Global.System.Data.DataColumn("J19c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ19c2)
            ' CalcJ9 is built like CalcJ: a Short column whose row setter accepts only 0 or 1.
            Me.dcCalcJ9 = New Global.System.Data.DataColumn("CalcJ9", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcJ9)
            ' J9Ripc1 and J9Ripc2 are plain Long columns like the J columns, with the same paired
            ' accessors in the row class.
            Me.dcJ9Ripc1 = New Global.System.Data.DataColumn("J9Ripc1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ9Ripc1)
            Me.dcJ9Ripc2 = New Global.System.Data.DataColumn("J9Ripc2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcJ9Ripc2)
            ' Third key column; its three-character limit bounds every key value stored here.
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' Integer counter filled by the table itself. With seed 1 and step 1, rows created
            ' through NewRow receive 1, 2, 3 in turn unless an explicit value replaces the
            ' generated one.
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Not nullable, but the auto-increment value means a new row already holds a number,
            ' so this rule does not block Rows.Add.
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' Not nullable and with no default, so a row must be given a Sys_NumDic before
            ' Rows.Add, which otherwise throws NoNullAllowedException.
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            Me.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes these three columns the table's primary key. This also makes
            ' them non-nullable and gives Rows.Find its search order. With the default
            ' case-insensitive comparison, two rows whose keys differ only in letter case count as
            ' duplicates.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("UqcIVA_032", New Global.System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, true))
        End Sub

        ''' <summary>
        ''' The column properties return the cached fields and are Nothing until InitClass or
        ''' InitVars has bound them. The row accessors also use them to supply column names to the
        ''' base helpers.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ForzaDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property

        Public ReadOnly Property CalcJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcJ
            End Get
        End Property

        Public ReadOnly Property CalcImpostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcImposta
            End Get
        End Property

        Public ReadOnly Property J1c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ1c1
            End Get
        End Property

        Public ReadOnly Property J1c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ1c2
            End Get
        End Property

        Public ReadOnly Property J2c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ2c1
            End Get
        End Property

        Public ReadOnly Property J2c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ2c2
            End Get
        End Property

        Public ReadOnly Property J3c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ3c1
            End Get
        End Property

        Public ReadOnly Property J3c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ3c2
            End Get
        End Property

        Public ReadOnly Property J4c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ4c1
            End Get
        End Property

        Public ReadOnly Property J4c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ4c2
            End Get
        End Property

        Public ReadOnly Property J5c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ5c1
            End Get
        End Property

        Public ReadOnly Property J5c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ5c2
            End Get
        End Property

        Public ReadOnly Property J6c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ6c1
            End Get
        End Property

        Public ReadOnly Property J6c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ6c2
            End Get
        End Property

        Public ReadOnly Property J7c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ7c1
            End Get
        End Property

        Public ReadOnly Property J7c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ7c2
            End Get
        End Property

        Public ReadOnly Property J8c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ8c1
            End Get
        End Property

        Public ReadOnly Property J8c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ8c2
            End Get
        End Property

        Public ReadOnly Property J9c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ9c1
            End Get
        End Property

        Public ReadOnly Property J9c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ9c2
            End Get
        End Property

        Public ReadOnly Property J10c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ10c1
            End Get
        End Property

        Public ReadOnly Property J10c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ10c2
            End Get
        End Property

        Public ReadOnly Property J11c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ11c1
            End Get
        End Property

        Public ReadOnly Property J11c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ11c2
            End Get
        End Property

        Public ReadOnly Property J12c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ12c1
            End Get
        End Property

        Public ReadOnly Property J12c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ12c2
            End Get
        End Property

        Public ReadOnly Property J13c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ13c1
            End Get
        End Property

        Public ReadOnly Property J13c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ13c2
            End Get
        End Property

        Public ReadOnly Property J14c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ14c1
            End Get
        End Property

        Public ReadOnly Property J14c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ14c2
            End Get
        End Property

        Public ReadOnly Property J15c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ15c1
            End Get
        End Property

        Public ReadOnly Property J15c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ15c2
            End Get
        End Property

        Public ReadOnly Property J16c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ16c1
            End Get
        End Property

        Public ReadOnly Property J16c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ16c2
            End Get
        End Property

        Public ReadOnly Property J17c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ17c1
            End Get
        End Property

        Public ReadOnly Property J17c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ17c2
            End Get
        End Property

        Public ReadOnly Property J18c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ18c1
            End Get
        End Property

        Public ReadOnly Property J18c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ18c2
            End Get
        End Property

        Public ReadOnly Property J19c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ19c2
            End Get
        End Property

        Public ReadOnly Property CalcJ9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcJ9
            End Get
        End Property

        Public ReadOnly Property J9Ripc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ9Ripc1
            End Get
        End Property

        Public ReadOnly Property J9Ripc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcJ9Ripc2
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that are still waiting for
        ''' AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based index into Rows. An index outside 0 to Count - 1 throws, and a Deleted row at
        ''' a valid index is returned, but its current values cannot be read.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_032Row
            Get
                ' The cast holds because every row of this table is created by NewRowFromBuilder
                ' as an _IVA_032Row.
                Return CType(Me.Rows(index), _IVA_032Row)
            End Get
        End Property

        ''' <summary>
        ''' Returns an empty table with the same columns, constraints and settings copied by the
        ''' base Clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _IVA_032DataTable = CType(MyBase.Clone, _IVA_032DataTable)
            ' InitVars rebinds the clone's fields to its own columns, so its accessors never reach
            ' this table's column objects.
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached: it carries default and auto-increment values but is not in the
        ''' table until Add_IVA_032Row, and the key constraint is checked only then.
        ''' </summary>
        Public Function New_IVA_032Row() As _IVA_032Row
            Return CType(Me.NewRow, _IVA_032Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out entirely instead of marking it Deleted, so no deletion
        ''' remains in the change set for a later update.
        ''' </summary>
        Public Sub Remove_IVA_032Row(ByVal row As _IVA_032Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Fails with NoNullAllowedException if Sys_NumDic or a key column is still null, and with
        ''' ConstraintException if the key repeats an existing row.
        ''' </summary>
        Public Sub Add_IVA_032Row(ByVal row As _IVA_032Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Iterates the same Rows collection, so each item is an _IVA_032Row typed as Object, and
        ''' Deleted rows are included.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Every row the table creates, whether through NewRow or while loading or merging data, is
        ''' built here as an _IVA_032Row. This is what makes the casts in Item, New_IVA_032Row and
        ''' FindByKey hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _IVA_032Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row type to use where it creates arrays of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_IVA_032Row)
        End Function

        ''' <summary>
        ''' Searches the primary-key index. The arguments must follow the key order ChiavePadre,
        ''' ChiaveCustom, Sys_NumArc, and the result is Nothing when no row matches. A table without
        ''' a primary key makes Rows.Find throw MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_032Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_032Row)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _IVA_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The owning table, cast once so every accessor can reach the typed column properties
        ''' without casting Me.Table again.
        ''' </summary>
        Private dtIVA_032 As _IVA_032DataTable

        ''' <summary>
        ''' Reached through NewRowFromBuilder, so Me.Table is the _IVA_032DataTable that asked for
        ''' the row, and the cast below holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_032 = CType(Me.Table, _IVA_032DataTable)
        End Sub

        ''' <summary>
        ''' The string accessors share one pattern. In the getter, Me(column) reads the row's
        ''' current value, and GetFieldString receives that value plus the column name for its
        ''' conversion. Reading a Deleted row fails at Me(column), before the helper is called.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_032.FLAGColumn), Me.dtIVA_032.FLAGColumn.ColumnName)
            End Get
            Set
                ' The setter hands SetField the column's cell, the new value and the column name;
                ' the type argument matches the column's DataType.
                Me.SetField(Of String)(Me(Me.dtIVA_032.FLAGColumn), value, Me.dtIVA_032.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_032.DatVarColumn), Me.dtIVA_032.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_032.DatVarColumn), value, Me.dtIVA_032.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_032.OraVarColumn), Me.dtIVA_032.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_032.OraVarColumn), value, Me.dtIVA_032.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_032.FlagEditColumn), Me.dtIVA_032.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_032.FlagEditColumn), value, Me.dtIVA_032.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre is the first key column. A write that reaches the column on a row already in
        ''' the table re-checks the unique key, so a clash raises ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_032.ChiavePadreColumn), Me.dtIVA_032.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_032.ChiavePadreColumn), value, Me.dtIVA_032.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second key column; the same key check applies to any write that reaches it.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_032.ChiaveCustomColumn), Me.dtIVA_032.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_032.ChiaveCustomColumn), value, Me.dtIVA_032.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_032.ForzaDatiColumn), Me.dtIVA_032.ForzaDatiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_032.ForzaDatiColumn), value, Me.dtIVA_032.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter goes through GetFieldShort; only the setter restricts values.
        ''' </summary>
        Public Property CalcJ() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_032.CalcJColumn), Me.dtIVA_032.CalcJColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Short.ToString of an accepted value is "0" or "1", and no other Short produces a
                ' substring of "0|1". For example, 2 gives "2", -1 gives "-1" and 10 gives "10",
                ' and none of them is found.
                If Not ("0|1".Contains(value.ToString)) Then
                    ' A rejected value shows a modal message box and leaves the column unchanged,
                    ' with no exception raised for the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcJ della tabella IVA_032", value.ToString))
                    Exit Property
                End If
                ' Reached only for 0 or 1, so this column holds nothing else when written through
                ' this property.
                Me.SetField(Of Short)(Me(Me.dtIVA_032.CalcJColumn), value, Me.dtIVA_032.CalcJColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike CalcJ, this setter has no range check, and any Short is passed straight to
        ''' SetField.
        ''' </summary>
        Public Property CalcImposta() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_032.CalcImpostaColumn), Me.dtIVA_032.CalcImpostaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtIVA_032.CalcImpostaColumn), value, Me.dtIVA_032.CalcImpostaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Long accessors come in pairs. The plain property passes False as the third argument
        ''' of GetFieldlong, while the overload with bolNegative passes the caller's flag; both read
        ''' the same column.
        ''' </summary>
        Public Property J1c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J1c1Column), Me.dtIVA_032.J1c1Column.ColumnName, False)
            End Get
            Set
                ' Writes go through SetField(Of Long) whatever flag a reader uses; there is no
                ' setter on the overload.
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J1c1Column), value, Me.dtIVA_032.J1c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload; Visual Basic picks it when an argument is supplied, as in
        ''' row.J1c1(True) versus row.J1c1.
        ''' </summary>
        Public ReadOnly Property J1c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J1c1Column), Me.dtIVA_032.J1c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J1c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J1c2Column), Me.dtIVA_032.J1c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J1c2Column), value, Me.dtIVA_032.J1c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J1c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J1c2Column), Me.dtIVA_032.J1c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J2c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J2c1Column), Me.dtIVA_032.J2c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J2c1Column), value, Me.dtIVA_032.J2c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J2c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J2c1Column), Me.dtIVA_032.J2c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J2c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J2c2Column), Me.dtIVA_032.J2c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J2c2Column), value, Me.dtIVA_032.J2c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J2c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J2c2Column), Me.dtIVA_032.J2c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J3c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J3c1Column), Me.dtIVA_032.J3c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J3c1Column), value, Me.dtIVA_032.J3c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J3c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J3c1Column), Me.dtIVA_032.J3c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J3c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J3c2Column), Me.dtIVA_032.J3c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J3c2Column), value, Me.dtIVA_032.J3c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J3c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J3c2Column), Me.dtIVA_032.J3c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J4c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J4c1Column), Me.dtIVA_032.J4c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J4c1Column), value, Me.dtIVA_032.J4c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J4c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J4c1Column), Me.dtIVA_032.J4c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J4c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J4c2Column), Me.dtIVA_032.J4c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J4c2Column), value, Me.dtIVA_032.J4c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J4c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J4c2Column), Me.dtIVA_032.J4c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J5c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J5c1Column), Me.dtIVA_032.J5c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J5c1Column), value, Me.dtIVA_032.J5c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J5c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J5c1Column), Me.dtIVA_032.J5c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J5c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J5c2Column), Me.dtIVA_032.J5c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J5c2Column), value, Me.dtIVA_032.J5c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J5c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J5c2Column), Me.dtIVA_032.J5c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J6c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J6c1Column), Me.dtIVA_032.J6c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J6c1Column), value, Me.dtIVA_032.J6c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J6c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J6c1Column), Me.dtIVA_032.J6c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J6c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J6c2Column), Me.dtIVA_032.J6c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J6c2Column), value, Me.dtIVA_032.J6c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J6c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J6c2Column), Me.dtIVA_032.J6c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J7c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J7c1Column), Me.dtIVA_032.J7c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J7c1Column), value, Me.dtIVA_032.J7c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J7c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J7c1Column), Me.dtIVA_032.J7c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J7c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J7c2Column), Me.dtIVA_032.J7c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J7c2Column), value, Me.dtIVA_032.J7c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J7c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J7c2Column), Me.dtIVA_032.J7c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J8c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J8c1Column), Me.dtIVA_032.J8c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J8c1Column), value, Me.dtIVA_032.J8c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J8c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J8c1Column), Me.dtIVA_032.J8c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J8c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J8c2Column), Me.dtIVA_032.J8c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J8c2Column), value, Me.dtIVA_032.J8c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J8c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J8c2Column), Me.dtIVA_032.J8c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' J9c1 and J9c2 follow the same pattern as the other J columns; the separate CalcJ9,
        ''' J9Ripc1 and J9Ripc2 columns have their own accessors below.
        ''' </summary>
        Public Property J9c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J9c1Column), Me.dtIVA_032.J9c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J9c1Column), value, Me.dtIVA_032.J9c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J9c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J9c1Column), Me.dtIVA_032.J9c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J9c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J9c2Column), Me.dtIVA_032.J9c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J9c2Column), value, Me.dtIVA_032.J9c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J9c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J9c2Column), Me.dtIVA_032.J9c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J10c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J10c1Column), Me.dtIVA_032.J10c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J10c1Column), value, Me.dtIVA_032.J10c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J10c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J10c1Column), Me.dtIVA_032.J10c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J10c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J10c2Column), Me.dtIVA_032.J10c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J10c2Column), value, Me.dtIVA_032.J10c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J10c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J10c2Column), Me.dtIVA_032.J10c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J11c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J11c1Column), Me.dtIVA_032.J11c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J11c1Column), value, Me.dtIVA_032.J11c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J11c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J11c1Column), Me.dtIVA_032.J11c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J11c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J11c2Column), Me.dtIVA_032.J11c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J11c2Column), value, Me.dtIVA_032.J11c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J11c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J11c2Column), Me.dtIVA_032.J11c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J12c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J12c1Column), Me.dtIVA_032.J12c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J12c1Column), value, Me.dtIVA_032.J12c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J12c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J12c1Column), Me.dtIVA_032.J12c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J12c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J12c2Column), Me.dtIVA_032.J12c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J12c2Column), value, Me.dtIVA_032.J12c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J12c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J12c2Column), Me.dtIVA_032.J12c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J13c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J13c1Column), Me.dtIVA_032.J13c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J13c1Column), value, Me.dtIVA_032.J13c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J13c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J13c1Column), Me.dtIVA_032.J13c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J13c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J13c2Column), Me.dtIVA_032.J13c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J13c2Column), value, Me.dtIVA_032.J13c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J13c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J13c2Column), Me.dtIVA_032.J13c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J14c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J14c1Column), Me.dtIVA_032.J14c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J14c1Column), value, Me.dtIVA_032.J14c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J14c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J14c1Column), Me.dtIVA_032.J14c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J14c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J14c2Column), Me.dtIVA_032.J14c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J14c2Column), value, Me.dtIVA_032.J14c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J14c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J14c2Column), Me.dtIVA_032.J14c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J15c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J15c1Column), Me.dtIVA_032.J15c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J15c1Column), value, Me.dtIVA_032.J15c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J15c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J15c1Column), Me.dtIVA_032.J15c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J15c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J15c2Column), Me.dtIVA_032.J15c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J15c2Column), value, Me.dtIVA_032.J15c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J15c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J15c2Column), Me.dtIVA_032.J15c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J16c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J16c1Column), Me.dtIVA_032.J16c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J16c1Column), value, Me.dtIVA_032.J16c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J16c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J16c1Column), Me.dtIVA_032.J16c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J16c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J16c2Column), Me.dtIVA_032.J16c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J16c2Column), value, Me.dtIVA_032.J16c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J16c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J16c2Column), Me.dtIVA_032.J16c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J17c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J17c1Column), Me.dtIVA_032.J17c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J17c1Column), value, Me.dtIVA_032.J17c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J17c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J17c1Column), Me.dtIVA_032.J17c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J17c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J17c2Column), Me.dtIVA_032.J17c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J17c2Column), value, Me.dtIVA_032.J17c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J17c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J17c2Column), Me.dtIVA_032.J17c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J18c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J18c1Column), Me.dtIVA_032.J18c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J18c1Column), value, Me.dtIVA_032.J18c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J18c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J18c1Column), Me.dtIVA_032.J18c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J18c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J18c2Column), Me.dtIVA_032.J18c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J18c2Column), value, Me.dtIVA_032.J18c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J18c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J18c2Column), Me.dtIVA_032.J18c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with every J column, the plain read passes False to GetFieldlong.
        ''' </summary>
        Public Property J19c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J19c2Column), Me.dtIVA_032.J19c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J19c2Column), value, Me.dtIVA_032.J19c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J19c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J19c2Column), Me.dtIVA_032.J19c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same rule as CalcJ: reads go through GetFieldShort, and the setter accepts only 0 or 1.
        ''' </summary>
        Public Property CalcJ9() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_032.CalcJ9Column), Me.dtIVA_032.CalcJ9Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1".Contains(value.ToString)) Then
                    ' The message names CalcJ9 so the user can tell which column rejected the
                    ' value; the column keeps its earlier content.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcJ9 della tabella IVA_032", value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(Me.dtIVA_032.CalcJ9Column), value, Me.dtIVA_032.CalcJ9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' J9Ripc1 and J9Ripc2 use the same Long accessor pair as the J columns, including the
        ''' bolNegative overload.
        ''' </summary>
        Public Property J9Ripc1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J9Ripc1Column), Me.dtIVA_032.J9Ripc1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J9Ripc1Column), value, Me.dtIVA_032.J9Ripc1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J9Ripc1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J9Ripc1Column), Me.dtIVA_032.J9Ripc1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property J9Ripc2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J9Ripc2Column), Me.dtIVA_032.J9Ripc2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIVA_032.J9Ripc2Column), value, Me.dtIVA_032.J9Ripc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property J9Ripc2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_032.J9Ripc2Column), Me.dtIVA_032.J9Ripc2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third key column; a write that reaches a row already in the table is checked against the
        ''' unique key like ChiavePadre and ChiaveCustom.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_032.Sys_NumArcColumn), Me.dtIVA_032.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIVA_032.Sys_NumArcColumn), value, Me.dtIVA_032.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by the table's auto-increment counter; writing here overrides the
        ''' generated number for this row.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                ' Read through GetFieldInt, the Integer counterpart of the other helpers.
                Return Me.GetFieldInt(Me(Me.dtIVA_032.Sys_IdentityColumn), Me.dtIVA_032.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dtIVA_032.Sys_IdentityColumn), value, Me.dtIVA_032.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must hold a value before the row is added, since the column allows no nulls and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtIVA_032.Sys_NumDicColumn), Me.dtIVA_032.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                ' Same SetField pattern with Integer as the type argument, matching the column's
                ' DataType.
                Me.SetField(Of Integer)(Me(Me.dtIVA_032.Sys_NumDicColumn), value, Me.dtIVA_032.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
