' Defines a typed DataSet holding one table, IVA_148, with its typed table and typed row classes,
' all built on the framework's DataSetBase, DataTableBase and DataRowBase. A new instance builds
' every column, the KEYCAF primary key and the auto-numbered Sys_Identity column in code. A
' deserialized instance instead rebuilds its schema from the stored XML schema text, merges it in,
' binds the cached column fields by name and then reads the serialized rows. Callers create rows
' with New_IVA_148Row, fill them through typed properties, add them with Add_IVA_148Row and look
' them up by KEYCAF with FindByKey.
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the dataset travel through .NET serialization, which comes back through the
''' protected constructor below. DebuggerStepThrough makes the debugger step over this class's code
''' instead of into it, and it is repeated on both nested classes.
''' </summary>
<System.Serializable(), _
   System.Diagnostics.DebuggerStepThrough()> _
   Public Class dsIVA_148
	Inherits DataSetBase

   ''' <summary>
   ''' Cached reference to the IVA_148 table, returned by the _IVA_148 property. InitClass sets it
   ''' for a new instance, and InitVars resets it after deserialization or cloning. If it falls out
   ''' of step with Tables, the typed property hands back a table the dataset no longer holds.
   ''' </summary>
   Private dtIVA_148 As _IVA_148DataTable

   ''' <summary>
   ''' Builds a fresh dataset whose single table already has every column, the KEYCAF key and
   ''' constraint enforcement in place, so rows can be added straight away.
   ''' </summary>
   Public Sub New()
     MyBase.New()
     InitClass()
   End Sub
   ''' <summary>
   ''' Deserialization constructor. The stored XML schema, not InitClass, decides which tables and
   ''' columns exist. A schema written by another layout of this class is therefore taken as it
   ''' stands, and the cached column fields follow whatever columns it names.
   ''' </summary>
   Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		' The serialized data must carry an entry named XmlSchema, because
		' SerializationInfo.GetValue throws when the name is absent. The Else branch therefore
		' runs only when that entry exists but holds Nothing.
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

		' Schema present: structure comes from the text. Schema absent: structure comes from
		' InitClass. In both cases GetSerializationData runs last.
		If Not (strSchema Is Nothing) Then
			' A throwaway DataSet parses the schema text. Its tables only supply structure and are
			' never added to this instance themselves.
			Dim ds As New DataSet()
			ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
			' When the schema has an IVA_148 table, a typed table of the same name is added here.
			' That constructor copies only the name and skips InitClass, so the table starts with
			' no columns. The Merge below fills them in from the schema.
			If Not (ds.Tables("IVA_148") Is Nothing) Then
					Tables.Add(New _IVA_148DataTable(ds.Tables("IVA_148")))
			End If

			' Name and constraint enforcement follow the schema instead of the values InitClass
			' would have set, so a schema with enforcement off yields a dataset that does not
			' check KEYCAF uniqueness.
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' Merge with MissingSchemaAction.Add copies every table, column and constraint the
			' schema defines into this instance. It matches the empty typed table by name and
			' gives it its columns. Passing False for preserveChanges only matters for rows, and
			' the temporary dataset holds none.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' This must run after Merge, because only then do the columns exist for InitVars to
			' bind by name. Run earlier, every cached column field would be Nothing.
			Me.InitVars()
		Else
       ' Without a schema, the instance is built exactly as the public constructor builds it.
       Me.InitClass()
		End If

			' DataSet.GetSerializationData reads the serialized rows into the tables set up above,
			' so it must come last. Before the schema step, there would be no table to receive
			' them.
			GetSerializationData(info, context)
	End Sub
	''' <summary>
	''' Rebinds the cached table field to the table named IVA_148 and, when that table exists, has
	''' it rebind its own column fields. Called after deserialization and after Clone, whenever the
	''' tables were produced by something other than InitClass.
	''' </summary>
	Friend Sub InitVars()
       ' The name lookup gives Nothing when no such table exists, and CType of Nothing is Nothing.
       ' A table of that name that is not the typed class makes the cast throw
       ' InvalidCastException.
       Me.dtIVA_148 = CType(Me.Tables("IVA_148"), _IVA_148DataTable)
       ' The guard lets a dataset without the table finish loading. The _IVA_148 property then
       ' returns Nothing.
       If Me.dtIVA_148 Is Nothing = False Then dtIVA_148.InitVars()

	End Sub
	''' <summary>
	''' Builds the schema in code for a new instance. The field is assigned before Tables.Add, so
	''' the typed property and the collection share one table object.
	''' </summary>
	Private Sub InitClass()
       Me.DataSetName = "dsIVA_148"
       ' With enforcement on, adding or editing a row so that two rows share a KEYCAF throws at
       ' once, instead of waiting for a later check.
       Me.EnforceConstraints = True

       dtIVA_148 = New _IVA_148DataTable()
       Tables.Add(dtIVA_148)
   End Sub

   ''' <summary>
   ''' Returning False here and in ShouldSerializeRelations keeps designer serialization from
   ''' writing out the tables and relations, since the class already builds them itself in
   ''' InitClass.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables() As Boolean
     Return False
   End Function
   Protected Overrides Function ShouldSerializeRelations() As Boolean
     Return False
   End Function
   ''' <summary>
   ''' Returns the first table whose runtime type is exactly objtype, or Nothing when none matches.
   ''' The Is comparison ignores inheritance, so asking for a base type such as DataTableBase finds
   ''' nothing. Example: passing GetType(_IVA_148DataTable) returns the IVA_148 table, and passing
   ''' GetType(DataTable) returns Nothing.
   ''' </summary>
   Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
     Dim dt As DataTable
     For Each dt In Tables
       ' The loop variable is a plain DataTable while the result type is DataTableBase, so a match
       ' is converted implicitly on return. objtype must name a DataTableBase subclass for a match
       ' to come back without an InvalidCastException.
       If dt.GetType Is objtype Then
         Return dt
       End If
     Next
     ' Reached when no table has that exact type, including when the dataset holds no tables at
     ' all.
     Return Nothing
   End Function

	''' <summary>
	''' Typed access to the dataset's table. It returns the cached field without any lookup, so it
	''' is only as current as the last InitClass or InitVars call.
	''' </summary>
	Public ReadOnly Property _IVA_148() As _IVA_148DataTable
		Get
               Return Me.dtIVA_148
		End Get
	End Property
   ''' <summary>
   ''' Copies the schema but no rows. Returns the clone as the general DataSet type, so callers cast
   ''' it back to dsIVA_148 to reach _IVA_148.
   ''' </summary>
   Public Overrides Function Clone() As DataSet
     ' DirectCast succeeds because the base clone is created as an instance of this same class.
     Dim cln As dsIVA_148 = DirectCast(MyBase.Clone(), dsIVA_148)
     ' InitVars points the clone's cached table field, and its table's column fields, at the
     ' objects actually sitting in the clone's Tables collection. Without it, _IVA_148 on the
     ' clone could hand back a table the clone does not hold.
     cln.InitVars()

     Return cln
   End Function


	''' <summary>
	''' Typed table for IVA_148. It owns the column definitions, the KEYCAF primary key and the
	''' auto-numbered Sys_Identity column, and it makes every row it creates an _IVA_148Row.
	''' Enumerating it walks Rows.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
			Public Class _IVA_148DataTable
       Inherits DataTableBase
       Implements System.Collections.IEnumerable

       ''' <summary>
       ''' Each field below caches one column of this table, so row properties avoid a name lookup.
       ''' InitClass creates them for a new table, and InitVars rebinds them by name for a table
       ''' built from a schema. A field left Nothing makes every row property on that column fail.
       ''' </summary>
       Private dcFLAG As DataColumn
       Private dcKEYCAF As DataColumn
       Private dcDatVar As DataColumn
       Private dcOraVar As DataColumn
       Private dcCodAnaInt As DataColumn
       Private dcDatVarInt As DataColumn
       Private dcOraVarInt As DataColumn
       Private dcCodFisCaf As DataColumn
       Private dcFisDiv As DataColumn
       Private dcTipoSog As DataColumn
       Private dcRicAvvTel As DataColumn
       Private dcRicAvvTelAltre As DataColumn
       Private dcEMail As DataColumn
       Private dcCognomeFor As DataColumn
       Private dcNomeFor As DataColumn
       Private dcSessoFor As DataColumn
       Private dcDatNasFor As DataColumn
       Private dcCodComFor As DataColumn
       Private dcComNasFor As DataColumn
       Private dcProNasFor As DataColumn
       Private dcNomeCaf As DataColumn
       Private dcNumAlbo As DataColumn
       Private dcCodAnaCaf As DataColumn
       Private dcCodFisAss As DataColumn
       Private dcCognomeAss As DataColumn
       Private dcNomeAss As DataColumn
       Private dcSessoAss As DataColumn
       Private dcDatNasAss As DataColumn
       Private dcCodComAss As DataColumn
       Private dcComNasAss As DataColumn
       Private dcProNasAss As DataColumn
       Private dcFirma As DataColumn
       Private dcTitolo As DataColumn
       Private dcCodComLeg As DataColumn
       Private dcComLeg As DataColumn
       Private dcProLeg As DataColumn
       Private dcIndLeg As DataColumn
       Private dcCapLeg As DataColumn
       Private dcPreTelLeg As DataColumn
       Private dcNumTelLeg As DataColumn
       Private dcPreFaxLeg As DataColumn
       Private dcNumFaxLeg As DataColumn
       Private dcCodComCaf As DataColumn
       Private dcComCaf As DataColumn
       Private dcProCaf As DataColumn
       Private dcIndCaf As DataColumn
       Private dcCapCaf As DataColumn
       Private dcPreTel As DataColumn
       Private dcNumTel As DataColumn
       Private dcPreFax As DataColumn
       Private dcNumFax As DataColumn
       Private dcOpzStaImpTel As DataColumn
       Private dcFirmaAltroInt As DataColumn
       Private dcTitoloAltroInt As DataColumn
       Private dcAnagVar As DataColumn
       Private dcDatVarCaf As DataColumn
       Private dcOraVarCaf As DataColumn
       Private dcTipoSogDir As DataColumn
       Private dcParIvaDir As DataColumn
       Private dcCodFisDir As DataColumn
       Private dcCognomeDir As DataColumn
       Private dcNomeDir As DataColumn
       Private dcSessoDir As DataColumn
       Private dcDatNasDir As DataColumn
       Private dcCodComNas As DataColumn
       Private dcComNasDir As DataColumn
       Private dcProNasDir As DataColumn
       Private dcNoGestAnag As DataColumn
       Private dcCodAnaConfor As DataColumn
       Private dcRagSoc As DataColumn
       Private dcSys_Identity As DataColumn

       ''' <summary>
       ''' Constructor for a table built in code. InitClass adds all columns and the key before the
       ''' five settings below are assigned.
       ''' </summary>
       Friend Sub New()
         MyBase.New("IVA_148")
         Me.InitClass()
         ' Both constructors write these five settings with identical values. A change to one must
         ' be repeated in the other, or a table rebuilt from a schema would carry different
         ' settings from one built in code.
         Me.NomeDatabase = "TELROTRO-2025"
         Me.YearForDbUnico = "2025"
         Me.Schema = ""
         Me.OrdineAggiornamento = 0
         Me.ProgramNs = "Iva"
       End Sub

       ''' <summary>
       ''' Constructor used on the deserialization path. It reuses only the source table's name, and
       ''' columns, constraints and rows are not copied here. They arrive through the later Merge,
       ''' after which InitVars must run before any row property is used.
       ''' </summary>
       Friend Sub New(ByVal table As DataTable)
         ' Only TableName is read from the argument, so passing a table with no columns is enough
         ' to create an empty typed shell.
         MyBase.New(table.TableName)
         Me.NomeDatabase = "TELROTRO-2025"
         Me.YearForDbUnico = "2025"
         Me.Schema = ""
         Me.OrdineAggiornamento = 0
         Me.ProgramNs = "Iva"
       End Sub


       ''' <summary>
       ''' Rebinds every cached column field by name. The column collection returns Nothing for a
       ''' name it lacks, so a schema missing a column leaves that field Nothing without any error
       ''' here. The failure only shows up when a row property touches that column.
       ''' </summary>
       Friend Sub InitVars()

         ' The order of these lookups has no effect. Each name must match the one InitClass gives
         ' the column, or the field ends up Nothing.
         Me.dcFLAG = MyBase.Columns("FLAG")
         Me.dcKEYCAF = MyBase.Columns("KEYCAF")
         Me.dcDatVar = MyBase.Columns("DatVar")
         Me.dcOraVar = MyBase.Columns("OraVar")
         Me.dcCodAnaInt = MyBase.Columns("CodAnaInt")
         Me.dcDatVarInt = MyBase.Columns("DatVarInt")
         Me.dcOraVarInt = MyBase.Columns("OraVarInt")
         Me.dcCodFisCaf = MyBase.Columns("CodFisCaf")
         Me.dcFisDiv = MyBase.Columns("FisDiv")
         Me.dcTipoSog = MyBase.Columns("TipoSog")
         Me.dcRicAvvTel = MyBase.Columns("RicAvvTel")
         Me.dcRicAvvTelAltre = MyBase.Columns("RicAvvTelAltre")
         Me.dcEMail = MyBase.Columns("EMail")
         Me.dcCognomeFor = MyBase.Columns("CognomeFor")
         Me.dcNomeFor = MyBase.Columns("NomeFor")
         Me.dcSessoFor = MyBase.Columns("SessoFor")
         Me.dcDatNasFor = MyBase.Columns("DatNasFor")
         Me.dcCodComFor = MyBase.Columns("CodComFor")
         Me.dcComNasFor = MyBase.Columns("ComNasFor")
         Me.dcProNasFor = MyBase.Columns("ProNasFor")
         Me.dcNomeCaf = MyBase.Columns("NomeCaf")
         Me.dcNumAlbo = MyBase.Columns("NumAlbo")
         Me.dcCodAnaCaf = MyBase.Columns("CodAnaCaf")
         Me.dcCodFisAss = MyBase.Columns("CodFisAss")
         Me.dcCognomeAss = MyBase.Columns("CognomeAss")
         Me.dcNomeAss = MyBase.Columns("NomeAss")
         Me.dcSessoAss = MyBase.Columns("SessoAss")
         Me.dcDatNasAss = MyBase.Columns("DatNasAss")
         Me.dcCodComAss = MyBase.Columns("CodComAss")
         Me.dcComNasAss = MyBase.Columns("ComNasAss")
         Me.dcProNasAss = MyBase.Columns("ProNasAss")
         Me.dcFirma = MyBase.Columns("Firma")
         Me.dcTitolo = MyBase.Columns("Titolo")
         Me.dcCodComLeg = MyBase.Columns("CodComLeg")
         Me.dcComLeg = MyBase.Columns("ComLeg")
         Me.dcProLeg = MyBase.Columns("ProLeg")
         Me.dcIndLeg = MyBase.Columns("IndLeg")
         Me.dcCapLeg = MyBase.Columns("CapLeg")
         Me.dcPreTelLeg = MyBase.Columns("PreTelLeg")
         Me.dcNumTelLeg = MyBase.Columns("NumTelLeg")
         Me.dcPreFaxLeg = MyBase.Columns("PreFaxLeg")
         Me.dcNumFaxLeg = MyBase.Columns("NumFaxLeg")
         Me.dcCodComCaf = MyBase.Columns("CodComCaf")
         Me.dcComCaf = MyBase.Columns("ComCaf")
         Me.dcProCaf = MyBase.Columns("ProCaf")
         Me.dcIndCaf = MyBase.Columns("IndCaf")
         Me.dcCapCaf = MyBase.Columns("CapCaf")
         Me.dcPreTel = MyBase.Columns("PreTel")
         Me.dcNumTel = MyBase.Columns("NumTel")
         Me.dcPreFax = MyBase.Columns("PreFax")
         Me.dcNumFax = MyBase.Columns("NumFax")
         Me.dcOpzStaImpTel = MyBase.Columns("OpzStaImpTel")
         Me.dcFirmaAltroInt = MyBase.Columns("FirmaAltroInt")
         Me.dcTitoloAltroInt = MyBase.Columns("TitoloAltroInt")
         Me.dcAnagVar = MyBase.Columns("AnagVar")
         Me.dcDatVarCaf = MyBase.Columns("DatVarCaf")
         Me.dcOraVarCaf = MyBase.Columns("OraVarCaf")
         Me.dcTipoSogDir = MyBase.Columns("TipoSogDir")
         Me.dcParIvaDir = MyBase.Columns("ParIvaDir")
         Me.dcCodFisDir = MyBase.Columns("CodFisDir")
         Me.dcCognomeDir = MyBase.Columns("CognomeDir")
         Me.dcNomeDir = MyBase.Columns("NomeDir")
         Me.dcSessoDir = MyBase.Columns("SessoDir")
         Me.dcDatNasDir = MyBase.Columns("DatNasDir")
         Me.dcCodComNas = MyBase.Columns("CodComNas")
         Me.dcComNasDir = MyBase.Columns("ComNasDir")
         Me.dcProNasDir = MyBase.Columns("ProNasDir")
         Me.dcNoGestAnag = MyBase.Columns("NoGestAnag")
         Me.dcCodAnaConfor = MyBase.Columns("CodAnaConfor")
         Me.dcRagSoc = MyBase.Columns("RagSoc")
         ' Sys_Identity is bound last here as in InitClass. For a schema-built table, its
         ' auto-increment settings come from the schema rather than from InitClass.
         Me.dcSys_Identity = MyBase.Columns("Sys_Identity")

       End Sub
       ''' <summary>
       ''' Creates the columns in a fixed order, which sets each column's ordinal and so the layout
       ''' of ItemArray. Every string column gets a MaxLength, and DataColumn throws
       ''' ArgumentException when a longer value is stored. For example, an 11-character value in
       ''' the 10-character NumTel column is refused.
       ''' </summary>
       Private Sub InitClass()

         Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
         ' FLAG holds at most one character, so a two-character value is refused by the column.
         Me.dcFLAG.MaxLength = 1
         MyBase.Columns.Add(Me.dcFLAG)

         ' KEYCAF, three characters at most, is the table's key column. The unique constraint at
         ' the end of this method is what enforces it.
         Me.dcKEYCAF = New DataColumn("KEYCAF", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcKEYCAF.MaxLength = 3
         ' The PK extended property only tags the column for code that reads ExtendedProperties.
         ' It creates no constraint by itself.
         Me.dcKEYCAF.ExtendedProperties.Add("PK", True)
         MyBase.Columns.Add(Me.dcKEYCAF)

         ' DatVar allows 6 characters and OraVar 4, while DatVarInt and DatVarCaf further down
         ' allow 8 and their matching time columns 6. A value that fits one of these columns can
         ' be too long for another.
         Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcDatVar.MaxLength = 6
         MyBase.Columns.Add(Me.dcDatVar)

         Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcOraVar.MaxLength = 4
         MyBase.Columns.Add(Me.dcOraVar)

         Me.dcCodAnaInt = New DataColumn("CodAnaInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodAnaInt.MaxLength = 12
         MyBase.Columns.Add(Me.dcCodAnaInt)

         Me.dcDatVarInt = New DataColumn("DatVarInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcDatVarInt.MaxLength = 8
         MyBase.Columns.Add(Me.dcDatVarInt)

         Me.dcOraVarInt = New DataColumn("OraVarInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcOraVarInt.MaxLength = 6
         MyBase.Columns.Add(Me.dcOraVarInt)

         Me.dcCodFisCaf = New DataColumn("CodFisCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodFisCaf.MaxLength = 16
         MyBase.Columns.Add(Me.dcCodFisCaf)

         ' FisDiv is the first Int16 column. Int16 columns carry no MaxLength, and only the typed
         ' row setters restrict their values, not the column.
         Me.dcFisDiv = New DataColumn("FisDiv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcFisDiv)

         Me.dcTipoSog = New DataColumn("TipoSog", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcTipoSog.MaxLength = 2
         MyBase.Columns.Add(Me.dcTipoSog)

         Me.dcRicAvvTel = New DataColumn("RicAvvTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcRicAvvTel.MaxLength = 1
         MyBase.Columns.Add(Me.dcRicAvvTel)

         Me.dcRicAvvTelAltre = New DataColumn("RicAvvTelAltre", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcRicAvvTelAltre.MaxLength = 1
         MyBase.Columns.Add(Me.dcRicAvvTelAltre)

         ' EMail, at 50 characters, is the widest column in the table.
         Me.dcEMail = New DataColumn("EMail", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcEMail.MaxLength = 50
         MyBase.Columns.Add(Me.dcEMail)

         Me.dcCognomeFor = New DataColumn("CognomeFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCognomeFor.MaxLength = 24
         MyBase.Columns.Add(Me.dcCognomeFor)

         Me.dcNomeFor = New DataColumn("NomeFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcNomeFor.MaxLength = 20
         MyBase.Columns.Add(Me.dcNomeFor)

         Me.dcSessoFor = New DataColumn("SessoFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcSessoFor.MaxLength = 1
         MyBase.Columns.Add(Me.dcSessoFor)

         Me.dcDatNasFor = New DataColumn("DatNasFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcDatNasFor.MaxLength = 8
         MyBase.Columns.Add(Me.dcDatNasFor)

         Me.dcCodComFor = New DataColumn("CodComFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodComFor.MaxLength = 4
         MyBase.Columns.Add(Me.dcCodComFor)

         Me.dcComNasFor = New DataColumn("ComNasFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcComNasFor.MaxLength = 28
         MyBase.Columns.Add(Me.dcComNasFor)

         Me.dcProNasFor = New DataColumn("ProNasFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcProNasFor.MaxLength = 2
         MyBase.Columns.Add(Me.dcProNasFor)

         ' NomeCaf and RagSoc further down both allow 40 characters.
         Me.dcNomeCaf = New DataColumn("NomeCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcNomeCaf.MaxLength = 40
         MyBase.Columns.Add(Me.dcNomeCaf)

         Me.dcNumAlbo = New DataColumn("NumAlbo", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcNumAlbo.MaxLength = 5
         MyBase.Columns.Add(Me.dcNumAlbo)

         Me.dcCodAnaCaf = New DataColumn("CodAnaCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodAnaCaf.MaxLength = 12
         MyBase.Columns.Add(Me.dcCodAnaCaf)

         Me.dcCodFisAss = New DataColumn("CodFisAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodFisAss.MaxLength = 16
         MyBase.Columns.Add(Me.dcCodFisAss)

         Me.dcCognomeAss = New DataColumn("CognomeAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCognomeAss.MaxLength = 20
         MyBase.Columns.Add(Me.dcCognomeAss)

         Me.dcNomeAss = New DataColumn("NomeAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcNomeAss.MaxLength = 20
         MyBase.Columns.Add(Me.dcNomeAss)

         Me.dcSessoAss = New DataColumn("SessoAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcSessoAss.MaxLength = 1
         MyBase.Columns.Add(Me.dcSessoAss)

         Me.dcDatNasAss = New DataColumn("DatNasAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcDatNasAss.MaxLength = 8
         MyBase.Columns.Add(Me.dcDatNasAss)

         Me.dcCodComAss = New DataColumn("CodComAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodComAss.MaxLength = 4
         MyBase.Columns.Add(Me.dcCodComAss)

         Me.dcComNasAss = New DataColumn("ComNasAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcComNasAss.MaxLength = 28
         MyBase.Columns.Add(Me.dcComNasAss)

         Me.dcProNasAss = New DataColumn("ProNasAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcProNasAss.MaxLength = 2
         MyBase.Columns.Add(Me.dcProNasAss)

         ' Firma is an Int16 column like FisDiv, but its setter accepts 0, 1 or 2 rather than only
         ' 0 or 1.
         Me.dcFirma = New DataColumn("Firma", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcFirma)

         Me.dcTitolo = New DataColumn("Titolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcTitolo.MaxLength = 8
         MyBase.Columns.Add(Me.dcTitolo)

         Me.dcCodComLeg = New DataColumn("CodComLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodComLeg.MaxLength = 4
         MyBase.Columns.Add(Me.dcCodComLeg)

         Me.dcComLeg = New DataColumn("ComLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcComLeg.MaxLength = 28
         MyBase.Columns.Add(Me.dcComLeg)

         Me.dcProLeg = New DataColumn("ProLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcProLeg.MaxLength = 2
         MyBase.Columns.Add(Me.dcProLeg)

         Me.dcIndLeg = New DataColumn("IndLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcIndLeg.MaxLength = 35
         MyBase.Columns.Add(Me.dcIndLeg)

         Me.dcCapLeg = New DataColumn("CapLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCapLeg.MaxLength = 5
         MyBase.Columns.Add(Me.dcCapLeg)

         Me.dcPreTelLeg = New DataColumn("PreTelLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcPreTelLeg.MaxLength = 4
         MyBase.Columns.Add(Me.dcPreTelLeg)

         Me.dcNumTelLeg = New DataColumn("NumTelLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcNumTelLeg.MaxLength = 10
         MyBase.Columns.Add(Me.dcNumTelLeg)

         Me.dcPreFaxLeg = New DataColumn("PreFaxLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcPreFaxLeg.MaxLength = 4
         MyBase.Columns.Add(Me.dcPreFaxLeg)

         Me.dcNumFaxLeg = New DataColumn("NumFaxLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcNumFaxLeg.MaxLength = 10
         MyBase.Columns.Add(Me.dcNumFaxLeg)

         Me.dcCodComCaf = New DataColumn("CodComCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodComCaf.MaxLength = 4
         MyBase.Columns.Add(Me.dcCodComCaf)

         Me.dcComCaf = New DataColumn("ComCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcComCaf.MaxLength = 28
         MyBase.Columns.Add(Me.dcComCaf)

         Me.dcProCaf = New DataColumn("ProCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcProCaf.MaxLength = 2
         MyBase.Columns.Add(Me.dcProCaf)

         Me.dcIndCaf = New DataColumn("IndCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcIndCaf.MaxLength = 35
         MyBase.Columns.Add(Me.dcIndCaf)

         Me.dcCapCaf = New DataColumn("CapCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCapCaf.MaxLength = 5
         MyBase.Columns.Add(Me.dcCapCaf)

         Me.dcPreTel = New DataColumn("PreTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcPreTel.MaxLength = 4
         MyBase.Columns.Add(Me.dcPreTel)

         Me.dcNumTel = New DataColumn("NumTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcNumTel.MaxLength = 10
         MyBase.Columns.Add(Me.dcNumTel)

         Me.dcPreFax = New DataColumn("PreFax", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcPreFax.MaxLength = 4
         MyBase.Columns.Add(Me.dcPreFax)

         Me.dcNumFax = New DataColumn("NumFax", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcNumFax.MaxLength = 10
         MyBase.Columns.Add(Me.dcNumFax)

         ' OpzStaImpTel here and FirmaAltroInt below are Int16 columns whose setters accept only 0
         ' or 1.
         Me.dcOpzStaImpTel = New DataColumn("OpzStaImpTel", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcOpzStaImpTel)

         Me.dcFirmaAltroInt = New DataColumn("FirmaAltroInt", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcFirmaAltroInt)

         Me.dcTitoloAltroInt = New DataColumn("TitoloAltroInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcTitoloAltroInt.MaxLength = 8
         MyBase.Columns.Add(Me.dcTitoloAltroInt)

         Me.dcAnagVar = New DataColumn("AnagVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcAnagVar.MaxLength = 1
         MyBase.Columns.Add(Me.dcAnagVar)

         Me.dcDatVarCaf = New DataColumn("DatVarCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcDatVarCaf.MaxLength = 8
         MyBase.Columns.Add(Me.dcDatVarCaf)

         Me.dcOraVarCaf = New DataColumn("OraVarCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcOraVarCaf.MaxLength = 6
         MyBase.Columns.Add(Me.dcOraVarCaf)

         ' TipoSogDir is an Int16 column even though TipoSog above is a two-character string. Its
         ' setter accepts only 0 or 1.
         Me.dcTipoSogDir = New DataColumn("TipoSogDir", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcTipoSogDir)

         ' ParIvaDir allows 11 characters, while the CodFis columns allow 16.
         Me.dcParIvaDir = New DataColumn("ParIvaDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcParIvaDir.MaxLength = 11
         MyBase.Columns.Add(Me.dcParIvaDir)

         Me.dcCodFisDir = New DataColumn("CodFisDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodFisDir.MaxLength = 16
         MyBase.Columns.Add(Me.dcCodFisDir)

         Me.dcCognomeDir = New DataColumn("CognomeDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCognomeDir.MaxLength = 20
         MyBase.Columns.Add(Me.dcCognomeDir)

         Me.dcNomeDir = New DataColumn("NomeDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcNomeDir.MaxLength = 20
         MyBase.Columns.Add(Me.dcNomeDir)

         Me.dcSessoDir = New DataColumn("SessoDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcSessoDir.MaxLength = 1
         MyBase.Columns.Add(Me.dcSessoDir)

         Me.dcDatNasDir = New DataColumn("DatNasDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcDatNasDir.MaxLength = 8
         MyBase.Columns.Add(Me.dcDatNasDir)

         Me.dcCodComNas = New DataColumn("CodComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodComNas.MaxLength = 4
         MyBase.Columns.Add(Me.dcCodComNas)

         Me.dcComNasDir = New DataColumn("ComNasDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcComNasDir.MaxLength = 28
         MyBase.Columns.Add(Me.dcComNasDir)

         Me.dcProNasDir = New DataColumn("ProNasDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcProNasDir.MaxLength = 2
         MyBase.Columns.Add(Me.dcProNasDir)

         Me.dcNoGestAnag = New DataColumn("NoGestAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcNoGestAnag.MaxLength = 1
         MyBase.Columns.Add(Me.dcNoGestAnag)

         Me.dcCodAnaConfor = New DataColumn("CodAnaConfor", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodAnaConfor.MaxLength = 12
         MyBase.Columns.Add(Me.dcCodAnaConfor)

         Me.dcRagSoc = New DataColumn("RagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcRagSoc.MaxLength = 40
         MyBase.Columns.Add(Me.dcRagSoc)

         ' Sys_Identity refuses DBNull and fills itself. With seed 1 and step 1, the first new row
         ' gets 1, the second 2 and the third 3. Numbers already handed out are not given back
         ' when a row is removed, so gaps can appear.
         Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         Me.dcSys_Identity.AllowDBNull = False
         Me.dcSys_Identity.AutoIncrement = True
         Me.dcSys_Identity.AutoIncrementSeed = 1
         Me.dcSys_Identity.AutoIncrementStep = 1
         MyBase.Columns.Add(Me.dcSys_Identity)

         ' The True argument makes this constraint the table's primary key. That lets FindByKey
         ' use Rows.Find, and it also makes KEYCAF refuse DBNull. With the dataset's
         ' EnforceConstraints on, a second row with the same KEYCAF throws ConstraintException
         ' when added or edited.
         Me.Constraints.Add(New UniqueConstraint("UqcIVA_148", New DataColumn() {Me.dcKEYCAF}, True))

       End Sub

       ''' <summary>
       ''' This and each column property below return the cached field unchanged. They are Nothing
       ''' until InitClass or InitVars has bound them.
       ''' </summary>
       Public ReadOnly Property FLAGColumn() As DataColumn
         Get
           Return Me.dcFLAG
         End Get
       End Property

       Public ReadOnly Property KEYCAFColumn() As DataColumn
         Get
           Return Me.dcKEYCAF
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

       Public ReadOnly Property CodAnaIntColumn() As DataColumn
         Get
           Return Me.dcCodAnaInt
         End Get
       End Property

       Public ReadOnly Property DatVarIntColumn() As DataColumn
         Get
           Return Me.dcDatVarInt
         End Get
       End Property

       Public ReadOnly Property OraVarIntColumn() As DataColumn
         Get
           Return Me.dcOraVarInt
         End Get
       End Property

       Public ReadOnly Property CodFisCafColumn() As DataColumn
         Get
           Return Me.dcCodFisCaf
         End Get
       End Property

       Public ReadOnly Property FisDivColumn() As DataColumn
         Get
           Return Me.dcFisDiv
         End Get
       End Property

       Public ReadOnly Property TipoSogColumn() As DataColumn
         Get
           Return Me.dcTipoSog
         End Get
       End Property

       Public ReadOnly Property RicAvvTelColumn() As DataColumn
         Get
           Return Me.dcRicAvvTel
         End Get
       End Property

       Public ReadOnly Property RicAvvTelAltreColumn() As DataColumn
         Get
           Return Me.dcRicAvvTelAltre
         End Get
       End Property

       Public ReadOnly Property EMailColumn() As DataColumn
         Get
           Return Me.dcEMail
         End Get
       End Property

       Public ReadOnly Property CognomeForColumn() As DataColumn
         Get
           Return Me.dcCognomeFor
         End Get
       End Property

       Public ReadOnly Property NomeForColumn() As DataColumn
         Get
           Return Me.dcNomeFor
         End Get
       End Property

       Public ReadOnly Property SessoForColumn() As DataColumn
         Get
           Return Me.dcSessoFor
         End Get
       End Property

       Public ReadOnly Property DatNasForColumn() As DataColumn
         Get
           Return Me.dcDatNasFor
         End Get
       End Property

       Public ReadOnly Property CodComForColumn() As DataColumn
         Get
           Return Me.dcCodComFor
         End Get
       End Property

       Public ReadOnly Property ComNasForColumn() As DataColumn
         Get
           Return Me.dcComNasFor
         End Get
       End Property

       Public ReadOnly Property ProNasForColumn() As DataColumn
         Get
           Return Me.dcProNasFor
         End Get
       End Property

       Public ReadOnly Property NomeCafColumn() As DataColumn
         Get
           Return Me.dcNomeCaf
         End Get
       End Property

       Public ReadOnly Property NumAlboColumn() As DataColumn
         Get
           Return Me.dcNumAlbo
         End Get
       End Property

       Public ReadOnly Property CodAnaCafColumn() As DataColumn
         Get
           Return Me.dcCodAnaCaf
         End Get
       End Property

       Public ReadOnly Property CodFisAssColumn() As DataColumn
         Get
           Return Me.dcCodFisAss
         End Get
       End Property

       Public ReadOnly Property CognomeAssColumn() As DataColumn
         Get
           Return Me.dcCognomeAss
         End Get
       End Property

       Public ReadOnly Property NomeAssColumn() As DataColumn
         Get
           Return Me.dcNomeAss
         End Get
       End Property

       Public ReadOnly Property SessoAssColumn() As DataColumn
         Get
           Return Me.dcSessoAss
         End Get
       End Property

       Public ReadOnly Property DatNasAssColumn() As DataColumn
         Get
           Return Me.dcDatNasAss
         End Get
       End Property

       Public ReadOnly Property CodComAssColumn() As DataColumn
         Get
           Return Me.dcCodComAss
         End Get
       End Property

       Public ReadOnly Property ComNasAssColumn() As DataColumn
         Get
           Return Me.dcComNasAss
         End Get
       End Property

       Public ReadOnly Property ProNasAssColumn() As DataColumn
         Get
           Return Me.dcProNasAss
         End Get
       End Property

       Public ReadOnly Property FirmaColumn() As DataColumn
         Get
           Return Me.dcFirma
         End Get
       End Property

       Public ReadOnly Property TitoloColumn() As DataColumn
         Get
           Return Me.dcTitolo
         End Get
       End Property

       Public ReadOnly Property CodComLegColumn() As DataColumn
         Get
           Return Me.dcCodComLeg
         End Get
       End Property

       Public ReadOnly Property ComLegColumn() As DataColumn
         Get
           Return Me.dcComLeg
         End Get
       End Property

       Public ReadOnly Property ProLegColumn() As DataColumn
         Get
           Return Me.dcProLeg
         End Get
       End Property

       Public ReadOnly Property IndLegColumn() As DataColumn
         Get
           Return Me.dcIndLeg
         End Get
       End Property

       Public ReadOnly Property CapLegColumn() As DataColumn
         Get
           Return Me.dcCapLeg
         End Get
       End Property

       Public ReadOnly Property PreTelLegColumn() As DataColumn
         Get
           Return Me.dcPreTelLeg
         End Get
       End Property

       Public ReadOnly Property NumTelLegColumn() As DataColumn
         Get
           Return Me.dcNumTelLeg
         End Get
       End Property

       Public ReadOnly Property PreFaxLegColumn() As DataColumn
         Get
           Return Me.dcPreFaxLeg
         End Get
       End Property

       Public ReadOnly Property NumFaxLegColumn() As DataColumn
         Get
           Return Me.dcNumFaxLeg
         End Get
       End Property

       Public ReadOnly Property CodComCafColumn() As DataColumn
         Get
           Return Me.dcCodComCaf
         End Get
       End Property

       Public ReadOnly Property ComCafColumn() As DataColumn
         Get
           Return Me.dcComCaf
         End Get
       End Property

       Public ReadOnly Property ProCafColumn() As DataColumn
         Get
           Return Me.dcProCaf
         End Get
       End Property

       Public ReadOnly Property IndCafColumn() As DataColumn
         Get
           Return Me.dcIndCaf
         End Get
       End Property

       Public ReadOnly Property CapCafColumn() As DataColumn
         Get
           Return Me.dcCapCaf
         End Get
       End Property

       Public ReadOnly Property PreTelColumn() As DataColumn
         Get
           Return Me.dcPreTel
         End Get
       End Property

       Public ReadOnly Property NumTelColumn() As DataColumn
         Get
           Return Me.dcNumTel
         End Get
       End Property

       Public ReadOnly Property PreFaxColumn() As DataColumn
         Get
           Return Me.dcPreFax
         End Get
       End Property

       Public ReadOnly Property NumFaxColumn() As DataColumn
         Get
           Return Me.dcNumFax
         End Get
       End Property

       Public ReadOnly Property OpzStaImpTelColumn() As DataColumn
         Get
           Return Me.dcOpzStaImpTel
         End Get
       End Property

       Public ReadOnly Property FirmaAltroIntColumn() As DataColumn
         Get
           Return Me.dcFirmaAltroInt
         End Get
       End Property

       Public ReadOnly Property TitoloAltroIntColumn() As DataColumn
         Get
           Return Me.dcTitoloAltroInt
         End Get
       End Property

       Public ReadOnly Property AnagVarColumn() As DataColumn
         Get
           Return Me.dcAnagVar
         End Get
       End Property

       Public ReadOnly Property DatVarCafColumn() As DataColumn
         Get
           Return Me.dcDatVarCaf
         End Get
       End Property

       Public ReadOnly Property OraVarCafColumn() As DataColumn
         Get
           Return Me.dcOraVarCaf
         End Get
       End Property

       Public ReadOnly Property TipoSogDirColumn() As DataColumn
         Get
           Return Me.dcTipoSogDir
         End Get
       End Property

       Public ReadOnly Property ParIvaDirColumn() As DataColumn
         Get
           Return Me.dcParIvaDir
         End Get
       End Property

       Public ReadOnly Property CodFisDirColumn() As DataColumn
         Get
           Return Me.dcCodFisDir
         End Get
       End Property

       Public ReadOnly Property CognomeDirColumn() As DataColumn
         Get
           Return Me.dcCognomeDir
         End Get
       End Property

       Public ReadOnly Property NomeDirColumn() As DataColumn
         Get
           Return Me.dcNomeDir
         End Get
       End Property

       Public ReadOnly Property SessoDirColumn() As DataColumn
         Get
           Return Me.dcSessoDir
         End Get
       End Property

       Public ReadOnly Property DatNasDirColumn() As DataColumn
         Get
           Return Me.dcDatNasDir
         End Get
       End Property

       Public ReadOnly Property CodComNasColumn() As DataColumn
         Get
           Return Me.dcCodComNas
         End Get
       End Property

       Public ReadOnly Property ComNasDirColumn() As DataColumn
         Get
           Return Me.dcComNasDir
         End Get
       End Property

       Public ReadOnly Property ProNasDirColumn() As DataColumn
         Get
           Return Me.dcProNasDir
         End Get
       End Property

       Public ReadOnly Property NoGestAnagColumn() As DataColumn
         Get
           Return Me.dcNoGestAnag
         End Get
       End Property

       Public ReadOnly Property CodAnaConforColumn() As DataColumn
         Get
           Return Me.dcCodAnaConfor
         End Get
       End Property

       Public ReadOnly Property RagSocColumn() As DataColumn
         Get
           Return Me.dcRagSoc
         End Get
       End Property

       ''' <summary>
       ''' Row code reads the auto-number through this column. Like the others, it is only as
       ''' current as the last InitClass or InitVars call.
       ''' </summary>
       Public ReadOnly Property Sys_IdentityColumn() As DataColumn
         Get
           Return Me.dcSys_Identity
         End Get
       End Property

       ''' <summary>
       ''' Counts every entry in Rows, so rows marked deleted but not yet accepted are included
       ''' until AcceptChanges removes them.
       ''' </summary>
       Public ReadOnly Property Count() As Integer
         Get
           Return Me.Rows.Count
         End Get
       End Property

       ''' <summary>
       ''' Positional access for indexes 0 to Count - 1; an index outside that range throws. The
       ''' cast holds because NewRowFromBuilder makes every row an _IVA_148Row.
       ''' </summary>
       Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_148Row
         Get
           Return CType(Me.Rows(index), _IVA_148Row)
         End Get
       End Property

       ''' <summary>
       ''' Clones the structure only. InitVars rebinds the clone's column fields by name, so its row
       ''' properties read the clone's own columns rather than this table's.
       ''' </summary>
       Public Overrides Function Clone() As DataTable
         Dim cln As _IVA_148DataTable = CType(MyBase.Clone(), _IVA_148DataTable)
         cln.InitVars()
         Return cln
       End Function

       ''' <summary>
       ''' Creates a row with this table's columns, defaults and the next Sys_Identity number, but
       ''' does not add it. The row stays detached until Add_IVA_148Row is called, and until then
       ''' KEYCAF is not checked.
       ''' </summary>
       Public Function New_IVA_148Row() As _IVA_148Row
         Return CType(Me.NewRow(), _IVA_148Row)
       End Function

       ''' <summary>
       ''' Rows.Remove drops the row at once and leaves no Deleted row behind. GetChanges and
       ''' anything else working from row state will not see the removal, unlike calling Delete on
       ''' the row.
       ''' </summary>
       Public Sub Remove_IVA_148Row(ByVal row As _IVA_148Row)

         Me.Rows.Remove(row)

       End Sub
       ''' <summary>
       ''' The KEYCAF check runs on add: a duplicate or Nothing key throws and the row stays
       ''' detached. A row created by a different table, or one already added, is refused with an
       ''' exception.
       ''' </summary>
       Public Sub Add_IVA_148Row(ByVal row As _IVA_148Row)

         Me.Rows.Add(row)

       End Sub
       ''' <summary>
       ''' Enumerates Rows directly. Each item comes out typed as Object and must be cast to
       ''' _IVA_148Row.
       ''' </summary>
       Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
         Return Me.Rows.GetEnumerator()
       End Function

       ''' <summary>
       ''' The table calls this whenever it creates a row, for NewRow and for loaded data alike. The
       ''' typed Item property and row casts rely on every row being an _IVA_148Row.
       ''' </summary>
       Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

         Return New _IVA_148Row(builder)

       End Function

       ''' <summary>
       ''' Tells the table which row type to use when it builds arrays of rows, such as those
       ''' returned by Select.
       ''' </summary>
       Protected Overrides Function GetRowType() As System.Type

         Return GetType(_IVA_148Row)

       End Function
       ''' <summary>
       ''' Looks up a row by KEYCAF using the primary key set in InitClass, and returns Nothing when
       ''' no row matches. A table without a primary key, such as one rebuilt from a schema lacking
       ''' the constraint, makes Rows.Find throw.
       ''' </summary>
       Public Function FindByKey(ByVal KEYCAF As System.String) As _IVA_148Row
         Return CType(Me.Rows.Find(New Object() {KEYCAF}), _IVA_148Row)

       End Function

     End Class

     ''' <summary>
     ''' Typed row for IVA_148. Each property reads or writes one column through the base helpers
     ''' GetFieldString, GetFieldShort, GetFieldInt and SetField, passing the current value and the
     ''' column name. A few setters first check the value against a fixed list of codes.
     ''' </summary>
     <System.Diagnostics.DebuggerStepThrough()> _
     Public Class _IVA_148Row
       Inherits DataRowBase

       ''' <summary>
       ''' The owning table, cached once so every property can reach its column fields.
       ''' </summary>
       Private dtIVA_148 As _IVA_148DataTable

       Friend Sub New(ByVal rb As DataRowBuilder)
         MyBase.New(rb)
         ' The builder has already attached the row to its table, so this cast to the typed table
         ' succeeds. A row never moves to another table, so the cached reference does not go
         ' stale.
         Me.dtIVA_148 = CType(Me.Table, _IVA_148DataTable)
       End Sub

       ''' <summary>
       ''' FLAG and the other plain properties do no checking of their own. The column's MaxLength,
       ''' here 1, still applies once the value is stored.
       ''' </summary>
       Public Property FLAG() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.FLAGColumn), dtIVA_148.FLAGColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.FLAGColumn), Value, dtIVA_148.FLAGColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' Changing KEYCAF on a row already in the table is checked against the primary key at once,
       ''' so setting it to another row's key throws.
       ''' </summary>
       Public Property KEYCAF() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.KEYCAFColumn), dtIVA_148.KEYCAFColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.KEYCAFColumn), Value, dtIVA_148.KEYCAFColumn.ColumnName)
         End Set
       End Property

       Public Property DatVar() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.DatVarColumn), dtIVA_148.DatVarColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.DatVarColumn), Value, dtIVA_148.DatVarColumn.ColumnName)
         End Set
       End Property

       Public Property OraVar() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.OraVarColumn), dtIVA_148.OraVarColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.OraVarColumn), Value, dtIVA_148.OraVarColumn.ColumnName)
         End Set
       End Property

       Public Property CodAnaInt() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CodAnaIntColumn), dtIVA_148.CodAnaIntColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CodAnaIntColumn), Value, dtIVA_148.CodAnaIntColumn.ColumnName)
         End Set
       End Property

       Public Property DatVarInt() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.DatVarIntColumn), dtIVA_148.DatVarIntColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.DatVarIntColumn), Value, dtIVA_148.DatVarIntColumn.ColumnName)
         End Set
       End Property

       Public Property OraVarInt() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.OraVarIntColumn), dtIVA_148.OraVarIntColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.OraVarIntColumn), Value, dtIVA_148.OraVarIntColumn.ColumnName)
         End Set
       End Property

       Public Property CodFisCaf() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CodFisCafColumn), dtIVA_148.CodFisCafColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CodFisCafColumn), Value, dtIVA_148.CodFisCafColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' Only 0 or 1 are accepted. The check looks for the number's text inside the string 0|1: 0
       ''' and 1 appear there, while any other Int16 such as 2, 10 or -1 yields text that is not a
       ''' substring. The test therefore acts as a whitelist of exactly 0 and 1.
       ''' </summary>
       Public Property FisDiv() As System.Int16
         Get
           Return Me.GetFieldShort(Me(dtIVA_148.FisDivColumn), dtIVA_148.FisDivColumn.ColumnName)
         End Get
         Set(ByVal Value As System.Int16)
           If Not "0|1".Contains(Value.ToString) Then
             ' A rejected value shows a modal message box naming the value and the column, then
             ' leaves without storing and without throwing. A caller can only learn of the
             ' rejection by reading the property back.
             MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FisDiv della tabella IVA_148", Value.ToString))
             Exit Property
           End If
           ' Reached only for 0 or 1.
           Me.SetField(Me(dtIVA_148.FisDivColumn), Value, dtIVA_148.FisDivColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' TipoSog takes one of seven two-character codes. The list is split into an array and
       ''' matched whole, so a partial value such as 1 or 0 is refused, unlike the substring test
       ''' the Int16 setters use.
       ''' </summary>
       Public Property TipoSog() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.TipoSogColumn), dtIVA_148.TipoSogColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           ' Nothing clears the field. The check runs before SetField, so a rejected code never
           ' reaches the column. Every listed code is two characters long, which matches the
           ' column's MaxLength of 2.
           If Value IsNot Nothing AndAlso Array.IndexOf("10|05|03|09|11|12|13".Split("|"c), Value) < 0 Then
             ' Unlike the Sesso setters, this list has no entry for an empty string, so "" is
             ' rejected here with the same message-box behaviour as FisDiv.
             MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSog della tabella IVA_148", Value.ToString))
             Exit Property
           End If
           Me.SetField(Me(dtIVA_148.TipoSogColumn), Value, dtIVA_148.TipoSogColumn.ColumnName)
         End Set
       End Property

       Public Property RicAvvTel() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.RicAvvTelColumn), dtIVA_148.RicAvvTelColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.RicAvvTelColumn), Value, dtIVA_148.RicAvvTelColumn.ColumnName)
         End Set
       End Property

       Public Property RicAvvTelAltre() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.RicAvvTelAltreColumn), dtIVA_148.RicAvvTelAltreColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.RicAvvTelAltreColumn), Value, dtIVA_148.RicAvvTelAltreColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' Up to 50 characters are allowed, and the column refuses a longer address.
       ''' </summary>
       Public Property EMail() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.EMailColumn), dtIVA_148.EMailColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.EMailColumn), Value, dtIVA_148.EMailColumn.ColumnName)
         End Set
       End Property

       Public Property CognomeFor() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CognomeForColumn), dtIVA_148.CognomeForColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CognomeForColumn), Value, dtIVA_148.CognomeForColumn.ColumnName)
         End Set
       End Property

       Public Property NomeFor() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.NomeForColumn), dtIVA_148.NomeForColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.NomeForColumn), Value, dtIVA_148.NomeForColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' Matching is on whole strings from the split array, so 0, 1 and a single space pass.
       ''' Values such as 01, 2 or two spaces are refused.
       ''' </summary>
       Public Property SessoFor() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.SessoForColumn), dtIVA_148.SessoForColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           ' Besides 0 and 1, the list holds a single space, so a blank sex field is an accepted
           ' choice, as are Nothing and "". A rejected value leaves the field unchanged after the
           ' message box closes.
           If Value <> "" AndAlso Array.IndexOf(" |0|1".Split("|"c), Value) < 0 Then
             ' Value is never Nothing in this branch, because Nothing passes the test above.
             MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoFor della tabella IVA_148", Value.ToString))
             Exit Property
           End If
           Me.SetField(Me(dtIVA_148.SessoForColumn), Value, dtIVA_148.SessoForColumn.ColumnName)
         End Set
       End Property

       Public Property DatNasFor() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.DatNasForColumn), dtIVA_148.DatNasForColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.DatNasForColumn), Value, dtIVA_148.DatNasForColumn.ColumnName)
         End Set
       End Property

       Public Property CodComFor() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CodComForColumn), dtIVA_148.CodComForColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CodComForColumn), Value, dtIVA_148.CodComForColumn.ColumnName)
         End Set
       End Property

       Public Property ComNasFor() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.ComNasForColumn), dtIVA_148.ComNasForColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.ComNasForColumn), Value, dtIVA_148.ComNasForColumn.ColumnName)
         End Set
       End Property

       Public Property ProNasFor() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.ProNasForColumn), dtIVA_148.ProNasForColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.ProNasForColumn), Value, dtIVA_148.ProNasForColumn.ColumnName)
         End Set
       End Property

       Public Property NomeCaf() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.NomeCafColumn), dtIVA_148.NomeCafColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.NomeCafColumn), Value, dtIVA_148.NomeCafColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' NumAlbo holds up to 5 characters in a string column, so leading zeros are kept as typed.
       ''' </summary>
       Public Property NumAlbo() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.NumAlboColumn), dtIVA_148.NumAlboColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.NumAlboColumn), Value, dtIVA_148.NumAlboColumn.ColumnName)
         End Set
       End Property

       Public Property CodAnaCaf() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CodAnaCafColumn), dtIVA_148.CodAnaCafColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CodAnaCafColumn), Value, dtIVA_148.CodAnaCafColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' CodFisAss, like CodFisCaf and CodFisDir, holds up to 16 characters.
       ''' </summary>
       Public Property CodFisAss() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CodFisAssColumn), dtIVA_148.CodFisAssColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CodFisAssColumn), Value, dtIVA_148.CodFisAssColumn.ColumnName)
         End Set
       End Property

       Public Property CognomeAss() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CognomeAssColumn), dtIVA_148.CognomeAssColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CognomeAssColumn), Value, dtIVA_148.CognomeAssColumn.ColumnName)
         End Set
       End Property

       Public Property NomeAss() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.NomeAssColumn), dtIVA_148.NomeAssColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.NomeAssColumn), Value, dtIVA_148.NomeAssColumn.ColumnName)
         End Set
       End Property

       Public Property SessoAss() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.SessoAssColumn), dtIVA_148.SessoAssColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           ' Same rule as SessoFor: a blank, 0 or 1, and a rejection leaves the old value in place.
           If Value <> "" AndAlso Array.IndexOf(" |0|1".Split("|"c), Value) < 0 Then
             MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoAss della tabella IVA_148", Value.ToString))
             Exit Property
           End If
           Me.SetField(Me(dtIVA_148.SessoAssColumn), Value, dtIVA_148.SessoAssColumn.ColumnName)
         End Set
       End Property

       Public Property DatNasAss() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.DatNasAssColumn), dtIVA_148.DatNasAssColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.DatNasAssColumn), Value, dtIVA_148.DatNasAssColumn.ColumnName)
         End Set
       End Property

       Public Property CodComAss() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CodComAssColumn), dtIVA_148.CodComAssColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CodComAssColumn), Value, dtIVA_148.CodComAssColumn.ColumnName)
         End Set
       End Property

       Public Property ComNasAss() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.ComNasAssColumn), dtIVA_148.ComNasAssColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.ComNasAssColumn), Value, dtIVA_148.ComNasAssColumn.ColumnName)
         End Set
       End Property

       Public Property ProNasAss() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.ProNasAssColumn), dtIVA_148.ProNasAssColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.ProNasAssColumn), Value, dtIVA_148.ProNasAssColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' Accepts 0, 1 or 2 through the same substring test as FisDiv. 12 and 21 are not substrings
       ''' of 0|1|2, so only those three values are stored.
       ''' </summary>
       Public Property Firma() As System.Int16
         Get
           Return Me.GetFieldShort(Me(dtIVA_148.FirmaColumn), dtIVA_148.FirmaColumn.ColumnName)
         End Get
         Set(ByVal Value As System.Int16)
           If Not "0|1|2".Contains(Value.ToString) Then
             MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Firma della tabella IVA_148", Value.ToString))
             Exit Property
           End If
           Me.SetField(Me(dtIVA_148.FirmaColumn), Value, dtIVA_148.FirmaColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' Titolo and TitoloAltroInt both allow 8 characters and have no value list.
       ''' </summary>
       Public Property Titolo() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.TitoloColumn), dtIVA_148.TitoloColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.TitoloColumn), Value, dtIVA_148.TitoloColumn.ColumnName)
         End Set
       End Property

       Public Property CodComLeg() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CodComLegColumn), dtIVA_148.CodComLegColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CodComLegColumn), Value, dtIVA_148.CodComLegColumn.ColumnName)
         End Set
       End Property

       Public Property ComLeg() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.ComLegColumn), dtIVA_148.ComLegColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.ComLegColumn), Value, dtIVA_148.ComLegColumn.ColumnName)
         End Set
       End Property

       Public Property ProLeg() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.ProLegColumn), dtIVA_148.ProLegColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.ProLegColumn), Value, dtIVA_148.ProLegColumn.ColumnName)
         End Set
       End Property

       Public Property IndLeg() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.IndLegColumn), dtIVA_148.IndLegColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.IndLegColumn), Value, dtIVA_148.IndLegColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' CapLeg and CapCaf hold 5 characters each; PreTel columns hold 4 and NumTel or NumFax
       ''' columns 10.
       ''' </summary>
       Public Property CapLeg() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CapLegColumn), dtIVA_148.CapLegColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CapLegColumn), Value, dtIVA_148.CapLegColumn.ColumnName)
         End Set
       End Property

       Public Property PreTelLeg() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.PreTelLegColumn), dtIVA_148.PreTelLegColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.PreTelLegColumn), Value, dtIVA_148.PreTelLegColumn.ColumnName)
         End Set
       End Property

       Public Property NumTelLeg() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.NumTelLegColumn), dtIVA_148.NumTelLegColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.NumTelLegColumn), Value, dtIVA_148.NumTelLegColumn.ColumnName)
         End Set
       End Property

       Public Property PreFaxLeg() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.PreFaxLegColumn), dtIVA_148.PreFaxLegColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.PreFaxLegColumn), Value, dtIVA_148.PreFaxLegColumn.ColumnName)
         End Set
       End Property

       Public Property NumFaxLeg() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.NumFaxLegColumn), dtIVA_148.NumFaxLegColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.NumFaxLegColumn), Value, dtIVA_148.NumFaxLegColumn.ColumnName)
         End Set
       End Property

       Public Property CodComCaf() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CodComCafColumn), dtIVA_148.CodComCafColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CodComCafColumn), Value, dtIVA_148.CodComCafColumn.ColumnName)
         End Set
       End Property

       Public Property ComCaf() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.ComCafColumn), dtIVA_148.ComCafColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.ComCafColumn), Value, dtIVA_148.ComCafColumn.ColumnName)
         End Set
       End Property

       Public Property ProCaf() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.ProCafColumn), dtIVA_148.ProCafColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.ProCafColumn), Value, dtIVA_148.ProCafColumn.ColumnName)
         End Set
       End Property

       Public Property IndCaf() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.IndCafColumn), dtIVA_148.IndCafColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.IndCafColumn), Value, dtIVA_148.IndCafColumn.ColumnName)
         End Set
       End Property

       Public Property CapCaf() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CapCafColumn), dtIVA_148.CapCafColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CapCafColumn), Value, dtIVA_148.CapCafColumn.ColumnName)
         End Set
       End Property

       Public Property PreTel() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.PreTelColumn), dtIVA_148.PreTelColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.PreTelColumn), Value, dtIVA_148.PreTelColumn.ColumnName)
         End Set
       End Property

       Public Property NumTel() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.NumTelColumn), dtIVA_148.NumTelColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.NumTelColumn), Value, dtIVA_148.NumTelColumn.ColumnName)
         End Set
       End Property

       Public Property PreFax() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.PreFaxColumn), dtIVA_148.PreFaxColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.PreFaxColumn), Value, dtIVA_148.PreFaxColumn.ColumnName)
         End Set
       End Property

       Public Property NumFax() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.NumFaxColumn), dtIVA_148.NumFaxColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.NumFaxColumn), Value, dtIVA_148.NumFaxColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' OpzStaImpTel, FirmaAltroInt and TipoSogDir each accept only 0 or 1 through the substring
       ''' test. Anything else shows the message and leaves the field unchanged.
       ''' </summary>
       Public Property OpzStaImpTel() As System.Int16
         Get
           Return Me.GetFieldShort(Me(dtIVA_148.OpzStaImpTelColumn), dtIVA_148.OpzStaImpTelColumn.ColumnName)
         End Get
         Set(ByVal Value As System.Int16)
           If Not "0|1".Contains(Value.ToString) Then
             MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna OpzStaImpTel della tabella IVA_148", Value.ToString))
             Exit Property
           End If
           Me.SetField(Me(dtIVA_148.OpzStaImpTelColumn), Value, dtIVA_148.OpzStaImpTelColumn.ColumnName)
         End Set
       End Property

       Public Property FirmaAltroInt() As System.Int16
         Get
           Return Me.GetFieldShort(Me(dtIVA_148.FirmaAltroIntColumn), dtIVA_148.FirmaAltroIntColumn.ColumnName)
         End Get
         Set(ByVal Value As System.Int16)
           ' Same 0 or 1 rule as OpzStaImpTel.
           If Not "0|1".Contains(Value.ToString) Then
             MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaAltroInt della tabella IVA_148", Value.ToString))
             Exit Property
           End If
           Me.SetField(Me(dtIVA_148.FirmaAltroIntColumn), Value, dtIVA_148.FirmaAltroIntColumn.ColumnName)
         End Set
       End Property

       Public Property TitoloAltroInt() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.TitoloAltroIntColumn), dtIVA_148.TitoloAltroIntColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.TitoloAltroIntColumn), Value, dtIVA_148.TitoloAltroIntColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' AnagVar is a one-character string with no value list, so any single character is stored.
       ''' </summary>
       Public Property AnagVar() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.AnagVarColumn), dtIVA_148.AnagVarColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.AnagVarColumn), Value, dtIVA_148.AnagVarColumn.ColumnName)
         End Set
       End Property

       Public Property DatVarCaf() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.DatVarCafColumn), dtIVA_148.DatVarCafColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.DatVarCafColumn), Value, dtIVA_148.DatVarCafColumn.ColumnName)
         End Set
       End Property

       Public Property OraVarCaf() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.OraVarCafColumn), dtIVA_148.OraVarCafColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.OraVarCafColumn), Value, dtIVA_148.OraVarCafColumn.ColumnName)
         End Set
       End Property

       Public Property TipoSogDir() As System.Int16
         Get
           Return Me.GetFieldShort(Me(dtIVA_148.TipoSogDirColumn), dtIVA_148.TipoSogDirColumn.ColumnName)
         End Get
         Set(ByVal Value As System.Int16)
           ' Same 0 or 1 rule as OpzStaImpTel, applied to an Int16 even though TipoSog uses
           ' two-character string codes.
           If Not "0|1".Contains(Value.ToString) Then
             MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSogDir della tabella IVA_148", Value.ToString))
             Exit Property
           End If
           Me.SetField(Me(dtIVA_148.TipoSogDirColumn), Value, dtIVA_148.TipoSogDirColumn.ColumnName)
         End Set
       End Property

       Public Property ParIvaDir() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.ParIvaDirColumn), dtIVA_148.ParIvaDirColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.ParIvaDirColumn), Value, dtIVA_148.ParIvaDirColumn.ColumnName)
         End Set
       End Property

       Public Property CodFisDir() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CodFisDirColumn), dtIVA_148.CodFisDirColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CodFisDirColumn), Value, dtIVA_148.CodFisDirColumn.ColumnName)
         End Set
       End Property

       Public Property CognomeDir() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CognomeDirColumn), dtIVA_148.CognomeDirColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CognomeDirColumn), Value, dtIVA_148.CognomeDirColumn.ColumnName)
         End Set
       End Property

       Public Property NomeDir() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.NomeDirColumn), dtIVA_148.NomeDirColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.NomeDirColumn), Value, dtIVA_148.NomeDirColumn.ColumnName)
         End Set
       End Property

       Public Property SessoDir() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.SessoDirColumn), dtIVA_148.SessoDirColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           ' Same rule as SessoFor and SessoAss: a blank, 0 or 1, and a rejection leaves the old
           ' value in place.
           If Value <> "" AndAlso Array.IndexOf(" |0|1".Split("|"c), Value) < 0 Then
             ' Reached for any non-empty value other than a single space, 0 or 1.
             MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoDir della tabella IVA_148", Value.ToString))
             Exit Property
           End If
           Me.SetField(Me(dtIVA_148.SessoDirColumn), Value, dtIVA_148.SessoDirColumn.ColumnName)
         End Set
       End Property

       Public Property DatNasDir() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.DatNasDirColumn), dtIVA_148.DatNasDirColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.DatNasDirColumn), Value, dtIVA_148.DatNasDirColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' CodComNas is the municipality-code column used for the Dir group, alongside CodComFor,
       ''' CodComAss, CodComLeg and CodComCaf, all 4 characters.
       ''' </summary>
       Public Property CodComNas() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CodComNasColumn), dtIVA_148.CodComNasColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CodComNasColumn), Value, dtIVA_148.CodComNasColumn.ColumnName)
         End Set
       End Property

       Public Property ComNasDir() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.ComNasDirColumn), dtIVA_148.ComNasDirColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.ComNasDirColumn), Value, dtIVA_148.ComNasDirColumn.ColumnName)
         End Set
       End Property

       Public Property ProNasDir() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.ProNasDirColumn), dtIVA_148.ProNasDirColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.ProNasDirColumn), Value, dtIVA_148.ProNasDirColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' NoGestAnag is a one-character string with no value list.
       ''' </summary>
       Public Property NoGestAnag() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.NoGestAnagColumn), dtIVA_148.NoGestAnagColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.NoGestAnagColumn), Value, dtIVA_148.NoGestAnagColumn.ColumnName)
         End Set
       End Property

       Public Property CodAnaConfor() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.CodAnaConforColumn), dtIVA_148.CodAnaConforColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.CodAnaConforColumn), Value, dtIVA_148.CodAnaConforColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' RagSoc allows 40 characters, the same as NomeCaf.
       ''' </summary>
       Public Property RagSoc() As System.String
         Get
           Return Me.GetFieldString(Me(dtIVA_148.RagSocColumn), dtIVA_148.RagSocColumn.ColumnName)
         End Get
         Set(ByVal Value As System.String)
           Me.SetField(Me(dtIVA_148.RagSocColumn), Value, dtIVA_148.RagSocColumn.ColumnName)
         End Set
       End Property

       ''' <summary>
       ''' Sys_Identity is normally filled by the column's auto-increment when the row is created.
       ''' Writing it by hand replaces that number, and nothing here stops two rows from ending up
       ''' with the same value, since only KEYCAF is unique.
       ''' </summary>
       Public Property Sys_Identity() As System.Int32
         Get
           ' Read through GetFieldInt, the Int32 counterpart of the string and Int16 helpers used
           ' by the other properties.
           Return Me.GetFieldInt(Me(dtIVA_148.Sys_IdentityColumn), dtIVA_148.Sys_IdentityColumn.ColumnName)
         End Get
         Set(ByVal Value As System.Int32)
           Me.SetField(Me(dtIVA_148.Sys_IdentityColumn), Value, dtIVA_148.Sys_IdentityColumn.ColumnName)
         End Set
       End Property

     End Class

End Class
