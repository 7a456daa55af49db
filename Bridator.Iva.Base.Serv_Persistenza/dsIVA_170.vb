' Defines a typed ADO.NET DataSet that holds one table, IVA_170, together with its typed table and
' typed row classes. The DataSet builds the table in one of two ways. Normally InitClass builds it
' directly. On deserialization it is built from an XML schema string, and then InitVars rebinds
' the cached table and column fields by name. The table declares fourteen columns and a
' five-column primary key, and NewRowFromBuilder makes every row created by NewRow an _IVA_170Row.
' Each row reads and writes its columns through the base helpers GetFieldString, GetFieldlong,
' GetFieldInt and SetField, passing the current value and the column name.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Diagnostics.DebuggerStepThrough(), _
 Serializable()> _
Public Class dsIVA_170
	Inherits DataSetBase
	
	''' <summary>
	''' Cached reference to the single table, set by InitClass or InitVars and returned by the
	''' _IVA_170 property. It must be refreshed whenever the Tables collection is rebuilt, or it
	''' will point at a table this DataSet no longer holds.
	''' </summary>
	Private dtIVA_170 As _IVA_170DataTable
	
	Sub New()
		MyBase.New
		
		Me.InitClass
		
	End Sub
	
	''' <summary>
	''' Deserialization path. When the XmlSchema entry is present, it is parsed into a scratch
	''' DataSet. The scratch IVA_170 table only supplies its name to a new, empty typed table. Merge
	''' with MissingSchemaAction.Add then copies the columns into that table, and InitVars binds the
	''' fields to them. Without a schema string, the table is built exactly as in the default
	''' constructor.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
		If (Not (strSchema) Is Nothing) Then

			Dim ds As DataSet = New DataSet
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

			If (Not (ds.Tables("IVA_170")) Is Nothing) Then
				Me.Tables.Add(New _IVA_170DataTable(ds.Tables("IVA_170")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			Me.InitVars
		Else
			Me.InitClass
		End If

		' Runs last, after the table exists and its fields are bound.
		MyBase.GetSerializationData(info, context)

	End Sub

	Friend Sub InitVars()

		Me.dtIVA_170 = CType(Me.Tables("IVA_170"), _IVA_170DataTable)

		' This is Nothing when the schema had no IVA_170 table. In that case the column binding is
		' skipped and the _IVA_170 property returns Nothing.
		If Not (Me.dtIVA_170) Is Nothing Then
			Me.dtIVA_170.InitVars()
		End If

	End Sub
	
	Private Sub InitClass()

		Me.DataSetName = "dsIVA_170"
		' With constraints enforced, the table's unique key is checked on every row add or key
		' change rather than only at the end of a load.
		Me.EnforceConstraints = True
		Me.dtIVA_170 = New _IVA_170DataTable()
		Me.Tables.Add(Me.dtIVA_170)
	
	End Sub
	
	''' <summary>
	''' Both ShouldSerialize overrides return False, so the Tables and Relations collections are not
	''' emitted as ordinary serialized properties. The table is recreated from the schema in the
	''' deserialization constructor instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
	
		Return False

	End Function
	
	Protected Overrides Function ShouldSerializeRelations() As Boolean
	
		Return False

	End Function

	''' <summary>
	''' Compares the exact runtime type, so a subclass of objtype does not match. For example,
	''' GetType(_IVA_170DataTable) returns the IVA_170 table, while any type with no matching table
	''' gives Nothing.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		For Each tblTab As DataTable In Me.Tables
			If tblTab.GetType.Equals(objtype) Then
				Return tblTab
			End If
		Next

		Return Nothing
	End Function

	Public ReadOnly Property _IVA_170() As _IVA_170DataTable
		Get
			Return Me.dtIVA_170
		End Get
	End Property

	''' <summary>
	''' After the base copy, InitVars makes the clone's cached field refer to the table in the
	''' clone's own Tables collection.
	''' </summary>
	Public Overrides Function Clone() As DataSet

		Dim ds As dsIVA_170 = CType(MyBase.Clone, dsIVA_170)

		ds.InitVars()

		Return ds

	End Function
	
	''' <summary>
	''' Typed table for IVA_170. It caches one DataColumn field per column so the row properties can
	''' index by column object instead of by name.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()>
	Public Class _IVA_170DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable

		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadre As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcAnno As DataColumn
		Private dcGruppo As DataColumn
		Private dcImporto As DataColumn
		Private dcCodFis As DataColumn
		Private dcModulo As DataColumn  'aggiunto x maggior validazione
		Private dcSys_Identity As DataColumn
		Private dcSys_ProcessId As DataColumn
		Private dcSys_UserNumber As DataColumn

		Friend Sub New()
			MyBase.New("IVA_170")
			Me.InitClass()

			' Stores a fixed database name, year, empty schema, update order 0 and program
			' namespace on the base table. Both constructors set the same values.
			Me.NomeDatabase = "BNSTUDIO-2025"
			Me.YearForDbUnico = "2025"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "Iva"
		End Sub

		''' <summary>
		''' Takes only the name of the given table, so the new table has no columns yet. Columns
		''' arrive through the later Merge, and InitVars must run before any column property is
		''' used.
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
		''' Looks up each column by name. A column missing from Columns leaves its field Nothing.
		''' </summary>
		Friend Sub InitVars()

			Me.dcFLAG = Columns("FLAG")
			Me.dcDatVar = Columns("DatVar")
			Me.dcOraVar = Columns("OraVar")
			Me.dcFlagEdit = Columns("FlagEdit")
			Me.dcChiavePadre = Columns("ChiavePadre")
			Me.dcChiaveCustom = Columns("ChiaveCustom")
			Me.dcAnno = Columns("Anno")
			Me.dcGruppo = Columns("Gruppo")
			Me.dcImporto = Columns("Importo")
			Me.dcCodFis = Columns("CodFis")
			Me.dcModulo = Columns("Modulo")
			Me.dcSys_Identity = Columns("Sys_Identity")
			Me.dcSys_ProcessId = Columns("Sys_ProcessId")
			Me.dcSys_UserNumber = Columns("Sys_UserNumber")

		End Sub

		Private Sub InitClass()

			' MaxLength caps each string column. For example, assigning a two-character value to
			' FLAG, whose limit is 1, makes ADO.NET throw instead of truncating.
			Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFLAG.MaxLength = 1
			Columns.Add(Me.dcFLAG)
			Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVar.MaxLength = 6
			Columns.Add(Me.dcDatVar)
			Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVar.MaxLength = 4
			Columns.Add(Me.dcOraVar)
			Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFlagEdit.MaxLength = 1
			Columns.Add(Me.dcFlagEdit)
			Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadre.MaxLength = 4
			' PK is only an extended-property marker for code that reads column metadata. The key
			' that is actually enforced is the constraint added at the end of this method.
			Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
			Columns.Add(Me.dcChiavePadre)
			Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveCustom.MaxLength = 7
			Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(Me.dcChiaveCustom)
			Me.dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcAnno.MaxLength = 4
			Columns.Add(Me.dcAnno)
			Me.dcGruppo = New DataColumn("Gruppo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcGruppo.MaxLength = 1
			Columns.Add(Me.dcGruppo)
			' Importo is a 64-bit integer with no length limit, unlike the string columns around
			' it.
			Me.dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Columns.Add(Me.dcImporto)
			Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodFis.MaxLength = 16
			Columns.Add(Me.dcCodFis)
			Me.dcModulo = New DataColumn("Modulo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcModulo.MaxLength = 2
			Columns.Add(Me.dcModulo)
			' Filled automatically from a counter. The first new row gets 1 and the next gets 2,
			' and null is rejected.
			Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull = False
			Me.dcSys_Identity.AutoIncrement = True
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			Columns.Add(Me.dcSys_Identity)
			Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Columns.Add(Me.dcSys_ProcessId)
			Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Columns.Add(Me.dcSys_UserNumber)

			' Passing True makes this the table's primary key over five columns in this order.
			' FindByKey relies on that order, and two rows may share ChiavePadre and ChiaveCustom
			' only if they differ in at least one Sys_ column.
			Constraints.Add(New UniqueConstraint("UqcIVA_170", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_Identity, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))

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

		Public ReadOnly Property AnnoColumn() As DataColumn
			Get
				Return Me.dcAnno
			End Get
		End Property

		Public ReadOnly Property GruppoColumn() As DataColumn
			Get
				Return Me.dcGruppo
			End Get
		End Property

		Public ReadOnly Property ImportoColumn() As DataColumn
			Get
				Return Me.dcImporto
			End Get
		End Property

		Public ReadOnly Property CodFisColumn() As DataColumn
			Get
				Return Me.dcCodFis
			End Get
		End Property

		Public ReadOnly Property ModuloColumn() As DataColumn
			Get
				Return Me.dcModulo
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
		''' Number of rows in Rows, including rows marked deleted but not yet accepted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property

		''' <summary>
		''' Casts the row at the given position. Out-of-range indexes throw from the Rows
		''' collection.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_170Row
			Get
				Return CType(Me.Rows(index), _IVA_170Row)
			End Get
		End Property

		''' <summary>
		''' Rebinds the cached column fields so they point at the columns of the cloned table.
		''' </summary>
		Public Overrides Function Clone() As DataTable

			Dim dt As _IVA_170DataTable = CType(MyBase.Clone, _IVA_170DataTable)

			dt.InitVars()

			Return dt

		End Function

		''' <summary>
		''' Returns a detached row with this table's columns and an identity value already drawn
		''' from the counter. It is not in Rows until Add_IVA_170Row is called.
		''' </summary>
		Public Function New_IVA_170Row() As _IVA_170Row

			Return CType(Me.NewRow, _IVA_170Row)

		End Function

		Public Sub Remove_IVA_170Row(ByVal row As _IVA_170Row)
		
			Me.Rows.Remove(row)

		End Sub

		Public Sub Add_IVA_170Row(ByVal row As _IVA_170Row)

			Me.Rows.Add(row)

		End Sub

		''' <summary>
		''' Lets For Each iterate the rows directly; each item is an _IVA_170Row typed as Object.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

			Return Me.Rows.GetEnumerator

		End Function

		''' <summary>
		''' Overriding this and GetRowType makes NewRow build _IVA_170Row instances, which is what
		''' allows the casts in Item and New_IVA_170Row to succeed.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

			Return New _IVA_170Row(builder)

		End Function

		Protected Overrides Function GetRowType() As System.Type

			Return GetType(_IVA_170Row)

		End Function

		''' <summary>
		''' Values must follow the primary key order, ChiavePadre, ChiaveCustom, Sys_Identity,
		''' Sys_ProcessId, Sys_UserNumber. The method returns Nothing when no row matches.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_Identity As Integer, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _IVA_170Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _IVA_170Row)
		End Function

	End Class

	''' <summary>
	''' Typed row exposing one property per column of the IVA_170 table.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _IVA_170Row
		Inherits DataRowBase

		Private dtIVA_170 As _IVA_170DataTable

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)

			' Caches the owning typed table so each property can reach its column without a name
			' lookup.
			Me.dtIVA_170 = CType(Me.Table, _IVA_170DataTable)
		End Sub

		''' <summary>
		''' Every property follows the same pattern. The getter passes the current cell value and
		''' the column name to a base helper. The setter passes the current value, the new value and
		''' the column name to SetField.
		''' </summary>
		Public Property FLAG() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_170.FLAGColumn), dtIVA_170.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(Me.dtIVA_170.FLAGColumn), Value, dtIVA_170.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_170.DatVarColumn), dtIVA_170.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(Me.dtIVA_170.DatVarColumn), Value, dtIVA_170.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_170.OraVarColumn), dtIVA_170.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(Me.dtIVA_170.OraVarColumn), Value, dtIVA_170.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_170.FlagEditColumn), dtIVA_170.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(Me.dtIVA_170.FlagEditColumn), Value, dtIVA_170.FlagEditColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadre() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_170.ChiavePadreColumn), dtIVA_170.ChiavePadreColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(Me.dtIVA_170.ChiavePadreColumn), Value, dtIVA_170.ChiavePadreColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_170.ChiaveCustomColumn), dtIVA_170.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(Me.dtIVA_170.ChiaveCustomColumn), Value, dtIVA_170.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property Anno() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_170.AnnoColumn), dtIVA_170.AnnoColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(Me.dtIVA_170.AnnoColumn), Value, dtIVA_170.AnnoColumn.ColumnName)
			End Set
		End Property

		Public Property Gruppo() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_170.GruppoColumn), dtIVA_170.GruppoColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(Me.dtIVA_170.GruppoColumn), Value, dtIVA_170.GruppoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Reads through GetFieldlong with the flag set to False. The overload below passes the
		''' caller's flag instead.
		''' </summary>
		Public Property Importo() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dtIVA_170.ImportoColumn), dtIVA_170.ImportoColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dtIVA_170.ImportoColumn), Value, dtIVA_170.ImportoColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Same column as Importo, but the caller chooses the bolNegative value passed to
		''' GetFieldlong.
		''' </summary>
		Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dtIVA_170.ImportoColumn), dtIVA_170.ImportoColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property CodFis() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_170.CodFisColumn), dtIVA_170.CodFisColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(Me.dtIVA_170.CodFisColumn), Value, dtIVA_170.CodFisColumn.ColumnName)
			End Set
		End Property

		Public Property Modulo() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_170.ModuloColumn), dtIVA_170.ModuloColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(Me.dtIVA_170.ModuloColumn), Value, dtIVA_170.ModuloColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Usually filled by the autoincrement counter. A value set here takes part in the primary
		''' key, so it must not duplicate another row's full key.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return Me.GetFieldInt(Me(Me.dtIVA_170.Sys_IdentityColumn), dtIVA_170.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(Me(Me.dtIVA_170.Sys_IdentityColumn), Value, dtIVA_170.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_ProcessId() As Integer
			Get
				Return Me.GetFieldInt(Me(Me.dtIVA_170.Sys_ProcessIdColumn), dtIVA_170.Sys_ProcessIdColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(Me(Me.dtIVA_170.Sys_ProcessIdColumn), Value, dtIVA_170.Sys_ProcessIdColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_UserNumber() As Integer
			Get
				Return Me.GetFieldInt(Me(Me.dtIVA_170.Sys_UserNumberColumn), dtIVA_170.Sys_UserNumberColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(Me(Me.dtIVA_170.Sys_UserNumberColumn), Value, dtIVA_170.Sys_UserNumberColumn.ColumnName)
			End Set
		End Property

	End Class

End Class
