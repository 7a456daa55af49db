' Defines a typed ADO.NET data set that holds one table, IVA_021. It also defines the table and
' row classes that give named, typed access to the table's thirty columns. A new dsIVA_021 builds
' the table through InitClass. The serialization constructor instead rebuilds the table from an
' embedded XML schema, merges it in and only then binds the column fields through InitVars, which
' both Clone overrides also rerun. Rows created by the table come from NewRowFromBuilder, so they
' are _IVA_021Row objects that cache their owning table and read or write each column through the
' base helpers GetField* and SetField. The four columns ChiavePadre, ChiaveCustom, Sys_NumArc and
' Sys_Identity form the table's primary key, which FindByKey depends on.
Option Strict Off
Option Explicit On

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's code. Serializable, together with
''' the protected (info, context) constructor below, lets the set be rebuilt from a serialization
''' stream.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), Serializable()>
Public Class dsIVA_021
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Variabili Membro"
  ''' <summary>
  ''' Cached reference to the single IVA_021 table. InitClass creates it, and InitVars looks it up
  ''' again by name after deserialization or cloning; the _IVA_021 property returns whatever it
  ''' currently holds.
  ''' </summary>
  Private dtIVA_021 As _IVA_021DataTable
#End Region

#Region "Construttore e metodi Inizializzazione"


  ''' <summary>
  ''' Builds an empty set with the table and all its columns in place, ready for rows to be added.
  ''' </summary>
  Public Sub New()
    Call InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization path: the schema travels as an XML string under the key "XmlSchema", and the
  ''' row data is read afterwards by GetSerializationData.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    ' SerializationInfo.GetValue throws if the stream has no XmlSchema entry, so the Else branch
    ' runs only when the entry is present but holds Nothing.
    Dim xs As String = CStr(info.GetValue("XmlSchema", GetType(String)))
    If (Not (xs) Is Nothing) Then
      Dim ds As New DataSet()
      ' Only the schema is read into the temporary set here; it carries tables and columns but no
      ' rows.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(xs)))
      ' If the schema has no IVA_021 table, none is added, and InitVars later leaves dtIVA_021 as
      ' Nothing, so the _IVA_021 property returns Nothing.
      If (Not (ds.Tables("IVA_021")) Is Nothing) Then
        ' The wrapping constructor copies only the table name and does not call InitClass, so at
        ' this point the added table has no columns; they arrive with the Merge below.
        Me.Tables.Add(New _IVA_021DataTable(ds.Tables("IVA_021")))
      End If
      ' Name and constraint setting are copied from the schema set, so a stream written with
      ' EnforceConstraints off is read back the same way.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add copies into the same-named table of this set every column and
      ' constraint the schema defines that it lacks. This is how the column-less table from the
      ' line above gets its full layout.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' InitVars has to follow the Merge: run any earlier, the column lookups by name would find
      ' nothing and every column field would stay Nothing.
      Me.InitVars()
    Else
      ' With no schema string the set falls back to the same layout a new instance gets.
      Me.InitClass()
    End If
    ' DataSet.GetSerializationData loads the serialized rows into the tables built above, so it
    ' must come last, once every table and column exists.
    Me.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the cached table field by name and then the table's own column fields. It runs
  ''' whenever the table object may have been created by something other than InitClass, namely
  ''' deserialization and Clone.
  ''' </summary>
  Friend Sub InitVars()
    dtIVA_021 = CType(Me.Tables("IVA_021"), _IVA_021DataTable)
    ' The guard covers a deserialized schema without an IVA_021 table; in that case nothing is
    ' bound and the field stays Nothing.
    If Not (dtIVA_021 Is Nothing) Then
      dtIVA_021.InitVars()
    End If
  End Sub

  ''' <summary>
  ''' Layout used by every set created with New: fixed set name, constraints enforced, and one
  ''' freshly built table.
  ''' </summary>
  Private Sub InitClass()

    Me.DataSetName = "dsIVA_021"
    ' With constraints enforced, adding a row that repeats the four-column key of another row
    ' raises a ConstraintException instead of storing a duplicate.
    Me.EnforceConstraints = True

    'istanzio la tabella
    dtIVA_021 = New _IVA_021DataTable()
    ' Adding through MyBase.Tables registers the table under its name IVA_021, which is the name
    ' InitVars later uses to find it again.
    MyBase.Tables.Add(dtIVA_021)

  End Sub

#End Region

