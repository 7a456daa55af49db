' Defines a typed DataSet holding one table named "IVA_177", a nested table class that builds that
' table's eleven columns and a five-column unique key, and a nested row class that exposes each
' column as a typed property. A new dataset creates its table through InitClass. The
' deserialization constructor instead rebuilds the table from the XML schema stored in the
' serialization info, then calls InitVars so the cached table and column fields point at the
' rebuilt objects. Any step that replaces the table or its columns, such as deserialization or
' Clone, has to be followed by InitVars. Rows read and write values through the column properties
' of their owning table.
Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization
Imports System.Collections
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represemntazione utile ai fini del trasporto dei dati della tabella IVA_177.  
'''</summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class dsIVA_177
   Inherits DataSetBase

   ''' <summary>
   ''' Cached typed table. InitClass or InitVars sets it, and it stays Nothing if a deserialized
   ''' schema has no "IVA_177" table.
   ''' </summary>
   Private dtIVA_177 As _IVA_177DataTable

   Public Sub New()
      MyBase.New()
      InitClass()
   End Sub

   ''' <summary>
   ''' Deserialization path, with two branches: rebuild from a stored schema, or build a fresh table
   ''' when no schema string was stored.
   ''' </summary>
   Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
      ' SerializationInfo.GetValue throws if there is no "XmlSchema" entry, so this constructor
      ' expects the stream to carry that name.
      Dim lstrSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

      If Not (lstrSchema Is Nothing) Then
         Dim lds As DataSet = New DataSet

         ' DtdProcessing.Ignore makes the reader skip any DOCTYPE in the schema text instead of
         ' processing it.
         lds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(lstrSchema)) With {.DtdProcessing = DtdProcessing.Ignore})
         If Not (lds.Tables("IVA_177") Is Nothing) Then
            ' The DataTable-taking constructor copies only the table name, so the typed table is
            ' added with no columns; the Merge below supplies them.
            Me.Tables.Add(New _IVA_177DataTable(lds.Tables("IVA_177")))
         End If
         Me.DataSetName = lds.DataSetName
         Me.EnforceConstraints = lds.EnforceConstraints

         ' With MissingSchemaAction.Add, the merge adds the schema's columns and any other tables
         ' into this dataset, and preserveChanges False lets the incoming values win.
         Me.Merge(lds, False, System.Data.MissingSchemaAction.Add)
         ' InitVars has to run after the merge, because before it the typed table has no columns
         ' to bind.
         InitVars()
      Else
         InitClass()
      End If
      ' Loads the serialized row data into the tables prepared above.
      Me.GetSerializationData(info, context)
   End Sub

   ''' <summary>
   ''' Rebinds the cached table, then its column fields, by name. If the table is absent, the field
   ''' becomes Nothing and the _IVA_177 property returns Nothing.
   ''' </summary>
   Friend Sub InitVars()

      Me.dtIVA_177 = CType(Me.Tables("IVA_177"), _IVA_177DataTable)

      If Not (Me.dtIVA_177 Is Nothing) Then
         Me.dtIVA_177.InitVars()
      End If
   End Sub

   ''' <summary>
   ''' Builds the empty schema for a new dataset. EnforceConstraints True makes the table's unique
   ''' key apply on every row add or edit.
   ''' </summary>
   Private Sub InitClass()

      Me.DataSetName = "dsIVA_177"
      Me.EnforceConstraints = True


      Me.dtIVA_177 = New _IVA_177DataTable()
      Me.Tables.Add(Me.dtIVA_177)
   End Sub

   ''' <summary>
   ''' Returning False keeps the base DataSet from serializing the Tables collection as a property,
   ''' since the schema already describes it.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables() As Boolean


      Return False
   End Function

   Protected Overrides Function ShouldSerializeRelations() As Boolean


      Return False
   End Function


   ''' <summary>
   ''' Matches on the exact runtime type, so subclasses of objtype are not found. It returns the
   ''' first match, or Nothing when no table matches. For example,
   ''' GetTabellaByType(GetType(_IVA_177DataTable)) returns this dataset's IVA_177 table.
   ''' </summary>
   Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
      Dim objTable As DataTable
      For Each objTable In Me.Tables
         If objTable.GetType.Equals(objtype) Then
            Return CType(objTable, DataTableBase)
         End If
      Next
      Return Nothing
   End Function

   Public ReadOnly Property _IVA_177() As _IVA_177DataTable
      Get
         Return Me.dtIVA_177
      End Get
   End Property

   ''' <summary>
   ''' The base clone copies the schema into new table objects, so InitVars rebinds the copy's field
   ''' to its own table rather than to this dataset's.
   ''' </summary>
   Public Overrides Function Clone() As DataSet
      Dim cln As dsIVA_177 = CType(MyBase.Clone, dsIVA_177)

      cln.InitVars()

      Return cln
   End Function

   ''' <summary>
   ''' Represents the strongly named DataTable class.
   ''' </summary>
   <DebuggerStepThrough()> _
   Public Class _IVA_177DataTable
      Inherits DataTableBase
      Implements IEnumerable

      ''' <summary>
      ''' Cached column references for the row accessors. InitClass or InitVars sets them, and they
      ''' must belong to this table instance.
      ''' </summary>
      Private dcFLAG As DataColumn
      Private dcDatVar As DataColumn
      Private dcOraVar As DataColumn
      Private dcFlagEdit As DataColumn
      Private dcChiavePadre As DataColumn
      Private dcChiaveCustom As DataColumn
      Private dcCodFis As DataColumn
      Private dcImporto As DataColumn
      Private dcSys_Identity As DataColumn
      Private dcSys_ProcessId As DataColumn
      Private dcSys_UserNumber As DataColumn

      ''' <summary>
      ''' Builds the columns first, then sets the base-class properties that DataTableBase consumes.
      ''' </summary>
      Friend Sub New()
         MyBase.New("IVA_177")
         Me.InitClass()


         NomeDatabase = "BNSTUDIO-2025"
         YearForDbUnico = "2025"
         Schema = ""
         OrdineAggiornamento = 0
         ProgramNs = "Iva"
      End Sub

      ''' <summary>
      ''' Used only while deserializing. No columns are built here, so InitVars must run after the
      ''' owning dataset merges the schema in.
      ''' </summary>
      Friend Sub New(ByVal table As DataTable)
         MyBase.New(table.TableName)

         NomeDatabase = "BNSTUDIO-2025"
         YearForDbUnico = "2025"
         Schema = ""
         OrdineAggiornamento = 0
         ProgramNs = "Iva"

      End Sub

      ''' <summary>
      ''' DataColumnCollection returns Nothing for an unknown name, so a column missing from a
      ''' merged schema leaves its field Nothing.
      ''' </summary>
      Friend Sub InitVars()
         Me.dcFLAG = MyBase.Columns("FLAG")
         Me.dcDatVar = MyBase.Columns("DatVar")
         Me.dcOraVar = MyBase.Columns("OraVar")
         Me.dcFlagEdit = MyBase.Columns("FlagEdit")
         Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
         Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
         Me.dcCodFis = MyBase.Columns("CodFis")
         Me.dcImporto = MyBase.Columns("Importo")
         Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
         Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
         Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
      End Sub

      Private Sub InitClass()
         ' MaxLength limits the string length a cell accepts. For example, assigning a
         ' two-character value to FLAG is rejected with an exception.
         Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
         Me.dcFLAG.MaxLength = 1
         MyBase.Columns.Add(Me.dcFLAG)
         Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
         Me.dcDatVar.MaxLength = 6
         MyBase.Columns.Add(Me.dcDatVar)
         Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
         Me.dcOraVar.MaxLength = 4
         MyBase.Columns.Add(Me.dcOraVar)
         Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
         Me.dcFlagEdit.MaxLength = 1
         MyBase.Columns.Add(Me.dcFlagEdit)
         Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
         Me.dcChiavePadre.MaxLength = 4
         ' Tags the column with a "PK" extended property for code that reads ExtendedProperties.
         ' The tag alone does not make a primary key; the constraint below does.
         Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
         MyBase.Columns.Add(Me.dcChiavePadre)
         Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
         Me.dcChiaveCustom.MaxLength = 7
         Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
         MyBase.Columns.Add(Me.dcChiaveCustom)
         Me.dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
         Me.dcCodFis.MaxLength = 16
         MyBase.Columns.Add(Me.dcCodFis)
         ' Importo is stored as a whole number (Long), not a decimal.
         Me.dcImporto = New DataColumn("Importo", GetType(Long), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcImporto)
         Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
         ' With seed 1 and step 1, rows added to a fresh table get 1, 2, 3 and so on, so the
         ' composite key stays distinct even when the other four parts repeat.
         Me.dcSys_Identity.AllowDBNull = False
         Me.dcSys_Identity.AutoIncrement = True
         Me.dcSys_Identity.AutoIncrementSeed = 1
         Me.dcSys_Identity.AutoIncrementStep = 1
         MyBase.Columns.Add(Me.dcSys_Identity)
         Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcSys_ProcessId)
         Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcSys_UserNumber)
         ' Passing True makes this five-column unique constraint the table's PrimaryKey. Rows.Find
         ' in FindByKey depends on that key, and adding a duplicate combination raises a
         ' ConstraintException.
         Me.Constraints.Add(New UniqueConstraint("UqcIVA_177", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_Identity, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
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

      Public ReadOnly Property CodFisColumn() As DataColumn
         Get
            Return Me.dcCodFis
         End Get
      End Property

      Public ReadOnly Property ImportoColumn() As DataColumn
         Get
            Return Me.dcImporto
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
      ''' Same value as Rows.Count. It counts deleted rows that are not yet accepted, because they
      ''' are still in the collection.
      ''' </summary>
      Public ReadOnly Property Count() As Integer
         Get
            Return Me.Rows.Count
         End Get
      End Property

      ''' <summary>
      ''' Rows are created through NewRowFromBuilder, so the cast holds. An index outside 0 to
      ''' Count-1 throws.
      ''' </summary>
      Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_177Row
         Get
            Return CType(Me.Rows(index), _IVA_177Row)

         End Get
      End Property

      ''' <summary>
      ''' After the base clone builds new columns, InitVars rebinds the cached fields to the clone's
      ''' own columns.
      ''' </summary>
      Public Overrides Function Clone() As DataTable
         Dim cln As _IVA_177DataTable = CType(MyBase.Clone, _IVA_177DataTable)

         cln.InitVars()


         Return cln
      End Function

      ''' <summary>
      ''' The row comes back detached, with defaults and the next auto-increment value, and joins
      ''' the table only through Add_IVA_177Row.
      ''' </summary>
      Public Function New_IVA_177Row() As _IVA_177Row
         Return CType(Me.NewRow, _IVA_177Row)
      End Function

      Public Sub Remove_IVA_177Row(ByVal row As _IVA_177Row)
         Me.Rows.Remove(row)
      End Sub

      Public Sub Add_IVA_177Row(ByVal row As _IVA_177Row)
         ' Adding validates MaxLength and the unique key, and throws on a violation.
         Me.Rows.Add(row)
      End Sub

      ''' <summary>
      ''' Enumerates Rows, so For Each over the table yields _IVA_177Row objects as Object.
      ''' </summary>
      Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
         Return Me.Rows.GetEnumerator
      End Function

      ''' <summary>
      ''' Hook that NewRow uses, which is why every row in this table is an _IVA_177Row.
      ''' </summary>
      Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
         Return New _IVA_177Row(builder)
      End Function

      ''' <summary>
      ''' Tells the base DataTable which row type to create when it builds row arrays.
      ''' </summary>
      Protected Overrides Function GetRowType() As System.Type
         Return GetType(_IVA_177Row)
      End Function

      ''' <summary>
      ''' Argument order must match the constraint's column order: ChiavePadre, ChiaveCustom,
      ''' Sys_Identity, Sys_ProcessId, Sys_UserNumber. For example, FindByKey("A", "B", 1, 0, 0)
      ''' returns the row with those five values, or Nothing when none matches.
      ''' </summary>
      Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_Identity As Integer, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _IVA_177Row
         Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _IVA_177Row)
      End Function
   End Class

   ''' <summary>
   ''' Representa le informazioni della tabella IVA_177.  
   ''' </summary>
   <DebuggerStepThrough()> _
   Public Class _IVA_177Row
      Inherits DataRowBase

      ''' <summary>
      ''' Typed owning table, captured once so accessors can reach the cached columns without
      ''' casting Me.Table each time.
      ''' </summary>
      Private dtIVA_177 As _IVA_177DataTable

      Friend Sub New(ByVal rb As DataRowBuilder)
         MyBase.New(rb)
         Me.dtIVA_177 = CType(Me.Table, _IVA_177DataTable)
      End Sub

      ''' <summary>
      ''' Each accessor looks the cell up by the cached column object and passes the column name to
      ''' the base helpers, which handle conversion.
      ''' </summary>
      Public Property FLAG() As String
         Get
            Return Me.GetFieldString(Me(Me.dtIVA_177.FLAGColumn), Me.dtIVA_177.FLAGColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(Me(Me.dtIVA_177.FLAGColumn), value, Me.dtIVA_177.FLAGColumn.ColumnName)
         End Set
      End Property

      Public Property DatVar() As String
         Get
            Return Me.GetFieldString(Me(Me.dtIVA_177.DatVarColumn), Me.dtIVA_177.DatVarColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(Me(Me.dtIVA_177.DatVarColumn), value, Me.dtIVA_177.DatVarColumn.ColumnName)
         End Set
      End Property

      Public Property OraVar() As String
         Get
            Return Me.GetFieldString(Me(Me.dtIVA_177.OraVarColumn), Me.dtIVA_177.OraVarColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(Me(Me.dtIVA_177.OraVarColumn), value, Me.dtIVA_177.OraVarColumn.ColumnName)
         End Set
      End Property

      Public Property FlagEdit() As String
         Get
            Return Me.GetFieldString(Me(Me.dtIVA_177.FlagEditColumn), Me.dtIVA_177.FlagEditColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(Me(Me.dtIVA_177.FlagEditColumn), value, Me.dtIVA_177.FlagEditColumn.ColumnName)
         End Set
      End Property

      Public Property ChiavePadre() As String
         Get
            Return Me.GetFieldString(Me(Me.dtIVA_177.ChiavePadreColumn), Me.dtIVA_177.ChiavePadreColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(Me(Me.dtIVA_177.ChiavePadreColumn), value, Me.dtIVA_177.ChiavePadreColumn.ColumnName)
         End Set
      End Property

      Public Property ChiaveCustom() As String
         Get
            Return Me.GetFieldString(Me(Me.dtIVA_177.ChiaveCustomColumn), Me.dtIVA_177.ChiaveCustomColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(Me(Me.dtIVA_177.ChiaveCustomColumn), value, Me.dtIVA_177.ChiaveCustomColumn.ColumnName)
         End Set
      End Property

      Public Property CodFis() As String
         Get
            Return Me.GetFieldString(Me(Me.dtIVA_177.CodFisColumn), Me.dtIVA_177.CodFisColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(Me(Me.dtIVA_177.CodFisColumn), value, Me.dtIVA_177.CodFisColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' The parameterless form passes False as the third GetFieldlong argument; the overload below
      ''' lets the caller choose that flag.
      ''' </summary>
      Public Property Importo() As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtIVA_177.ImportoColumn), Me.dtIVA_177.ImportoColumn.ColumnName, False)
         End Get
         Set(ByVal value As Long)
            Me.SetField(Me(Me.dtIVA_177.ImportoColumn), value, Me.dtIVA_177.ImportoColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Read-only overload that passes bolNegative straight through to GetFieldlong.
      ''' </summary>
      Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
         Get
            Return Me.GetFieldlong(Me(Me.dtIVA_177.ImportoColumn), Me.dtIVA_177.ImportoColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' The setter can overwrite the auto-incremented value, and the new value must keep the
      ''' five-column key unique or the edit fails.
      ''' </summary>
      Public Property Sys_Identity() As Integer
         Get
            Return Me.GetFieldInt(Me(Me.dtIVA_177.Sys_IdentityColumn), Me.dtIVA_177.Sys_IdentityColumn.ColumnName)
         End Get
         Set(ByVal value As Integer)
            Me.SetField(Me(Me.dtIVA_177.Sys_IdentityColumn), value, Me.dtIVA_177.Sys_IdentityColumn.ColumnName)
         End Set
      End Property

      Public Property Sys_ProcessId() As Integer
         Get
            Return Me.GetFieldInt(Me(Me.dtIVA_177.Sys_ProcessIdColumn), Me.dtIVA_177.Sys_ProcessIdColumn.ColumnName)
         End Get
         Set(ByVal value As Integer)
            Me.SetField(Me(Me.dtIVA_177.Sys_ProcessIdColumn), value, Me.dtIVA_177.Sys_ProcessIdColumn.ColumnName)
         End Set
      End Property

      Public Property Sys_UserNumber() As Integer
         Get
            Return Me.GetFieldInt(Me(Me.dtIVA_177.Sys_UserNumberColumn), Me.dtIVA_177.Sys_UserNumberColumn.ColumnName)
         End Get
         Set(ByVal value As Integer)
            Me.SetField(Me(Me.dtIVA_177.Sys_UserNumberColumn), value, Me.dtIVA_177.Sys_UserNumberColumn.ColumnName)
         End Set
      End Property

   End Class

End Class
