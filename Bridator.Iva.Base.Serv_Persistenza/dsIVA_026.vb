' Defines a typed ADO.NET DataSet with one table, IVA_026, plus its typed table and typed row
' classes built on DataSetBase, DataTableBase and DataRowBase. A new set builds the schema in
' code. The deserialization constructor rebuilds the schema from the stored XmlSchema string and
' merges it in. In both cases, and after Clone, InitVars must rebind the table's private column
' fields, because each row property reaches its column through them. Rows are created as
' _IVA_026Row, which reads and writes columns through base helpers; three Short properties check
' values against a fixed list first.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.Diagnostics
Imports System.Data.Common
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed DataSet with a single IVA_026 table; the dtIVA_026 field caches that table and is kept in
''' step with the Tables collection by InitClass or InitVars.
''' </summary>
<Serializable(),  _
 DebuggerStepThrough()>  _
Public Class dsIVA_026
  Inherits DataSetBase

  ''' <summary>
  ''' Cached reference to the table held in Tables; Nothing when a deserialized schema had no
  ''' IVA_026 table, in which case the _IVA_026 property also returns Nothing.
  ''' </summary>
  Private dtIVA_026 As _IVA_026DataTable

  ''' <summary>
  ''' Default construction: InitClass creates the schema in code, so the new set starts with one
  ''' empty IVA_026 table.
  ''' </summary>
  Public Sub New()
    MyBase.New()

    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization constructor. When a schema string is stored, it is read into a scratch
  ''' DataSet, a typed table carrying only the name is added, and Merge then supplies its columns
  ''' and constraints. When the value is Nothing, InitClass builds the schema instead.
  ''' GetSerializationData runs last, after the tables exist, so the serialized contents have tables
  ''' to go into.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    MyBase.New()

    Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
    If strSchema Is Nothing = False Then
      Dim ds As New DataSet()
      Dim xr As New Xml.XmlTextReader(New IO.StringReader(strSchema))
      ' With no resolver, the reader does not fetch external resources referenced from the schema
      ' text; only the string itself is parsed.
      xr.XmlResolver = Nothing
      ds.ReadXmlSchema(xr)

      ' The typed table is added under the same name before Merge, so Merge fills this instance
      ' rather than adding a plain DataTable; the constructor used here does not call InitClass,
      ' so the table starts without columns.
      If ds.Tables("IVA_026") Is Nothing = False Then
        Tables.Add(New _IVA_026DataTable(ds.Tables("IVA_026")))
      End If

      ' Set-level settings are copied from the schema first; Merge with preserveChanges False and
      ' MissingSchemaAction.Add then brings in the columns and constraints the typed table lacks.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      Me.Merge(ds, False, MissingSchemaAction.Add)
      ' InitVars must follow Merge: only now do the columns exist to be bound to the typed table's
      ' private fields.
      Me.InitVars()
    Else
      InitClass()
    End If

    Me.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the cached table and, through the table's own InitVars, each column field by name.
  ''' Needed after deserialization and cloning, where the schema objects are new instances; if the
  ''' table is absent the field becomes Nothing and the column step is skipped.
  ''' </summary>
  Friend Sub InitVars()
    Me.dtIVA_026 = CType(Me.Tables("IVA_026"), _IVA_026DataTable)

    If Me.dtIVA_026 Is Nothing = False Then
      Me.dtIVA_026.InitVars()
    End If
  End Sub


  ''' <summary>
  ''' Builds the schema in code for a fresh instance; EnforceConstraints True makes the table's
  ''' unique key constraint checked as rows are added or changed.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "dsIVA_026"
    Me.EnforceConstraints = True

    Me.dtIVA_026 = New _IVA_026DataTable()
    Tables.Add(Me.dtIVA_026)
  End Sub

  ''' <summary>
  ''' Both overrides return False so the Tables and Relations collections are not persisted as
  ''' properties of the set; the schema travels as the XmlSchema value read back in the
  ''' deserialization constructor.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Linear scan returning the first table whose runtime type equals objtype exactly; a derived
  ''' type does not match. Returns Nothing when none matches. Here
  ''' GetTabellaByType(GetType(_IVA_026DataTable)) returns the IVA_026 table. The cast throws
  ''' InvalidCastException if a matching table does not derive from DataTableBase.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim tabella As DataTable
    For Each tabella In Tables
      If Object.Equals(tabella.GetType, objtype) Then
        Return CType(tabella, DataTableBase)
      End If
    Next
    Return Nothing
  End Function


  ''' <summary>
  ''' Returns the cached field, not a lookup in Tables, so it reflects the set only after InitClass
  ''' or InitVars has run.
  ''' </summary>
  Public ReadOnly Property _IVA_026() As _IVA_026DataTable
    Get
      Return Me.dtIVA_026
    End Get
  End Property

  ''' <summary>
  ''' MyBase.Clone copies the schema but not the rows into a new instance; InitVars then points the
  ''' copy's fields at the table and columns the copy actually holds.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim ds As dsIVA_026 = CType(MyBase.Clone(), dsIVA_026)
    ds.InitVars()
    Return ds
  End Function




  ''' <summary>
  ''' Typed IVA_026 table. Each private column field mirrors a column in Columns; row properties
  ''' read through these fields, so InitClass or InitVars must have set them before any row is
  ''' accessed.
  ''' </summary>
  <DebuggerStepThrough()>  _
  Public Class _IVA_026DataTable
    Inherits DataTableBase
    Implements IEnumerable

    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcK1ParIva As DataColumn
    Private dcForzaDati As DataColumn
    Private dcCalcK As DataColumn
    Private dcK1Mese As DataColumn
    Private dcK1Denom As DataColumn
    Private dcK1OpStra As DataColumn
    Private dcK20 As DataColumn
    Private dcK21 As DataColumn
    Private dcK22 As DataColumn
    Private dcK23 As DataColumn
    Private dcK24_Flag As DataColumn
    Private dcK24 As DataColumn
    Private dcCausaleAnnua As DataColumn
    Private dcK25 As DataColumn
    Private dcK26 As DataColumn
    Private dcK27 As DataColumn
    Private dcK28 As DataColumn
    Private dcK30 As DataColumn
    Private dcK31 As DataColumn
    Private dcK32 As DataColumn
    Private dcK33 As DataColumn
    Private dcK34 As DataColumn
    Private dcK35 As DataColumn
    Private dcK36 As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Schema-building constructor used by the set's InitClass: creates every column and the key,
    ''' then sets the metadata properties defined in DataTableBase.
    ''' </summary>
    Friend Sub New()
      MyBase.New("IVA_026")
      InitClass()
      NomeDatabase = "TELROTRO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "Iva"
    End Sub

    ''' <summary>
    ''' Constructor used during deserialization: takes only the name of the schema table and sets
    ''' the same metadata, leaving Columns empty until Merge supplies them and InitVars binds them.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      NomeDatabase = "TELROTRO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "Iva"
    End Sub

    ''' <summary>
    ''' Looks each column up by name; a name absent from Columns leaves that field Nothing, and any
    ''' row property using it then fails when it indexes the row.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadre = MyBase.Columns("ChiavePadre")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcK1ParIva = MyBase.Columns("K1ParIva")
      dcForzaDati = MyBase.Columns("ForzaDati")
      dcCalcK = MyBase.Columns("CalcK")
      dcK1Mese = MyBase.Columns("K1Mese")
      dcK1Denom = MyBase.Columns("K1Denom")
      dcK1OpStra = MyBase.Columns("K1OpStra")
      dcK20 = MyBase.Columns("K20")
      dcK21 = MyBase.Columns("K21")
      dcK22 = MyBase.Columns("K22")
      dcK23 = MyBase.Columns("K23")
      dcK24_Flag = MyBase.Columns("K24_Flag")
      dcK24 = MyBase.Columns("K24")
      dcCausaleAnnua = MyBase.Columns("CausaleAnnua")
      dcK25 = MyBase.Columns("K25")
      dcK26 = MyBase.Columns("K26")
      dcK27 = MyBase.Columns("K27")
      dcK28 = MyBase.Columns("K28")
      dcK30 = MyBase.Columns("K30")
      dcK31 = MyBase.Columns("K31")
      dcK32 = MyBase.Columns("K32")
      dcK33 = MyBase.Columns("K33")
      dcK34 = MyBase.Columns("K34")
      dcK35 = MyBase.Columns("K35")
      dcK36 = MyBase.Columns("K36")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' Creates the columns in a fixed order with MaxLength limits on the string columns; storing a
    ''' longer string in one of them raises an ArgumentException from ADO.NET, e.g. a 12-character
    ''' value in K1ParIva.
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
      ' The PK extended property is metadata on the column only; the key used by Rows.Find and the
      ' uniqueness check is the one set by the constraint at the end of this method.
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadre)
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 7
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)
      dcK1ParIva = New DataColumn("K1ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
      dcK1ParIva.MaxLength = 11
      dcK1ParIva.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcK1ParIva)
      dcForzaDati = New DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
      dcForzaDati.MaxLength = 1
      MyBase.Columns.Add(dcForzaDati)
      ' CalcK, K24_Flag and CausaleAnnua are Short columns whose row setters accept only a fixed
      ' list of values.
      dcCalcK = New DataColumn("CalcK", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalcK)
      dcK1Mese = New DataColumn("K1Mese", GetType(String), Nothing, System.Data.MappingType.Element)
      dcK1Mese.MaxLength = 2
      MyBase.Columns.Add(dcK1Mese)
      dcK1Denom = New DataColumn("K1Denom", GetType(String), Nothing, System.Data.MappingType.Element)
      dcK1Denom.MaxLength = 34
      MyBase.Columns.Add(dcK1Denom)
      dcK1OpStra = New DataColumn("K1OpStra", GetType(String), Nothing, System.Data.MappingType.Element)
      dcK1OpStra.MaxLength = 1
      MyBase.Columns.Add(dcK1OpStra)
      dcK20 = New DataColumn("K20", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK20)
      dcK21 = New DataColumn("K21", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK21)
      dcK22 = New DataColumn("K22", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK22)
      dcK23 = New DataColumn("K23", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK23)
      dcK24_Flag = New DataColumn("K24_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK24_Flag)
      dcK24 = New DataColumn("K24", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK24)
      dcCausaleAnnua = New DataColumn("CausaleAnnua", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCausaleAnnua)
      dcK25 = New DataColumn("K25", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK25)
      dcK26 = New DataColumn("K26", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK26)
      dcK27 = New DataColumn("K27", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK27)
      dcK28 = New DataColumn("K28", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK28)
      dcK30 = New DataColumn("K30", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK30)
      dcK31 = New DataColumn("K31", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK31)
      dcK32 = New DataColumn("K32", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK32)
      dcK33 = New DataColumn("K33", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK33)
      dcK34 = New DataColumn("K34", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK34)
      dcK35 = New DataColumn("K35", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK35)
      dcK36 = New DataColumn("K36", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcK36)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)
      ' Sys_Identity is numbered by the table itself: successive NewRow calls assign 1, 2, 3 and
      ' so on within this table instance, and the column cannot hold DBNull.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      ' Sys_NumDic has no default and refuses DBNull, so a row must have it set before Rows.Add or
      ' the add fails with NoNullAllowedException.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)

      ' Primary key over ChiavePadre, ChiaveCustom and Sys_NumArc; isPrimaryKey True also sets the
      ' table's PrimaryKey, which makes these three columns refuse DBNull. Rows may share one or
      ' two of these values but not all three: adding a second row with the same three values
      ' raises ConstraintException.
      Dim uc As New UniqueConstraint("UqcIVA_026", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True)
      MyBase.Constraints.Add(uc)
    End Sub


    ''' <summary>
    ''' Column accessors return the cached fields; the row properties pass them to Me.Item, so they
    ''' are Nothing until the columns have been bound.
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
    Public ReadOnly Property K1ParIvaColumn() As DataColumn
      Get
        Return Me.dcK1ParIva
      End Get
    End Property
    Public ReadOnly Property ForzaDatiColumn() As DataColumn
      Get
        Return Me.dcForzaDati
      End Get
    End Property
    Public ReadOnly Property CalcKColumn() As DataColumn
      Get
        Return Me.dcCalcK
      End Get
    End Property
    Public ReadOnly Property K1MeseColumn() As DataColumn
      Get
        Return Me.dcK1Mese
      End Get
    End Property
    Public ReadOnly Property K1DenomColumn() As DataColumn
      Get
        Return Me.dcK1Denom
      End Get
    End Property
    Public ReadOnly Property K1OpStraColumn() As DataColumn
      Get
        Return Me.dcK1OpStra
      End Get
    End Property
    Public ReadOnly Property K20Column() As DataColumn
      Get
        Return Me.dcK20
      End Get
    End Property
    Public ReadOnly Property K21Column() As DataColumn
      Get
        Return Me.dcK21
      End Get
    End Property
    Public ReadOnly Property K22Column() As DataColumn
      Get
        Return Me.dcK22
      End Get
    End Property
    Public ReadOnly Property K23Column() As DataColumn
      Get
        Return Me.dcK23
      End Get
    End Property
    Public ReadOnly Property K24_FlagColumn() As DataColumn
      Get
        Return Me.dcK24_Flag
      End Get
    End Property
    Public ReadOnly Property K24Column() As DataColumn
      Get
        Return Me.dcK24
      End Get
    End Property
    Public ReadOnly Property CausaleAnnuaColumn() As DataColumn
      Get
        Return Me.dcCausaleAnnua
      End Get
    End Property
    Public ReadOnly Property K25Column() As DataColumn
      Get
        Return Me.dcK25
      End Get
    End Property
    Public ReadOnly Property K26Column() As DataColumn
      Get
        Return Me.dcK26
      End Get
    End Property
    Public ReadOnly Property K27Column() As DataColumn
      Get
        Return Me.dcK27
      End Get
    End Property
    Public ReadOnly Property K28Column() As DataColumn
      Get
        Return Me.dcK28
      End Get
    End Property
    Public ReadOnly Property K30Column() As DataColumn
      Get
        Return Me.dcK30
      End Get
    End Property
    Public ReadOnly Property K31Column() As DataColumn
      Get
        Return Me.dcK31
      End Get
    End Property
    Public ReadOnly Property K32Column() As DataColumn
      Get
        Return Me.dcK32
      End Get
    End Property
    Public ReadOnly Property K33Column() As DataColumn
      Get
        Return Me.dcK33
      End Get
    End Property
    Public ReadOnly Property K34Column() As DataColumn
      Get
        Return Me.dcK34
      End Get
    End Property
    Public ReadOnly Property K35Column() As DataColumn
      Get
        Return Me.dcK35
      End Get
    End Property
    Public ReadOnly Property K36Column() As DataColumn
      Get
        Return Me.dcK36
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
    ''' Counts every entry in Rows, including rows marked Deleted but not yet accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Indexes Rows directly, so an index outside 0 to Count - 1 throws; the cast holds because
    ''' NewRowFromBuilder creates every row as _IVA_026Row.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_026Row
      Get
        Return CType(Me.Rows(index), _IVA_026Row)
      End Get
    End Property

    ''' <summary>
    ''' Same rebinding as the set's Clone: the base copies the schema into a new table, and InitVars
    ''' points the copy's fields at its own columns instead of leaving them unset.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim tb As _IVA_026DataTable = CType(MyBase.Clone(), _IVA_026DataTable)
      tb.InitVars()
      Return tb
    End Function

    ''' <summary>
    ''' NewRow returns a detached row built by NewRowFromBuilder, with Sys_Identity already given
    ''' its next number; the row joins the table only through Add_IVA_026Row.
    ''' </summary>
    Public Function New_IVA_026Row() As _IVA_026Row
      Return CType(Me.NewRow(), _IVA_026Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out entirely, like Delete followed by AcceptChanges, so no Deleted
    ''' row is left behind for change tracking.
    ''' </summary>
    Public Sub Remove_IVA_026Row(ByVal row As _IVA_026Row)
      Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Rows.Add checks the primary key and non-null columns; a duplicate key or a missing
    ''' Sys_NumDic makes the add throw and the row is not added.
    ''' </summary>
    Public Sub Add_IVA_026Row(ByVal row As _IVA_026Row)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Yields the rows typed as Object; callers cast each to _IVA_026Row, which holds for every row
    ''' this table creates.
    ''' </summary>
    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator()
    End Function

    ''' <summary>
    ''' Called by ADO.NET whenever it creates a row for this table, including rows loaded by Merge,
    ''' so each row is an _IVA_026Row.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _IVA_026Row(builder)
    End Function

    ''' <summary>
    ''' Reports the row class ADO.NET uses when it builds typed row arrays for this table.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_IVA_026Row)
    End Function

    ''' <summary>
    ''' Arguments must follow the key's column order: ChiavePadre, ChiaveCustom, Sys_NumArc. Returns
    ''' Nothing when no row matches; if the table has no primary key, as when a merged schema lacked
    ''' one, Rows.Find throws MissingPrimaryKeyException.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_026Row
      Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_026Row)
    End Function

  End Class


  ''' <summary>
  ''' Typed row: each property reads or writes one column through DataRowBase helpers, passing the
  ''' current value and the column name.
  ''' </summary>
  <DebuggerStepThrough()>  _
  Public Class _IVA_026Row
    Inherits DataRowBase

    ''' <summary>
    ''' Owning table, cast once in the constructor so properties can reach the typed column fields.
    ''' </summary>
    Private dtIVA_026 As _IVA_026DataTable

    ''' <summary>
    ''' The builder comes from NewRowFromBuilder, so Me.Table is already an _IVA_026DataTable when
    ''' the cast runs.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dtIVA_026 = CType(Me.Table, _IVA_026DataTable)
    End Sub

    ''' <summary>
    ''' Reads pass the current value to GetFieldString and writes go to SetField; each column
    ''' repeats this pattern, with GetFieldShort, GetFieldlong and GetFieldInt for the numeric ones.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dtIVA_026.FLAGColumn), Me.dtIVA_026.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dtIVA_026.FLAGColumn), Value, Me.dtIVA_026.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dtIVA_026.DatVarColumn), Me.dtIVA_026.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dtIVA_026.DatVarColumn), Value, Me.dtIVA_026.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dtIVA_026.OraVarColumn), Me.dtIVA_026.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dtIVA_026.OraVarColumn), Value, Me.dtIVA_026.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dtIVA_026.FlagEditColumn), Me.dtIVA_026.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dtIVA_026.FlagEditColumn), Value, Me.dtIVA_026.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadre() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dtIVA_026.ChiavePadreColumn), Me.dtIVA_026.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dtIVA_026.ChiavePadreColumn), Value, Me.dtIVA_026.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dtIVA_026.ChiaveCustomColumn), Me.dtIVA_026.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dtIVA_026.ChiaveCustomColumn), Value, Me.dtIVA_026.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property K1ParIva() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dtIVA_026.K1ParIvaColumn), Me.dtIVA_026.K1ParIvaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dtIVA_026.K1ParIvaColumn), Value, Me.dtIVA_026.K1ParIvaColumn.ColumnName)
      End Set
    End Property

    Public Property ForzaDati() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dtIVA_026.ForzaDatiColumn), Me.dtIVA_026.ForzaDatiColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dtIVA_026.ForzaDatiColumn), Value, Me.dtIVA_026.ForzaDatiColumn.ColumnName)
      End Set
    End Property

    Public Property CalcK() As Short
      Get
        Return Me.GetFieldShort(Me.Item(Me.dtIVA_026.CalcKColumn), Me.dtIVA_026.CalcKColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Membership is tested with String.Contains on the pipe-joined list; since the single
        ' digits are separated by pipes, any value other than 0 or 1 fails, e.g. 2 gives "2", not
        ' found, and 10 gives "10", not found. A rejected value is not stored and no exception is
        ' raised: only a message box appears and the old value stays.
        If "0|1".Contains(Value.ToString) = False Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcK della tabella IVA_026", Value.ToString))
        Else
          Me.SetField(Me.Item(Me.dtIVA_026.CalcKColumn), Value, Me.dtIVA_026.CalcKColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property K1Mese() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dtIVA_026.K1MeseColumn), Me.dtIVA_026.K1MeseColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dtIVA_026.K1MeseColumn), Value, Me.dtIVA_026.K1MeseColumn.ColumnName)
      End Set
    End Property

    Public Property K1Denom() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dtIVA_026.K1DenomColumn), Me.dtIVA_026.K1DenomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dtIVA_026.K1DenomColumn), Value, Me.dtIVA_026.K1DenomColumn.ColumnName)
      End Set
    End Property

    Public Property K1OpStra() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dtIVA_026.K1OpStraColumn), Me.dtIVA_026.K1OpStraColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dtIVA_026.K1OpStraColumn), Value, Me.dtIVA_026.K1OpStraColumn.ColumnName)
      End Set
    End Property

    Public Property K20() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K20Column), Me.dtIVA_026.K20Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K20Column), Value, Me.dtIVA_026.K20Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload that passes bolNegative to GetFieldlong, whereas the parameterless K20
    ''' always passes False; every Long column from K20 to K36 has the same pair.
    ''' </summary>
    Public ReadOnly Property K20(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K20Column), Me.dtIVA_026.K20Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property K21() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K21Column), Me.dtIVA_026.K21Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K21Column), Value, Me.dtIVA_026.K21Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K21(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K21Column), Me.dtIVA_026.K21Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property K22() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K22Column), Me.dtIVA_026.K22Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K22Column), Value, Me.dtIVA_026.K22Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K22(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K22Column), Me.dtIVA_026.K22Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property K23() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K23Column), Me.dtIVA_026.K23Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K23Column), Value, Me.dtIVA_026.K23Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K23(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K23Column), Me.dtIVA_026.K23Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property K24_Flag() As Short
      Get
        Return Me.GetFieldShort(Me.Item(Me.dtIVA_026.K24_FlagColumn), Me.dtIVA_026.K24_FlagColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Same check with 0, 1 and 2 allowed; e.g. 3 is rejected with a message box and the column
        ' keeps its previous value.
        If "0|1|2".Contains(Value.ToString) = False Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna K24_Flag della tabella IVA_026", Value.ToString))
        Else
          Me.SetField(Me.Item(Me.dtIVA_026.K24_FlagColumn), Value, Me.dtIVA_026.K24_FlagColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property K24() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K24Column), Me.dtIVA_026.K24Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K24Column), Value, Me.dtIVA_026.K24Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K24(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K24Column), Me.dtIVA_026.K24Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CausaleAnnua() As Short
      Get
        Return Me.GetFieldShort(Me.Item(Me.dtIVA_026.CausaleAnnuaColumn), Me.dtIVA_026.CausaleAnnuaColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Accepts 0 to 7; a value such as 8 or 12 is not a substring of the list, so it is
        ' rejected and only a message box is shown.
        If "0|1|2|3|4|5|6|7".Contains(Value.ToString) = False Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CausaleAnnua della tabella IVA_026", Value.ToString))
        Else
          Me.SetField(Me.Item(Me.dtIVA_026.CausaleAnnuaColumn), Value, Me.dtIVA_026.CausaleAnnuaColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property K25() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K25Column), Me.dtIVA_026.K25Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K25Column), Value, Me.dtIVA_026.K25Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K25(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K25Column), Me.dtIVA_026.K25Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property K26() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K26Column), Me.dtIVA_026.K26Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K26Column), Value, Me.dtIVA_026.K26Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K26(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K26Column), Me.dtIVA_026.K26Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property K27() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K27Column), Me.dtIVA_026.K27Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K27Column), Value, Me.dtIVA_026.K27Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K27(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K27Column), Me.dtIVA_026.K27Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property K28() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K28Column), Me.dtIVA_026.K28Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K28Column), Value, Me.dtIVA_026.K28Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K28(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K28Column), Me.dtIVA_026.K28Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property K30() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K30Column), Me.dtIVA_026.K30Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K30Column), Value, Me.dtIVA_026.K30Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K30(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K30Column), Me.dtIVA_026.K30Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property K31() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K31Column), Me.dtIVA_026.K31Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K31Column), Value, Me.dtIVA_026.K31Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K31(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K31Column), Me.dtIVA_026.K31Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property K32() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K32Column), Me.dtIVA_026.K32Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K32Column), Value, Me.dtIVA_026.K32Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K32(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K32Column), Me.dtIVA_026.K32Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property K33() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K33Column), Me.dtIVA_026.K33Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K33Column), Value, Me.dtIVA_026.K33Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K33(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K33Column), Me.dtIVA_026.K33Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property K34() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K34Column), Me.dtIVA_026.K34Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K34Column), Value, Me.dtIVA_026.K34Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K34(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K34Column), Me.dtIVA_026.K34Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property K35() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K35Column), Me.dtIVA_026.K35Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K35Column), Value, Me.dtIVA_026.K35Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K35(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K35Column), Me.dtIVA_026.K35Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property K36() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K36Column), Me.dtIVA_026.K36Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dtIVA_026.K36Column), Value, Me.dtIVA_026.K36Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K36(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dtIVA_026.K36Column), Me.dtIVA_026.K36Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Sys_NumArc is part of the primary key, so changing it on a row already in the table is
    ''' checked against the other rows for a duplicate key.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dtIVA_026.Sys_NumArcColumn), Me.dtIVA_026.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dtIVA_026.Sys_NumArcColumn), Value, Me.dtIVA_026.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Writing this replaces the number the auto-increment assigned; the column is not part of the
    ''' key, so the table does not check it for duplicates.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return Me.GetFieldInt(Me.Item(Me.dtIVA_026.Sys_IdentityColumn), Me.dtIVA_026.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me.Item(Me.dtIVA_026.Sys_IdentityColumn), Value, Me.dtIVA_026.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Must be set before the row is added, as the column refuses DBNull and has no default value.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return Me.GetFieldInt(Me.Item(Me.dtIVA_026.Sys_NumDicColumn), Me.dtIVA_026.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me.Item(Me.dtIVA_026.Sys_NumDicColumn), Value, Me.dtIVA_026.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class
End Class