#Region "Metodi"
  ''' <summary>
  ''' Returning False tells the serialization of the typed set not to write the Tables collection as
  ''' a property, since the class rebuilds its own table.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Same reason as ShouldSerializeTables, applied to relations; this set defines none.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Linear search over the set's tables for the first one whose runtime type equals objtype
  ''' exactly. With Option Strict Off, the DataTable found is narrowed to DataTableBase implicitly,
  ''' so objtype is expected to be a DataTableBase-derived type.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As System.Type) As Framework.Base.Serv_DefBase.DataTableBase
    Dim Dt As DataTable
    For Each Dt In Tables
      ' Type equality, not assignability: a table of a class derived from objtype does not match.
      ' For example, GetType(_IVA_021DataTable) finds this set's table, while
      ' GetType(DataTableBase) finds nothing.
      If Object.Equals(Dt.GetType(), objtype) Then
        Return Dt
      End If
    Next
    ' Reached when no table has exactly that type; callers get Nothing rather than an exception.
    Return Nothing
  End Function

#End Region

#Region "Proprieta' pubbliche"

  ''' <summary>
  ''' Typed access to the single table; it can be Nothing only after deserializing a schema that
  ''' lacked IVA_021.
  ''' </summary>
  Public ReadOnly Property _IVA_021() As _IVA_021DataTable
    Get
      Return dtIVA_021
    End Get
  End Property

#End Region

#Region "Override Function"

  ''' <summary>
  ''' The base Clone copies the schema but no rows, so the result is an empty set with the same
  ''' layout.
  ''' </summary>
  Public Overrides Function Clone() As System.Data.DataSet
    '-----------------------------------------------------------------------------
    Dim cln As dsIVA_021
    cln = CType(MyBase.Clone, dsIVA_021)
    ' The cloned set must rebind dtIVA_021 to the table it now actually holds; without this, the
    ' clone's _IVA_021 property would not point at the clone's own table.
    cln.InitVars()
    Return cln
    '-----------------------------------------------------------------------------
  End Function
#End Region


  ''' <summary>
  ''' Typed table for IVA_021: it owns the column definitions, the primary key constraint, row
  ''' creation and key lookup. It also stores fixed settings in the DataTableBase properties.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()>
  Public Class _IVA_021DataTable
          Inherits Framework.Base.Serv_DefBase.DataTableBase
          Implements System.Collections.IEnumerable
