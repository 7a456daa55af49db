' Defines a typed ADO.NET dataset with one table, IVA_172, and a typed row class over the
' framework base classes DataSetBase, DataTableBase and DataRowBase. The table builds its eighteen
' columns in InitClass and keys rows on five columns through one primary unique constraint, which
' FindByKey searches. Each table and the dataset cache their columns or table in private fields,
' and InitVars rebinds those fields after Clone or deserialization. Rows read the cached columns
' through their owning table and route every read and write through the base row helpers. The
' dataset's serialization constructor rebuilds the schema from an XML string before it loads the
' data.
Option Explicit On
Option Infer Off
Option Strict On
Imports Bridator.Framework.Base.Serv_DefBase



''' <summary>
''' Serializable works together with the protected serialization constructor further down, which
''' rebuilds the typed table from the stored XML schema; DebuggerStepThrough makes the debugger step
''' over this class's code.
''' </summary>
<Serializable(),
  System.Diagnostics.DebuggerStepThrough()> _
 Public Class dsIVA_172
 Inherits DataSetBase

#Region " _IVA_172"


   ''' <summary>
   ''' Typed table whose column objects are created once in InitClass and cached in private fields,
   ''' so the Column properties and the row accessors can reach them without a lookup by name.
   ''' </summary>
   <System.Diagnostics.DebuggerStepThrough()> _
   Public Class _IVA_172DataTable
       Inherits DataTableBase
       Implements System.Collections.IEnumerable

       ''' <summary>
       ''' These fields are set by InitClass when the table is built and reset by InitVars after
       ''' cloning or merging; until one of the two has run they are Nothing.
       ''' </summary>
       Private dcFLAG As DataColumn
       Private dcDatVar As DataColumn
       Private dcOraVar As DataColumn
       Private dcFlagEdit As DataColumn
       Private dcChiavePadre As DataColumn
       Private dcChiaveCustom As DataColumn
       Private dcDataDec As DataColumn
       Private dcParIva As DataColumn
       Private dcRagSocControllata As DataColumn
       Private dcIngresso As DataColumn
       Private dcFuoriuscita As DataColumn
       Private dcParIvaControllante As DataColumn
       Private dcRagSocControllante As DataColumn
       Private dcPercPoss As DataColumn
       Private dcSoggEst As DataColumn
       Private dcSys_Identity As DataColumn
       Private dcSys_ProcessId As DataColumn
       Private dcSys_UserNumber As DataColumn

       ''' <summary>
       ''' The columns must exist before the base properties are set, so InitClass runs first; this
       ''' is the constructor InitClass of the dataset uses.
       ''' </summary>
       Friend Sub New()
           MyBase.New("IVA_172")
           InitClass()
           ' The same four base properties are also set in the table-copy constructor below, so a
           ' change here must be made in both places.
           MyBase.NomeDatabase = "BNSTUDIO-2025"
           MyBase.YearForDbUnico = "2025"
           Me.Schema = ""
           MyBase.OrdineAggiornamento = 0
           MyBase.ProgramNs = "Iva"
       End Sub

       ''' <summary>
       ''' Takes only the name of the given table and builds no columns; the dataset's serialization
       ''' constructor adds them afterwards through Merge and then calls InitVars to fill the cached
       ''' fields.
       ''' </summary>
       Friend Sub New(ByVal table As DataTable)
           MyBase.New(table.TableName)
           MyBase.NomeDatabase = "BNSTUDIO-2025"
           MyBase.YearForDbUnico = "2025"
           Me.Schema = ""
           MyBase.OrdineAggiornamento = 0
           MyBase.ProgramNs = "Iva"
       End Sub

       ''' <summary>
       ''' Looks each column up by name in the existing Columns collection; a name that is missing
       ''' leaves its field Nothing, because the string indexer of DataColumnCollection returns
       ''' Nothing when nothing matches.
       ''' </summary>
       Friend Sub InitVars()
           Me.dcFLAG = MyBase.Columns("FLAG")
           Me.dcDatVar = MyBase.Columns("DatVar")
           Me.dcOraVar = MyBase.Columns("OraVar")
           Me.dcFlagEdit = MyBase.Columns("FlagEdit")
           Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
           Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
           Me.dcDataDec = MyBase.Columns("DataDec")
           Me.dcParIva = MyBase.Columns("ParIva")
           Me.dcRagSocControllata = MyBase.Columns("RagSocControllata")
           Me.dcIngresso = MyBase.Columns("Ingresso")
           Me.dcFuoriuscita = MyBase.Columns("Fuoriuscita")
           Me.dcParIvaControllante = MyBase.Columns("ParIvaControllante")
           Me.dcRagSocControllante = MyBase.Columns("RagSocControllante")
           Me.dcPercPoss = MyBase.Columns("PercPoss")
           Me.dcSoggEst = MyBase.Columns("SoggEst")
           Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
           Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
           Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
       End Sub

       ''' <summary>
       ''' Adds the columns in a fixed order and then the key constraint, which can only be built
       ''' once all five key columns are in the table.
       ''' </summary>
       Private Sub InitClass()
           Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
           ' MaxLength limits the string length the column accepts, so a value longer than 1
           ' character is rejected by ADO.NET when it is assigned.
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
           ' The "PK" extended property marks only ChiavePadre and ChiaveCustom, while the real
           ' primary key built at the end of InitClass also takes in the three Sys_ columns.
           Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
           MyBase.Columns.Add(Me.dcChiavePadre)
           Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
           Me.dcChiaveCustom.MaxLength = 7
           Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
           MyBase.Columns.Add(Me.dcChiaveCustom)
           Me.dcDataDec = New DataColumn("DataDec", GetType(System.String), Nothing, System.Data.MappingType.Element)
           Me.dcDataDec.MaxLength = 8
           MyBase.Columns.Add(Me.dcDataDec)
           Me.dcParIva = New DataColumn("ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
           Me.dcParIva.MaxLength = 11
           MyBase.Columns.Add(Me.dcParIva)
           Me.dcRagSocControllata = New DataColumn("RagSocControllata", GetType(System.String), Nothing, System.Data.MappingType.Element)
           Me.dcRagSocControllata.MaxLength = 60
           MyBase.Columns.Add(Me.dcRagSocControllata)
           Me.dcIngresso = New DataColumn("Ingresso", GetType(System.String), Nothing, System.Data.MappingType.Element)
           Me.dcIngresso.MaxLength = 1
           MyBase.Columns.Add(Me.dcIngresso)
           Me.dcFuoriuscita = New DataColumn("Fuoriuscita", GetType(System.String), Nothing, System.Data.MappingType.Element)
           Me.dcFuoriuscita.MaxLength = 1
           MyBase.Columns.Add(Me.dcFuoriuscita)
           Me.dcParIvaControllante = New DataColumn("ParIvaControllante", GetType(System.String), Nothing, System.Data.MappingType.Element)
           Me.dcParIvaControllante.MaxLength = 11
           MyBase.Columns.Add(Me.dcParIvaControllante)
           Me.dcRagSocControllante = New DataColumn("RagSocControllante", GetType(System.String), Nothing, System.Data.MappingType.Element)
           Me.dcRagSocControllante.MaxLength = 60
           MyBase.Columns.Add(Me.dcRagSocControllante)
           ' PercPoss is the one Decimal data column and has no MaxLength, since MaxLength applies
           ' only to string columns.
           Me.dcPercPoss = New DataColumn("PercPoss", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
           MyBase.Columns.Add(Me.dcPercPoss)
           Me.dcSoggEst = New DataColumn("SoggEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
           Me.dcSoggEst.MaxLength = 1
           MyBase.Columns.Add(Me.dcSoggEst)
           ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 and so on, and
           ' AllowDBNull False means the column can never hold DBNull.
           Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
           Me.dcSys_Identity.AllowDBNull = False
           Me.dcSys_Identity.AutoIncrement = True
           Me.dcSys_Identity.AutoIncrementSeed = 1
           Me.dcSys_Identity.AutoIncrementStep = 1
           MyBase.Columns.Add(Me.dcSys_Identity)
           Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
           MyBase.Columns.Add(Me.dcSys_ProcessId)
           Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
           MyBase.Columns.Add(Me.dcSys_UserNumber)
           ' Passing True makes this the table's primary key, so Rows.Find can search it; a row
           ' whose five values match an existing row is rejected while constraints are enforced.
           Me.Constraints.Add(New UniqueConstraint("UqcIVA_172", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_Identity, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
       End Sub


       ''' <summary>
       ''' Returns the cached column, or Nothing if InitVars could not find it in a copied table.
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

       Public ReadOnly Property DataDecColumn() As DataColumn
           Get
               Return Me.dcDataDec
           End Get
       End Property

       Public ReadOnly Property ParIvaColumn() As DataColumn
           Get
               Return Me.dcParIva
           End Get
       End Property

       Public ReadOnly Property RagSocControllataColumn() As DataColumn
           Get
               Return Me.dcRagSocControllata
           End Get
       End Property

       Public ReadOnly Property IngressoColumn() As DataColumn
           Get
               Return Me.dcIngresso
           End Get
       End Property

       Public ReadOnly Property FuoriuscitaColumn() As DataColumn
           Get
               Return Me.dcFuoriuscita
           End Get
       End Property

       Public ReadOnly Property ParIvaControllanteColumn() As DataColumn
           Get
               Return Me.dcParIvaControllante
           End Get
       End Property

       Public ReadOnly Property RagSocControllanteColumn() As DataColumn
           Get
               Return Me.dcRagSocControllante
           End Get
       End Property

       Public ReadOnly Property PercPossColumn() As DataColumn
           Get
               Return Me.dcPercPoss
           End Get
       End Property

       Public ReadOnly Property SoggEstColumn() As DataColumn
           Get
               Return Me.dcSoggEst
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
       ''' Counts every row in the Rows collection, whatever its RowState, so rows marked deleted
       ''' but not yet accepted are included.
       ''' </summary>
       Public ReadOnly Property Count() As Integer
           Get
               Return MyBase.Rows.Count
           End Get
       End Property

       ''' <summary>
       ''' Casts the row at the given position; an index outside 0 to Count - 1 raises the range
       ''' error of DataRowCollection.
       ''' </summary>
       Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_172Row
           Get
               Return CType(Me.Rows(index), _IVA_172Row)
           End Get
       End Property

       ''' <summary>
       ''' The base Clone copies only the schema, and InitVars then points the cached column fields
       ''' at the clone's own columns, so its Column properties and row accessors work on the clone.
       ''' </summary>
       Public Overloads Overrides Function Clone() As DataTable
           Dim cln As _IVA_172DataTable = CType(MyBase.Clone, _IVA_172DataTable)
           cln.InitVars()
           Return cln
       End Function

       ''' <summary>
       ''' NewRow goes through NewRowFromBuilder, which is why the cast is sure to work; the new row
       ''' stays detached until Add_IVA_172Row adds it.
       ''' </summary>
       Public Function New_IVA_172Row() As _IVA_172Row
           Return CType(Me.NewRow, _IVA_172Row)
       End Function

       Public Sub Remove_IVA_172Row(ByVal row As _IVA_172Row)
           Me.Rows.Remove(row)
       End Sub

       ''' <summary>
       ''' Adding a row checks the primary unique constraint, so a row that duplicates all five key
       ''' values of an existing row fails here.
       ''' </summary>
       Public Sub Add_IVA_172Row(ByVal row As _IVA_172Row)
           Me.Rows.Add(row)
       End Sub

       ''' <summary>
       ''' Lets For Each run over the table directly; the items come out as Object and have to be
       ''' cast to _IVA_172Row.
       ''' </summary>
       Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
           Return Me.Rows.GetEnumerator
       End Function


       ''' <summary>
       ''' ADO.NET calls this for every row it creates, through NewRow, loading or Merge, so every
       ''' row in the table is an _IVA_172Row.
       ''' </summary>
       Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
           Return New _IVA_172Row(builder)
       End Function

       Protected Overrides Function GetRowType() As System.Type
           Return GetType(_IVA_172Row)
       End Function

       ''' <summary>
       ''' The values must follow the order of the key constraint's columns, for example
       ''' FindByKey("A", "B", 1, 0, 0); Find returns Nothing when no row matches, and the cast
       ''' keeps that Nothing.
       ''' </summary>
       Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_Identity As Integer, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _IVA_172Row
           Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _IVA_172Row)
       End Function

   End Class


   ''' <summary>
   ''' Represents strongly named DataRow class.
   ''' </summary>
   <System.Diagnostics.DebuggerStepThrough()> _
   Public Class _IVA_172Row
       Inherits DataRowBase

       ''' <summary>
       ''' Owning table, kept so every property can reach its column object without a lookup by
       ''' name.
       ''' </summary>
       Private dtIVA_172 As _IVA_172DataTable


       Friend Sub New(ByVal rb As DataRowBuilder)
           MyBase.New(rb)
           ' The cast needs the row to come from an _IVA_172DataTable, which NewRowFromBuilder
           ' makes sure of.
           Me.dtIVA_172 = CType(MyBase.Table, _IVA_172DataTable)
       End Sub


       ''' <summary>
       ''' Every property below follows this pattern: the getter hands the current cell value and
       ''' the column name to a base helper of the same type, and the setter hands the current
       ''' value, the new value and the column name to SetField(Of T).
       ''' </summary>
       Public Property FLAG() As String
           Get
               Dim c As DataColumn = Me.dtIVA_172.FLAGColumn
               Return MyBase.GetFieldString(Me(c), Me.dtIVA_172.FLAGColumn.ColumnName)
           End Get
           Set(ByVal Value As String)
               Dim c As DataColumn = Me.dtIVA_172.FLAGColumn
               Me.SetField(Of String)(Me(c), Value, Me.dtIVA_172.FLAGColumn.ColumnName)
           End Set
       End Property

       Public Property DatVar() As String
           Get
               Dim c As DataColumn = Me.dtIVA_172.DatVarColumn
               Return MyBase.GetFieldString(Me(c), Me.dtIVA_172.DatVarColumn.ColumnName)
           End Get
           Set(ByVal Value As String)
               Dim c As DataColumn = Me.dtIVA_172.DatVarColumn
               Me.SetField(Of String)(Me(c), Value, Me.dtIVA_172.DatVarColumn.ColumnName)
           End Set
       End Property

       Public Property OraVar() As String
           Get
               Dim c As DataColumn = Me.dtIVA_172.OraVarColumn
               Return MyBase.GetFieldString(Me(c), Me.dtIVA_172.OraVarColumn.ColumnName)
           End Get
           Set(ByVal Value As String)
               Dim c As DataColumn = Me.dtIVA_172.OraVarColumn
               Me.SetField(Of String)(Me(c), Value, Me.dtIVA_172.OraVarColumn.ColumnName)
           End Set
       End Property

       Public Property FlagEdit() As String
           Get
               Dim c As DataColumn = Me.dtIVA_172.FlagEditColumn
               Return MyBase.GetFieldString(Me(c), Me.dtIVA_172.FlagEditColumn.ColumnName)
           End Get
           Set(ByVal Value As String)
               Dim c As DataColumn = Me.dtIVA_172.FlagEditColumn
               Me.SetField(Of String)(Me(c), Value, Me.dtIVA_172.FlagEditColumn.ColumnName)
           End Set
       End Property

       ''' <summary>
       ''' ChiavePadre is part of the primary key, so changing it on a row that has been added can
       ''' clash with another row that has the same five key values.
       ''' </summary>
       Public Property ChiavePadre() As String
           Get
               Dim c As DataColumn = Me.dtIVA_172.ChiavePadreColumn
               Return MyBase.GetFieldString(Me(c), Me.dtIVA_172.ChiavePadreColumn.ColumnName)
           End Get
           Set(ByVal Value As String)
               Dim c As DataColumn = Me.dtIVA_172.ChiavePadreColumn
               Me.SetField(Of String)(Me(c), Value, Me.dtIVA_172.ChiavePadreColumn.ColumnName)
           End Set
       End Property

       Public Property ChiaveCustom() As String
           Get
               Dim c As DataColumn = Me.dtIVA_172.ChiaveCustomColumn
               Return MyBase.GetFieldString(Me(c), Me.dtIVA_172.ChiaveCustomColumn.ColumnName)
           End Get
           Set(ByVal Value As String)
               Dim c As DataColumn = Me.dtIVA_172.ChiaveCustomColumn
               Me.SetField(Of String)(Me(c), Value, Me.dtIVA_172.ChiaveCustomColumn.ColumnName)
           End Set
       End Property

       Public Property DataDec() As String
           Get
               Dim c As DataColumn = Me.dtIVA_172.DataDecColumn
               Return MyBase.GetFieldString(Me(c), Me.dtIVA_172.DataDecColumn.ColumnName)
           End Get
           Set(ByVal Value As String)
               Dim c As DataColumn = Me.dtIVA_172.DataDecColumn
               Me.SetField(Of String)(Me(c), Value, Me.dtIVA_172.DataDecColumn.ColumnName)
           End Set
       End Property

       Public Property ParIva() As String
           Get
               Dim c As DataColumn = Me.dtIVA_172.ParIvaColumn
               Return MyBase.GetFieldString(Me(c), Me.dtIVA_172.ParIvaColumn.ColumnName)
           End Get
           Set(ByVal Value As String)
               Dim c As DataColumn = Me.dtIVA_172.ParIvaColumn
               Me.SetField(Of String)(Me(c), Value, Me.dtIVA_172.ParIvaColumn.ColumnName)
           End Set
       End Property

       Public Property RagSocControllata() As String
           Get
               Dim c As DataColumn = Me.dtIVA_172.RagSocControllataColumn
               Return MyBase.GetFieldString(Me(c), Me.dtIVA_172.RagSocControllataColumn.ColumnName)
           End Get
           Set(ByVal Value As String)
               Dim c As DataColumn = Me.dtIVA_172.RagSocControllataColumn
               Me.SetField(Of String)(Me(c), Value, Me.dtIVA_172.RagSocControllataColumn.ColumnName)
           End Set
       End Property

       Public Property Ingresso() As String
           Get
               Dim c As DataColumn = Me.dtIVA_172.IngressoColumn
               Return MyBase.GetFieldString(Me(c), Me.dtIVA_172.IngressoColumn.ColumnName)
           End Get
           Set(ByVal Value As String)
               Dim c As DataColumn = Me.dtIVA_172.IngressoColumn
               Me.SetField(Of String)(Me(c), Value, Me.dtIVA_172.IngressoColumn.ColumnName)
           End Set
       End Property

       Public Property Fuoriuscita() As String
           Get
               Dim c As DataColumn = Me.dtIVA_172.FuoriuscitaColumn
               Return MyBase.GetFieldString(Me(c), Me.dtIVA_172.FuoriuscitaColumn.ColumnName)
           End Get
           Set(ByVal Value As String)
               Dim c As DataColumn = Me.dtIVA_172.FuoriuscitaColumn
               Me.SetField(Of String)(Me(c), Value, Me.dtIVA_172.FuoriuscitaColumn.ColumnName)
           End Set
       End Property

       Public Property ParIvaControllante() As String
           Get
               Dim c As DataColumn = Me.dtIVA_172.ParIvaControllanteColumn
               Return MyBase.GetFieldString(Me(c), Me.dtIVA_172.ParIvaControllanteColumn.ColumnName)
           End Get
           Set(ByVal Value As String)
               Dim c As DataColumn = Me.dtIVA_172.ParIvaControllanteColumn
               Me.SetField(Of String)(Me(c), Value, Me.dtIVA_172.ParIvaControllanteColumn.ColumnName)
           End Set
       End Property

       Public Property RagSocControllante() As String
           Get
               Dim c As DataColumn = Me.dtIVA_172.RagSocControllanteColumn
               Return MyBase.GetFieldString(Me(c), Me.dtIVA_172.RagSocControllanteColumn.ColumnName)
           End Get
           Set(ByVal Value As String)
               Dim c As DataColumn = Me.dtIVA_172.RagSocControllanteColumn
               Me.SetField(Of String)(Me(c), Value, Me.dtIVA_172.RagSocControllanteColumn.ColumnName)
           End Set
       End Property

       ''' <summary>
       ''' Passes False as the third argument of GetFieldDec; the overload below lets the caller
       ''' choose that flag.
       ''' </summary>
       Public Property PercPoss() As Decimal
           Get
               Dim c As DataColumn = Me.dtIVA_172.PercPossColumn
               Return MyBase.GetFieldDec(Me(c), Me.dtIVA_172.PercPossColumn.ColumnName, False)
           End Get
           Set(ByVal Value As Decimal)
               Dim c As DataColumn = Me.dtIVA_172.PercPossColumn
               Me.SetField(Of Decimal)(Me(c), Value, Me.dtIVA_172.PercPossColumn.ColumnName)
           End Set
       End Property

       ''' <summary>
       ''' Same read as PercPoss but with the caller's bolNegative passed through to GetFieldDec
       ''' unchanged; it is read-only, so writes still go through the plain PercPoss property.
       ''' </summary>
       Public ReadOnly Property [PercPoss](ByVal bolNegative As Boolean) As Decimal
           Get
               Dim c As DataColumn = Me.dtIVA_172.PercPossColumn
               Return MyBase.GetFieldDec(Me(c), Me.dtIVA_172.PercPossColumn.ColumnName, bolNegative)
           End Get
       End Property

       Public Property SoggEst() As String
           Get
               Dim c As DataColumn = Me.dtIVA_172.SoggEstColumn
               Return MyBase.GetFieldString(Me(c), Me.dtIVA_172.SoggEstColumn.ColumnName)
           End Get
           Set(ByVal Value As String)
               Dim c As DataColumn = Me.dtIVA_172.SoggEstColumn
               Me.SetField(Of String)(Me(c), Value, Me.dtIVA_172.SoggEstColumn.ColumnName)
           End Set
       End Property


       ''' <summary>
       ''' Writing here overrides the value produced by auto-increment, and since the column is part
       ''' of the primary key, the new value must not repeat another row's key.
       ''' </summary>
       Public Property Sys_Identity() As Integer
           Get
               Dim c As DataColumn = Me.dtIVA_172.Sys_IdentityColumn
               Return MyBase.GetFieldInt(Me(c), Me.dtIVA_172.Sys_IdentityColumn.ColumnName)
           End Get
           Set(ByVal Value As Integer)
               Dim c As DataColumn = Me.dtIVA_172.Sys_IdentityColumn
               Me.SetField(Of Integer)(Me(c), Value, Me.dtIVA_172.Sys_IdentityColumn.ColumnName)
           End Set
       End Property

       ''' <summary>
       ''' Sys_ProcessId and Sys_UserNumber have no default value, and together with Sys_Identity
       ''' they finish the five-column key used by FindByKey.
       ''' </summary>
       Public Property Sys_ProcessId() As Integer
           Get
               Dim c As DataColumn = Me.dtIVA_172.Sys_ProcessIdColumn
               Return MyBase.GetFieldInt(Me(c), Me.dtIVA_172.Sys_ProcessIdColumn.ColumnName)
           End Get
           Set(ByVal Value As Integer)
               Dim c As DataColumn = Me.dtIVA_172.Sys_ProcessIdColumn
               Me.SetField(Of Integer)(Me(c), Value, Me.dtIVA_172.Sys_ProcessIdColumn.ColumnName)
           End Set
       End Property

       Public Property Sys_UserNumber() As Integer
           Get
               Dim c As DataColumn = Me.dtIVA_172.Sys_UserNumberColumn
               Return MyBase.GetFieldInt(Me(c), Me.dtIVA_172.Sys_UserNumberColumn.ColumnName)
           End Get
           Set(ByVal Value As Integer)
               Dim c As DataColumn = Me.dtIVA_172.Sys_UserNumberColumn
               Me.SetField(Of Integer)(Me(c), Value, Me.dtIVA_172.Sys_UserNumberColumn.ColumnName)
           End Set
       End Property

   End Class


#End Region

#Region " dsIVA_172 "

   ''' <summary>
   ''' Cached reference to the one typed table, set by InitClass or InitVars and returned by the
   ''' _IVA_172 property.
   ''' </summary>
   Private dtIVA_172 As _IVA_172DataTable


   ''' <summary>
   ''' Builds an empty dataset with a fresh typed table, its columns and its key constraint.
   ''' </summary>
   Public Sub New()
     MyBase.New()
     Me.InitClass()
   End Sub

   ''' <summary>
   ''' Deserialization constructor: GetValue throws if the serialized data has no "XmlSchema" entry,
   ''' so it must come from data that was written with one.
   ''' </summary>
   Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
     MyBase.New()
     Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

     ' When a schema is present, the table is rebuilt from it; otherwise the schema built into
     ' InitClass is used.
     If Not strSchema Is Nothing Then
       Dim ds As New System.Data.DataSet
       ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

       ' The typed table is added under the same name before Merge, so Merge fills this typed
       ' table with columns and rows instead of adding a plain DataTable.
       If Not ds.Tables("IVA_172") Is Nothing Then
         MyBase.Tables.Add(New _IVA_172DataTable(ds.Tables("IVA_172")))
       End If
       Me.DataSetName = ds.DataSetName
       Me.EnforceConstraints = ds.EnforceConstraints
       ' MissingSchemaAction.Add creates in the typed table every column the schema defines,
       ' because the name-only constructor built none; only after that can InitVars find the
       ' columns.
       MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
       Me.InitVars()
     Else
       Me.InitClass()
     End If
     ' Runs after either branch, so the schema and the cached table reference are in place when
     ' the base class reads the rest of the serialized data.
     MyBase.GetSerializationData(info, context)
   End Sub

   ''' <summary>
   ''' Tables("IVA_172") returns Nothing when there is no such table, which the If guards against; a
   ''' table of that name that is not an _IVA_172DataTable would make the CType fail.
   ''' </summary>
   Friend Sub InitVars()
     Me.dtIVA_172 = CType(MyBase.Tables("IVA_172"), _IVA_172DataTable)
     If Not Me.dtIVA_172 Is Nothing Then Me.dtIVA_172.InitVars()
   End Sub

   ''' <summary>
   ''' EnforceConstraints True turns on the five-column primary key check for every row added or
   ''' changed in this dataset.
   ''' </summary>
   Private Sub InitClass()
     MyBase.DataSetName = "dsIVA_172"
     MyBase.EnforceConstraints = True

     Me.dtIVA_172 = New _IVA_172DataTable
     MyBase.Tables.Add(Me.dtIVA_172)

   End Sub

   ''' <summary>
   ''' Returning False tells the base DataSet not to serialize the Tables collection as a property,
   ''' because the typed constructors rebuild it.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables() As Boolean
     Return False
   End Function

   ''' <summary>
   ''' The same applies to Relations, of which this dataset defines none.
   ''' </summary>
   Protected Overrides Function ShouldSerializeRelations() As Boolean
     Return False
   End Function

   ''' <summary>
   ''' Matches the exact runtime type with Is, so a table of a derived type does not match; it
   ''' returns Nothing when no table matches, for example GetType(_IVA_172DataTable) returns the one
   ''' typed table.
   ''' </summary>
   Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
     Dim dtb As DataTable
     For Each dtb In MyBase.Tables
       If dtb.GetType Is objtype Then Return CType(dtb, DataTableBase)
     Next
     Return Nothing
   End Function



   ''' <summary>
   ''' Can be Nothing after deserialization when the stored schema had no IVA_172 table.
   ''' </summary>
   Public ReadOnly Property _IVA_172() As _IVA_172DataTable
     Get
       Return Me.dtIVA_172
     End Get
   End Property


   ''' <summary>
   ''' As with the table, the base Clone copies the schema, and InitVars then binds the clone's
   ''' cached table and columns to its own objects instead of leaving them unset.
   ''' </summary>
   Public Overloads Overrides Function Clone() As System.Data.DataSet
     Dim cln As dsIVA_172 = CType(MyBase.Clone, dsIVA_172)
     cln.InitVars()
     Return cln
   End Function

#End Region


 End Class