#Region "Variabili Membro"
          ''' <summary>
          ''' One field per column, each set either by InitClass when the columns are created or by
          ''' InitVars when they are looked up by name. The public *Column properties and the row
          ''' accessors read them.
          ''' </summary>
          Private dcFLAG As DataColumn
          Private dcDatVar As DataColumn
          Private dcOraVar As DataColumn
          Private dcFlagEdit As DataColumn
          Private dcChiavePadre As DataColumn
          Private dcChiaveCustom As DataColumn
          Private dcP1ParIva As DataColumn
          Private dcCalcP As DataColumn
          Private dcP1Mese As DataColumn
          Private dcP1Trimestre As DataColumn
          Private dcP1Subforniture As DataColumn
          Private dcP1LiqGruppo As DataColumn
          Private dcP2 As DataColumn
          Private dcP3 As DataColumn
          Private dcP4 As DataColumn
          Private dcP5 As DataColumn
          Private dcP6c1 As DataColumn
          Private dcP6c2 As DataColumn
          Private dcP7 As DataColumn
          Private dcP8 As DataColumn
          Private dcP9 As DataColumn
          Private dcP10 As DataColumn
          Private dcP11 As DataColumn
          Private dcP13c1 As DataColumn
          Private dcP13c2 As DataColumn
          Private dcP14c1 As DataColumn
          Private dcP14c2 As DataColumn
          Private dcSys_NumArc As DataColumn
          Private dcSys_Identity As DataColumn
          Private dcSys_NumDic As DataColumn
#End Region

#Region "Costruttore e metodi Inizializzazione"

          ''' <summary>
          ''' Normal constructor: builds every column and the key before setting the base-class
          ''' properties.
          ''' </summary>
          Friend Sub New()
              MyBase.New("IVA_021")
              Call InitClass()
              ' Stores fixed values in the DataTableBase properties NomeDatabase, YearForDbUnico,
              ' Schema, OrdineAggiornamento and ProgramNs. Both constructors set the same five
              ' values, so any change has to be made in both.
              Me.NomeDatabase = "TELROTRO-2025"
              Me.YearForDbUnico = "2025"
              Me.Schema = ""
              Me.OrdineAggiornamento = 0
              Me.ProgramNs = "Iva"
          End Sub

          ''' <summary>
          ''' Used only by the deserialization constructor. It takes just the table name and builds
          ''' no columns, because Merge supplies them and InitVars binds them afterwards.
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
          ''' Looks up each column by name. DataColumnCollection returns Nothing for a missing name,
          ''' so a deserialized table lacking a column leaves that field Nothing, and the matching
          ''' row property then fails when used.
          ''' </summary>
          Friend Sub InitVars()
              dcFLAG = MyBase.Columns("FLAG")
              dcDatVar = MyBase.Columns("DatVar")
              dcOraVar = MyBase.Columns("OraVar")
              dcFlagEdit = MyBase.Columns("FlagEdit")
              dcChiavePadre = MyBase.Columns("ChiavePadre")
              dcChiaveCustom = MyBase.Columns("ChiaveCustom")
              dcP1ParIva = MyBase.Columns("P1ParIva")
              dcCalcP = MyBase.Columns("CalcP")
              dcP1Mese = MyBase.Columns("P1Mese")
              dcP1Trimestre = MyBase.Columns("P1Trimestre")
              dcP1Subforniture = MyBase.Columns("P1Subforniture")
              dcP1LiqGruppo = MyBase.Columns("P1LiqGruppo")
              dcP2 = MyBase.Columns("P2")
              dcP3 = MyBase.Columns("P3")
              dcP4 = MyBase.Columns("P4")
              dcP5 = MyBase.Columns("P5")
              dcP6c1 = MyBase.Columns("P6c1")
              dcP6c2 = MyBase.Columns("P6c2")
              dcP7 = MyBase.Columns("P7")
              dcP8 = MyBase.Columns("P8")
              dcP9 = MyBase.Columns("P9")
              dcP10 = MyBase.Columns("P10")
              dcP11 = MyBase.Columns("P11")
              dcP13c1 = MyBase.Columns("P13c1")
              dcP13c2 = MyBase.Columns("P13c2")
              dcP14c1 = MyBase.Columns("P14c1")
              dcP14c2 = MyBase.Columns("P14c2")
              dcSys_NumArc = MyBase.Columns("Sys_NumArc")
              dcSys_Identity = MyBase.Columns("Sys_Identity")
              dcSys_NumDic = MyBase.Columns("Sys_NumDic")
          End Sub

          ''' <summary>
          ''' Creates the thirty columns in a fixed order and then the primary key. The key must
          ''' come last because it refers to columns that must already be added.
          ''' </summary>
          Private Sub InitClass()
              dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
              ' MaxLength is enforced when a value is stored, so a string longer than the limit,
              ' for example two characters in FLAG, raises an ArgumentException.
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
              dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
              dcChiavePadre.MaxLength = 4
              ' The "PK" extended property is only metadata for other code; it creates no
              ' constraint. It marks ChiavePadre, ChiaveCustom and P1ParIva, while the unique key
              ' at the end of this method uses ChiavePadre, ChiaveCustom, Sys_NumArc and
              ' Sys_Identity.
              dcChiavePadre.ExtendedProperties.Add("PK", True)
              MyBase.Columns.Add(dcChiavePadre)
              dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
              dcChiaveCustom.MaxLength = 7
              dcChiaveCustom.ExtendedProperties.Add("PK", True)
              MyBase.Columns.Add(dcChiaveCustom)
              dcP1ParIva = New DataColumn("P1ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
              ' At most eleven characters; as with the other string columns, this limit is checked
              ' by the table and not by the row accessor.
              dcP1ParIva.MaxLength = 11
              dcP1ParIva.ExtendedProperties.Add("PK", True)
              MyBase.Columns.Add(dcP1ParIva)
              ' CalcP is a short integer column whose row setter accepts only 0 or 1.
              dcCalcP = New DataColumn("CalcP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcCalcP)
              dcP1Mese = New DataColumn("P1Mese", GetType(System.String), Nothing, System.Data.MappingType.Element)
              dcP1Mese.MaxLength = 2
              MyBase.Columns.Add(dcP1Mese)
              dcP1Trimestre = New DataColumn("P1Trimestre", GetType(System.String), Nothing, System.Data.MappingType.Element)
              dcP1Trimestre.MaxLength = 2
              MyBase.Columns.Add(dcP1Trimestre)
              dcP1Subforniture = New DataColumn("P1Subforniture", GetType(System.String), Nothing, System.Data.MappingType.Element)
              dcP1Subforniture.MaxLength = 1
              MyBase.Columns.Add(dcP1Subforniture)
              dcP1LiqGruppo = New DataColumn("P1LiqGruppo", GetType(System.String), Nothing, System.Data.MappingType.Element)
              dcP1LiqGruppo.MaxLength = 1
              MyBase.Columns.Add(dcP1LiqGruppo)
              ' The amount columns P2 through P14c2 are Decimal, except P13c1, which is a short
              ' integer limited by its row setter to 0 through 4.
              dcP2 = New DataColumn("P2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcP2)
              dcP3 = New DataColumn("P3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcP3)
              dcP4 = New DataColumn("P4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcP4)
              dcP5 = New DataColumn("P5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcP5)
              dcP6c1 = New DataColumn("P6c1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcP6c1)
              dcP6c2 = New DataColumn("P6c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcP6c2)
              dcP7 = New DataColumn("P7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcP7)
              dcP8 = New DataColumn("P8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcP8)
              dcP9 = New DataColumn("P9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcP9)
              dcP10 = New DataColumn("P10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcP10)
              dcP11 = New DataColumn("P11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcP11)
              ' Declared Int16 here, unlike its neighbours; its row property therefore uses
              ' GetFieldShort rather than GetFieldDec.
              dcP13c1 = New DataColumn("P13c1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcP13c1)
              dcP13c2 = New DataColumn("P13c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcP13c2)
              dcP14c1 = New DataColumn("P14c1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcP14c1)
              dcP14c2 = New DataColumn("P14c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
              MyBase.Columns.Add(dcP14c2)
              dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
              ' Three characters at most; this column is part of the four-column key, so its value
              ' also helps decide row uniqueness.
              dcSys_NumArc.MaxLength = 3
              MyBase.Columns.Add(dcSys_NumArc)
              dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
              ' Non-null and auto-incrementing from 1 in steps of 1, so the first new row in an
              ' empty table gets 1 and the next gets 2. This keeps the four-column key distinct
              ' even when the other three key values repeat.
              dcSys_Identity.AllowDBNull = False
              dcSys_Identity.AutoIncrement = True
              dcSys_Identity.AutoIncrementSeed = 1
              dcSys_Identity.AutoIncrementStep = 1
              MyBase.Columns.Add(dcSys_Identity)
              dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
              ' Sys_NumDic is not null-able and has no default, so a row must get a value here
              ' before Add_IVA_021Row, or DataTable raises a NoNullAllowedException.
              dcSys_NumDic.AllowDBNull = False
              MyBase.Columns.Add(dcSys_NumDic)
              ' The last argument makes this unique constraint the table's primary key, in the
              ' order ChiavePadre, ChiaveCustom, Sys_NumArc, Sys_Identity. Rows.Find in FindByKey
              ' needs this key and expects its values in this same order.
              Me.Constraints.Add(New System.Data.UniqueConstraint("UqcIVA_021", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
          End Sub

#End Region

#Region "Proprieta' pubbliche"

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

          Public ReadOnly Property P1ParIvaColumn() As DataColumn
              Get
                  Return dcP1ParIva
              End Get
          End Property

          Public ReadOnly Property CalcPColumn() As DataColumn
              Get
                  Return dcCalcP
              End Get
          End Property

          Public ReadOnly Property P1MeseColumn() As DataColumn
              Get
                  Return dcP1Mese
              End Get
          End Property

          Public ReadOnly Property P1TrimestreColumn() As DataColumn
              Get
                  Return dcP1Trimestre
              End Get
          End Property

          Public ReadOnly Property P1SubfornitureColumn() As DataColumn
              Get
                  Return dcP1Subforniture
              End Get
          End Property

          Public ReadOnly Property P1LiqGruppoColumn() As DataColumn
              Get
                  Return dcP1LiqGruppo
              End Get
          End Property

          Public ReadOnly Property P2Column() As DataColumn
              Get
                  Return dcP2
              End Get
          End Property

          Public ReadOnly Property P3Column() As DataColumn
              Get
                  Return dcP3
              End Get
          End Property

          Public ReadOnly Property P4Column() As DataColumn
              Get
                  Return dcP4
              End Get
          End Property

          Public ReadOnly Property P5Column() As DataColumn
              Get
                  Return dcP5
              End Get
          End Property

          Public ReadOnly Property P6c1Column() As DataColumn
              Get
                  Return dcP6c1
              End Get
          End Property

          Public ReadOnly Property P6c2Column() As DataColumn
              Get
                  Return dcP6c2
              End Get
          End Property

          Public ReadOnly Property P7Column() As DataColumn
              Get
                  Return dcP7
              End Get
          End Property

          Public ReadOnly Property P8Column() As DataColumn
              Get
                  Return dcP8
              End Get
          End Property

          Public ReadOnly Property P9Column() As DataColumn
              Get
                  Return dcP9
              End Get
          End Property

          Public ReadOnly Property P10Column() As DataColumn
              Get
                  Return dcP10
              End Get
          End Property

          Public ReadOnly Property P11Column() As DataColumn
              Get
                  Return dcP11
              End Get
          End Property

          Public ReadOnly Property P13c1Column() As DataColumn
              Get
                  Return dcP13c1
              End Get
          End Property

          Public ReadOnly Property P13c2Column() As DataColumn
              Get
                  Return dcP13c2
              End Get
          End Property

          Public ReadOnly Property P14c1Column() As DataColumn
              Get
                  Return dcP14c1
              End Get
          End Property

          Public ReadOnly Property P14c2Column() As DataColumn
              Get
                  Return dcP14c2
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
          ''' Counts rows currently in the Rows collection; rows made by New_IVA_021Row but not yet
          ''' added are not counted.
          ''' </summary>
          Public ReadOnly Property Count() As Integer
              Get
                  Return MyBase.Rows.Count
              End Get
          End Property


          ''' <summary>
          ''' Zero-based access by position, cast to the typed row. An index outside 0 to Count - 1
          ''' makes the underlying Rows collection throw.
          ''' </summary>
          Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_021Row
              Get
                  Return CType(MyBase.Rows(index), _IVA_021Row)
              End Get
          End Property

#End Region

#Region "Override Function"
          ''' <summary>
          ''' The base Clone copies columns and constraints but no rows; InitVars then binds the
          ''' column fields to the clone's own columns, so its accessors do not point back at this
          ''' table.
          ''' </summary>
          Public Overrides Function Clone() As System.Data.DataTable
              Dim cln As _IVA_021DataTable
              cln = CType(MyBase.Clone, _IVA_021DataTable)
              cln.InitVars()
              Return cln
          End Function
#End Region

#Region "New,Remove,Add Row"


          ''' <summary>
          ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row is
          ''' detached, takes its next Sys_Identity value now, and joins the table only through
          ''' Add_IVA_021Row.
          ''' </summary>
          Public Function New_IVA_021Row() As _IVA_021Row
              Return CType(Me.NewRow, _IVA_021Row)
          End Function

          ''' <summary>
          ''' DataRowCollection.Remove takes the row out at once instead of marking it Deleted, so
          ''' the removal does not show up among the table's pending changes.
          ''' </summary>
          Public Sub Remove_IVA_021Row(ByVal row As _IVA_021Row)
              MyBase.Rows.Remove(row)
          End Sub

          ''' <summary>
          ''' Adding checks the constraints: a repeated four-column key raises a
          ''' ConstraintException, and a missing Sys_NumDic raises a NoNullAllowedException.
          ''' </summary>
          Public Sub Add_IVA_021Row(ByVal row As _IVA_021Row)
              MyBase.Rows.Add(row)
          End Sub

          ''' <summary>
          ''' Enumerates the attached rows in collection order; each item is an _IVA_021Row and can
          ''' be cast to it.
          ''' </summary>
          Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
              Return MyBase.Rows.GetEnumerator()
          End Function

          ''' <summary>
          ''' Every row the table creates, whether through NewRow, Merge or loading, is built here,
          ''' which is why the typed casts elsewhere in this file hold.
          ''' </summary>
          Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
              Return New _IVA_021Row(builder)
          End Function

          ''' <summary>
          ''' Tells the base DataTable which row class this table produces, matching
          ''' NewRowFromBuilder.
          ''' </summary>
          Protected Overrides Function GetRowType() As System.Type
              Return GetType(_IVA_021Row)
          End Function


          ''' <summary>
          ''' Looks a row up by its full primary key, passing the values in the key's column order.
          ''' It returns Nothing when no attached row matches, for example when any one of the four
          ''' values differs.
          ''' </summary>
          Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _IVA_021Row
              Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc, Sys_Identity}), _IVA_021Row)
          End Function

#End Region

      End Class

  ''' <summary>
  ''' Typed row: each property reads or writes one column through the DataRowBase helpers, which
  ''' receive the raw cell value and the column name.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()>
  Public Class _IVA_021Row
    Inherits Framework.Base.Serv_DefBase.DataRowBase

#Region "Variabili Membro"
    ''' <summary>
    ''' The owning table, cached so that each accessor can reach its column object without a cast on
    ''' every call.
    ''' </summary>
    Private dtIVA_021 As _IVA_021DataTable
#End Region

#Region "Costruttore"
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The table already owns the row when the builder creates it, so the cast to the typed table
      ' is valid for rows made by NewRowFromBuilder.
      dtIVA_021 = CType(Me.Table, _IVA_021DataTable)
    End Sub
#End Region

#Region "Proprieta' pubbliche"

          ''' <summary>
          ''' String accessor pattern shared by the columns below: the getter passes the current
          ''' cell and the column name to GetFieldString, and the setter passes the current cell,
          ''' the new value and the column name to SetField.
          ''' </summary>
          Public Property FLAG() As String
              Get
                  Return MyBase.GetFieldString( _
                  Me(dtIVA_021.FLAGColumn), _
                  dtIVA_021.FLAGColumn.ColumnName)
              End Get
              Set(ByVal Value As String)
                  MyBase.SetField( _
                  Me(dtIVA_021.FLAGColumn), _
                  Value, dtIVA_021.FLAGColumn.ColumnName)
              End Set
          End Property
          Public Property DatVar() As String
              Get
                  Return MyBase.GetFieldString( _
                  Me(dtIVA_021.DatVarColumn), _
                  dtIVA_021.DatVarColumn.ColumnName)
              End Get
              Set(ByVal Value As String)
                  MyBase.SetField( _
                  Me(dtIVA_021.DatVarColumn), _
                  Value, dtIVA_021.DatVarColumn.ColumnName)
              End Set
          End Property
          Public Property OraVar() As String
              Get
                  Return MyBase.GetFieldString( _
                  Me(dtIVA_021.OraVarColumn), _
                  dtIVA_021.OraVarColumn.ColumnName)
              End Get
              Set(ByVal Value As String)
                  MyBase.SetField( _
                  Me(dtIVA_021.OraVarColumn), _
                  Value, dtIVA_021.OraVarColumn.ColumnName)
              End Set
          End Property
          Public Property FlagEdit() As String
              Get
                  Return MyBase.GetFieldString( _
                  Me(dtIVA_021.FlagEditColumn), _
                  dtIVA_021.FlagEditColumn.ColumnName)
              End Get
              Set(ByVal Value As String)
                  MyBase.SetField( _
                  Me(dtIVA_021.FlagEditColumn), _
                  Value, dtIVA_021.FlagEditColumn.ColumnName)
              End Set
          End Property
          ''' <summary>
          ''' First part of the primary key; changing it on an attached row can collide with another
          ''' row's key and is then rejected by the table's constraint.
          ''' </summary>
          Public Property ChiavePadre() As String
              Get
                  Return MyBase.GetFieldString( _
                  Me(dtIVA_021.ChiavePadreColumn), _
                  dtIVA_021.ChiavePadreColumn.ColumnName)
              End Get
              Set(ByVal Value As String)
                  MyBase.SetField( _
                  Me(dtIVA_021.ChiavePadreColumn), _
                  Value, dtIVA_021.ChiavePadreColumn.ColumnName)
              End Set
          End Property
          Public Property ChiaveCustom() As String
              Get
                  Return MyBase.GetFieldString( _
                  Me(dtIVA_021.ChiaveCustomColumn), _
                  dtIVA_021.ChiaveCustomColumn.ColumnName)
              End Get
              Set(ByVal Value As String)
                  MyBase.SetField( _
                  Me(dtIVA_021.ChiaveCustomColumn), _
                  Value, dtIVA_021.ChiaveCustomColumn.ColumnName)
              End Set
          End Property
          ''' <summary>
          ''' Marked with the "PK" extended property but not part of the table's unique key, so two
          ''' rows may share the same value here.
          ''' </summary>
          Public Property P1ParIva() As String
              Get
                  Return MyBase.GetFieldString( _
                  Me(dtIVA_021.P1ParIvaColumn), _
                  dtIVA_021.P1ParIvaColumn.ColumnName)
              End Get
              Set(ByVal Value As String)
                  MyBase.SetField( _
                  Me(dtIVA_021.P1ParIvaColumn), _
                  Value, dtIVA_021.P1ParIvaColumn.ColumnName)
              End Set
          End Property
          ''' <summary>
          ''' Short-integer column with a setter limited to the values of an associated combo.
          ''' </summary>
          Public Property CalcP() As Int16
              Get
                  Return MyBase.GetFieldShort( _
                  Me(dtIVA_021.CalcPColumn), _
                  dtIVA_021.CalcPColumn.ColumnName)
              End Get
              Set(ByVal Value As Int16)
                  ' The allowed values are written as "0|1", and the new value's text is searched
                  ' for as a substring. Because an Int16's text never contains "|", only the
                  ' listed digits pass: 1 is stored, while 2 or -1 is rejected.
                  If Not "0|1".Contains(Value.ToString) Then
                      ' A rejected value shows a message box and leaves the cell unchanged. No
                      ' exception reaches the caller, so code that assigns here cannot assume the
                      ' write took effect.
                      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcP della tabella IVA_021", Value.ToString))
                  Else

                      MyBase.SetField( _
                      Me(dtIVA_021.CalcPColumn), _
                     Value, dtIVA_021.CalcPColumn.ColumnName)
                  End If
              End Set
          End Property
          ''' <summary>
          ''' Two characters at most, a limit enforced by the column's MaxLength.
          ''' </summary>
          Public Property P1Mese() As String
              Get
                  Return MyBase.GetFieldString( _
                  Me(dtIVA_021.P1MeseColumn), _
                  dtIVA_021.P1MeseColumn.ColumnName)
              End Get
              Set(ByVal Value As String)
                  MyBase.SetField( _
                  Me(dtIVA_021.P1MeseColumn), _
                  Value, dtIVA_021.P1MeseColumn.ColumnName)
              End Set
          End Property
          Public Property P1Trimestre() As String
              Get
                  Return MyBase.GetFieldString( _
                  Me(dtIVA_021.P1TrimestreColumn), _
                  dtIVA_021.P1TrimestreColumn.ColumnName)
              End Get
              Set(ByVal Value As String)
                  MyBase.SetField( _
                  Me(dtIVA_021.P1TrimestreColumn), _
                  Value, dtIVA_021.P1TrimestreColumn.ColumnName)
              End Set
          End Property
          Public Property P1Subforniture() As String
              Get
                  Return MyBase.GetFieldString( _
                  Me(dtIVA_021.P1SubfornitureColumn), _
                  dtIVA_021.P1SubfornitureColumn.ColumnName)
              End Get
              Set(ByVal Value As String)
                  MyBase.SetField( _
                  Me(dtIVA_021.P1SubfornitureColumn), _
                  Value, dtIVA_021.P1SubfornitureColumn.ColumnName)
              End Set
          End Property
          Public Property P1LiqGruppo() As String
              Get
                  Return MyBase.GetFieldString( _
                  Me(dtIVA_021.P1LiqGruppoColumn), _
                  dtIVA_021.P1LiqGruppoColumn.ColumnName)
              End Get
              Set(ByVal Value As String)
                  MyBase.SetField( _
                  Me(dtIVA_021.P1LiqGruppoColumn), _
                  Value, dtIVA_021.P1LiqGruppoColumn.ColumnName)
              End Set
          End Property
    ''' <summary>
    ''' Decimal accessor pattern for P2 through P14c2: the getter goes through GetFieldDec, and the
    ''' setter through SetField with the current cell and the column name.
    ''' </summary>
    Public Property P2() As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P2Column), _
        dtIVA_021.P2Column.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField( _
        Me(dtIVA_021.P2Column), _
        Value, dtIVA_021.P2Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only overload taking an extra Boolean, which it forwards to GetFieldDec; the same pair
    ''' of a read-write property and a Boolean overload is repeated for each Decimal column.
    ''' </summary>
    Public ReadOnly Property P2(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P2Column), _
        dtIVA_021.P2Column.ColumnName, _
                            bolNegative)
      End Get
    End Property
    Public Property P3() As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P3Column), _
        dtIVA_021.P3Column.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField( _
        Me(dtIVA_021.P3Column), _
        Value, dtIVA_021.P3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P3(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P3Column), _
        dtIVA_021.P3Column.ColumnName, _
                            bolNegative)
      End Get
    End Property
    Public Property P4() As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P4Column), _
        dtIVA_021.P4Column.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField( _
        Me(dtIVA_021.P4Column), _
        Value, dtIVA_021.P4Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P4(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P4Column), _
        dtIVA_021.P4Column.ColumnName, _
                            bolNegative)
      End Get
    End Property
    Public Property P5() As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P5Column), _
        dtIVA_021.P5Column.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField( _
        Me(dtIVA_021.P5Column), _
        Value, dtIVA_021.P5Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P5(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P5Column), _
        dtIVA_021.P5Column.ColumnName, _
                            bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' P6c1 and P6c2 are separate Decimal columns, each with its own pair of properties following
    ''' the P2 pattern.
    ''' </summary>
    Public Property P6c1() As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P6c1Column), _
        dtIVA_021.P6c1Column.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField( _
        Me(dtIVA_021.P6c1Column), _
        Value, dtIVA_021.P6c1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P6c1(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P6c1Column), _
        dtIVA_021.P6c1Column.ColumnName, _
                            bolNegative)
      End Get
    End Property
    Public Property P6c2() As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P6c2Column), _
        dtIVA_021.P6c2Column.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField( _
        Me(dtIVA_021.P6c2Column), _
        Value, dtIVA_021.P6c2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P6c2(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P6c2Column), _
        dtIVA_021.P6c2Column.ColumnName, _
                            bolNegative)
      End Get
    End Property
    Public Property P7() As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P7Column), _
        dtIVA_021.P7Column.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField( _
        Me(dtIVA_021.P7Column), _
        Value, dtIVA_021.P7Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P7(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P7Column), _
        dtIVA_021.P7Column.ColumnName, _
                            bolNegative)
      End Get
    End Property
    Public Property P8() As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P8Column), _
        dtIVA_021.P8Column.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField( _
        Me(dtIVA_021.P8Column), _
        Value, dtIVA_021.P8Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P8(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P8Column), _
        dtIVA_021.P8Column.ColumnName, _
                            bolNegative)
      End Get
    End Property
    Public Property P9() As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P9Column), _
        dtIVA_021.P9Column.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField( _
        Me(dtIVA_021.P9Column), _
        Value, dtIVA_021.P9Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P9(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P9Column), _
        dtIVA_021.P9Column.ColumnName, _
                            bolNegative)
      End Get
    End Property
    Public Property P10() As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P10Column), _
        dtIVA_021.P10Column.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField( _
        Me(dtIVA_021.P10Column), _
        Value, dtIVA_021.P10Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P10(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P10Column), _
        dtIVA_021.P10Column.ColumnName, _
                            bolNegative)
      End Get
    End Property
    Public Property P11() As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P11Column), _
        dtIVA_021.P11Column.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField( _
        Me(dtIVA_021.P11Column), _
        Value, dtIVA_021.P11Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P11(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P11Column), _
        dtIVA_021.P11Column.ColumnName, _
                            bolNegative)
      End Get
    End Property
          ''' <summary>
          ''' Short-integer column whose setter is limited like CalcP's, here to the values 0
          ''' through 4.
          ''' </summary>
          Public Property P13c1() As Int16
              Get
                  Return MyBase.GetFieldShort( _
                  Me(dtIVA_021.P13c1Column), _
                  dtIVA_021.P13c1Column.ColumnName)
              End Get
              Set(ByVal Value As Int16)
                  ' Same substring test as CalcP against "0|1|2|3|4". For example, 3 is stored,
                  ' while 5 or 10 is rejected because "5" and "10" do not occur in the text.
                  If Not "0|1|2|3|4".Contains(Value.ToString) Then
                      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P13c1 della tabella IVA_021", Value.ToString))
                  Else
                      MyBase.SetField( _
                      Me(dtIVA_021.P13c1Column), _
                      Value, dtIVA_021.P13c1Column.ColumnName)
                  End If
              End Set
          End Property
    ''' <summary>
    ''' Decimal, unlike P13c1 above, so it has the bolNegative overload while P13c1 does not.
    ''' </summary>
    Public Property P13c2() As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P13c2Column), _
        dtIVA_021.P13c2Column.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField( _
        Me(dtIVA_021.P13c2Column), _
        Value, dtIVA_021.P13c2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P13c2(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P13c2Column), _
        dtIVA_021.P13c2Column.ColumnName, _
                            bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' P14c1 and P14c2 follow the P2 pattern, with no restriction on the stored value.
    ''' </summary>
    Public Property P14c1() As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P14c1Column), _
        dtIVA_021.P14c1Column.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField( _
        Me(dtIVA_021.P14c1Column), _
        Value, dtIVA_021.P14c1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P14c1(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P14c1Column), _
        dtIVA_021.P14c1Column.ColumnName, _
                            bolNegative)
      End Get
    End Property
    Public Property P14c2() As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P14c2Column), _
        dtIVA_021.P14c2Column.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField( _
        Me(dtIVA_021.P14c2Column), _
        Value, dtIVA_021.P14c2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property P14c2(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec( _
        Me(dtIVA_021.P14c2Column), _
        dtIVA_021.P14c2Column.ColumnName, _
                            bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Part of the primary key and limited to three characters. A value that is too long, or that
    ''' repeats another row's key together with the other three key columns, is rejected by the
    ''' table.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return MyBase.GetFieldString( _
        Me(dtIVA_021.Sys_NumArcColumn), _
        dtIVA_021.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField( _
        Me(dtIVA_021.Sys_NumArcColumn), _
        Value, dtIVA_021.Sys_NumArcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The table fills this on NewRow. Assigning it by hand overrides the generated number, and a
    ''' value already used with the same other key parts is rejected by the key constraint.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return MyBase.GetFieldInt( _
        Me(dtIVA_021.Sys_IdentityColumn), _
        dtIVA_021.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        MyBase.SetField( _
        Me(dtIVA_021.Sys_IdentityColumn), _
        Value, dtIVA_021.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Required column: until it is set, the row cannot be added to the table, since the column
    ''' allows no null and has no default.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return MyBase.GetFieldInt( _
        Me(dtIVA_021.Sys_NumDicColumn), _
        dtIVA_021.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        MyBase.SetField( _
        Me(dtIVA_021.Sys_NumDicColumn), _
        Value, dtIVA_021.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
#End Region
  End Class

  End Class
