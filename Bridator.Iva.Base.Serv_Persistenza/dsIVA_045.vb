' Defines a typed ADO.NET DataSet with one table, IVA_045, whose schema is built in code. The
' outer class creates or restores that table, the nested table class declares its 25 columns and a
' five-column primary key, and the nested row class exposes each column as a typed property. A
' fresh instance is built by InitClass; a deserialized one is rebuilt from the XmlSchema entry
' plus Merge, and InitVars then points the cached table and column fields at the live objects, as
' it also does after cloning. Rows are made with New_IVA_045Row, filled through the row
' properties, attached with Add_IVA_045Row and looked up by key with FindByKey. Option Strict is
' off, so conversions such as returning a DataTable as DataTableBase in GetTabellaByType are
' checked only at run time.
Option Strict Off
Option Explicit On

	
''' <summary>
''' Serializable lets the set travel through binary or remoting serialization, handled by the
''' protected constructor below. DebuggerStepThrough makes the debugger step over this class's code
''' unless a breakpoint is set inside it.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class dsIVA_045
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    ''' <summary>
    ''' Cached reference to the typed table. Every accessor reads this field rather than looking the
    ''' table up by name, so it must be re-set whenever the Tables collection is replaced, as in
    ''' deserialization and Clone.
    ''' </summary>
    Private dtIVA_045 As _IVA_045DataTable

    ''' <summary>
    ''' A fresh set builds its schema in code through InitClass, so it already holds an empty
    ''' IVA_045 table with all columns and the key constraint.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It restores the schema from the XmlSchema string first, so that
    ''' GetSerializationData at the end has tables and columns to load rows into; without a schema
    ''' string it falls back to the in-code schema.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String

        ' SerializationInfo.GetValue throws when the entry name is absent, so the Else branch
        ' below runs only when the entry exists but holds Nothing.
        strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()

            ' The schema is parsed into a temporary plain DataSet and not into Me, so that the
            ' IVA_045 table can be re-created as the typed class before any columns are copied
            ' across.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the serialized schema has no IVA_045 table, no typed table is added, and InitVars
            ' later leaves dtIVA_045 as Nothing.
            If (Not (ds.Tables("IVA_045")) Is Nothing) Then
                ' The typed constructor takes only the table name and adds no columns; the columns
                ' arrive through the Merge call below, which fills in the empty typed table of the
                ' same name.
                MyBase.Tables.Add(New _IVA_045DataTable(ds.Tables("IVA_045")))
            End If

            ' The name and the constraint flag come from the serialized schema, not from the
            ' defaults InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' preserveChanges False and MissingSchemaAction.Add make the merge copy the temporary
            ' set's columns and any other tables into Me; this is the step that gives the typed
            ' table its columns.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' Must run after Merge: before it, the typed table has no columns for InitVars to
            ' bind.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Loads the serialized row data into the tables set up above; calling it earlier would
        ' leave rows with no columns to fill.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name and then lets the table rebind its column fields.
    ''' When no table named IVA_045 exists, the field becomes Nothing and the column step is
    ''' skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dtIVA_045 = CType(MyBase.Tables("IVA_045"), _IVA_045DataTable)

        If Not (Me.dtIVA_045 Is Nothing) Then Me.dtIVA_045.InitVars()

    End Sub

    ''' <summary>
    ''' Builds the in-code schema for a fresh set. The typed table's own InitClass, run by its
    ''' constructor, has already created the columns and key before the table is added here.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "dsIVA_045"
        ' With EnforceConstraints on, adding a row whose five key columns duplicate another row's
        ' values throws, because of the unique constraint defined on the table.
        MyBase.EnforceConstraints = True
        Me.dtIVA_045 = New _IVA_045DataTable()
        MyBase.Tables.Add(Me.dtIVA_045)

    End Sub

    ''' <summary>
    ''' Returning False keeps the DataSet's property serialization from writing out the Tables
    ''' collection; the table is rebuilt instead by InitClass or from the XmlSchema entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection; this set defines no relations
    ''' in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Returns the first table whose run-time type is exactly objtype, or Nothing when none
    ''' matches. The Is comparison does not match subclasses, so passing a base type such as
    ''' DataTableBase finds nothing. With one table here, GetType(_IVA_045DataTable) returns that
    ''' table when it is present.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As DataTable In Me.Tables
            If dt.GetType() Is objtype Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed access to the single table. It returns the cached field, so it is Nothing when a
    ''' deserialized schema had no IVA_045 table.
    ''' </summary>
    Public ReadOnly Property _IVA_045() As _IVA_045DataTable
        Get
            Return Me.dtIVA_045
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new instance with new table objects. The copied
    ''' cached field would still refer to this set's table, so InitVars rebinds it before the clone
    ''' is returned.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_045 = CType(MyBase.Clone, dsIVA_045)

        cln.InitVars()

        Return cln
    End Function

    ''' <summary>
    ''' Typed table for IVA_045. It builds its columns in code, keeps a field per column for fast
    ''' typed access and creates _IVA_045Row objects in place of plain DataRows. Implementing
    ''' IEnumerable lets callers use For Each directly on the table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _IVA_045DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One cached DataColumn per column. InitClass sets them when building the schema and
        ''' InitVars sets them by name when the columns come from elsewhere, so every accessor below
        ''' depends on one of the two having run.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcParIva As System.Data.DataColumn
        Private dcOpStra As System.Data.DataColumn
        Private dcUltimoMese As System.Data.DataColumn
        Private dcSocNoOp As System.Data.DataColumn
        Private dcImpRimbInfra As System.Data.DataColumn
        Private dcEccCredito As System.Data.DataColumn
        Private dcImpCreComp As System.Data.DataColumn
        Private dcEsoneroGara As System.Data.DataColumn
        Private dcCausaleAnnua As System.Data.DataColumn
        Private dcImpRimbAnnua As System.Data.DataColumn
        Private dcErogazioni As System.Data.DataColumn
        Private dcImpostaOpDicui As System.Data.DataColumn
        Private dcIntDati As System.Data.DataColumn
        Private dcAgevPart As System.Data.DataColumn
        Private dcPresGar As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Builds the full schema before the base-class settings are assigned. This constructor is
        ''' used by the owning set's InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_045")

            Me.InitClass()

            ' The same five base-class settings are assigned in both constructors, so a table
            ' built in code and one rebuilt from a serialized schema carry identical values.
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "Iva"
            
        End Sub

        ''' <summary>
        ''' Only the name of the passed table is used; its columns are not copied here. The caller
        ''' is expected to bring the columns in, as the set's deserialization constructor does with
        ''' Merge, and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal Table As DataTable)
            MyBase.New(Table.TableName)

            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Binds each column field by name. The DataColumnCollection indexer returns Nothing for a
        ''' missing name, so a schema without one of these columns leaves that field Nothing, and
        ''' the matching row property fails only when it is used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcParIva = MyBase.Columns("ParIva")
            Me.dcOpStra = MyBase.Columns("OpStra")
            Me.dcUltimoMese = MyBase.Columns("UltimoMese")
            Me.dcSocNoOp = MyBase.Columns("SocNoOp")
            Me.dcImpRimbInfra = MyBase.Columns("ImpRimbInfra")
            Me.dcEccCredito = MyBase.Columns("EccCredito")
            Me.dcImpCreComp = MyBase.Columns("ImpCreComp")
            Me.dcEsoneroGara = MyBase.Columns("EsoneroGara")
            Me.dcCausaleAnnua = MyBase.Columns("CausaleAnnua")
            Me.dcImpRimbAnnua = MyBase.Columns("ImpRimbAnnua")
            Me.dcErogazioni = MyBase.Columns("Erogazioni")
            Me.dcImpostaOpDicui = MyBase.Columns("ImpostaOpDicui")
            Me.dcIntDati = MyBase.Columns("IntDati")
            Me.dcAgevPart = MyBase.Columns("AgevPart")
            Me.dcPresGar = MyBase.Columns("PresGar")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order and then a five-column primary key. The order sets
        ''' each column's ordinal position; the key columns and their order must match FindByKey.
        ''' </summary>
        Private Sub InitClass()
            ' Each String column gets a MaxLength; assigning a longer string throws, for example a
            ' 2-character value into FLAG, whose limit is 1.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is a marker read elsewhere and has no effect on ADO.NET
            ' itself. Only the three Chiave columns carry it, although the unique constraint below
            ' also includes Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 7
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcParIva = New DataColumn("ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva)
            Me.dcOpStra = New DataColumn("OpStra", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOpStra.MaxLength = 1
            MyBase.Columns.Add(Me.dcOpStra)
            Me.dcUltimoMese = New DataColumn("UltimoMese", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcUltimoMese.MaxLength = 2
            MyBase.Columns.Add(Me.dcUltimoMese)
            ' Numeric columns have no MaxLength; their range comes from the .NET type, Int16 for
            ' the code-list columns and Int64 for the amounts.
            Me.dcSocNoOp = New DataColumn("SocNoOp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSocNoOp)
            Me.dcImpRimbInfra = New DataColumn("ImpRimbInfra", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpRimbInfra)
            Me.dcEccCredito = New DataColumn("EccCredito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccCredito)
            Me.dcImpCreComp = New DataColumn("ImpCreComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpCreComp)
            Me.dcEsoneroGara = New DataColumn("EsoneroGara", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEsoneroGara)
            Me.dcCausaleAnnua = New DataColumn("CausaleAnnua", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCausaleAnnua)
            Me.dcImpRimbAnnua = New DataColumn("ImpRimbAnnua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpRimbAnnua)
            Me.dcErogazioni = New DataColumn("Erogazioni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcErogazioni)
            Me.dcImpostaOpDicui = New DataColumn("ImpostaOpDicui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpostaOpDicui)
            Me.dcIntDati = New DataColumn("IntDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIntDati.MaxLength = 1
            MyBase.Columns.Add(Me.dcIntDati)
            Me.dcAgevPart = New DataColumn("AgevPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAgevPart.MaxLength = 1
            MyBase.Columns.Add(Me.dcAgevPart)
            Me.dcPresGar = New DataColumn("PresGar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPresGar.MaxLength = 1
            MyBase.Columns.Add(Me.dcPresGar)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Auto-increment with seed 1 and step 1 gives rows added to a fresh table the values
            ' 1, 2, 3 and so on. AllowDBNull False is already met by the generated value.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has no default and does not allow nulls, so a row without a value for it
            ' cannot be added to the table.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes this the table's primary key. That also makes all five columns
            ' non-nullable, and Rows.Find in FindByKey relies on it. Under EnforceConstraints a
            ' duplicate five-value combination is rejected.
            MyBase.Constraints.Add(New UniqueConstraint("UqcIVA_045", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Each ...Column property returns the cached field that the row properties use to read and
        ''' write their cell. These properties are Nothing until InitClass or InitVars has run.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ParIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcParIva
            End Get
        End Property

        Public ReadOnly Property OpStraColumn() As System.Data.DataColumn
            Get
                Return Me.dcOpStra
            End Get
        End Property

        Public ReadOnly Property UltimoMeseColumn() As System.Data.DataColumn
            Get
                Return Me.dcUltimoMese
            End Get
        End Property

        Public ReadOnly Property SocNoOpColumn() As System.Data.DataColumn
            Get
                Return Me.dcSocNoOp
            End Get
        End Property

        Public ReadOnly Property ImpRimbInfraColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpRimbInfra
            End Get
        End Property

        Public ReadOnly Property EccCreditoColumn() As System.Data.DataColumn
            Get
                Return Me.dcEccCredito
            End Get
        End Property

        Public ReadOnly Property ImpCreCompColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpCreComp
            End Get
        End Property

        Public ReadOnly Property EsoneroGaraColumn() As System.Data.DataColumn
            Get
                Return Me.dcEsoneroGara
            End Get
        End Property

        Public ReadOnly Property CausaleAnnuaColumn() As System.Data.DataColumn
            Get
                Return Me.dcCausaleAnnua
            End Get
        End Property

        Public ReadOnly Property ImpRimbAnnuaColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpRimbAnnua
            End Get
        End Property

        Public ReadOnly Property ErogazioniColumn() As System.Data.DataColumn
            Get
                Return Me.dcErogazioni
            End Get
        End Property

        Public ReadOnly Property ImpostaOpDicuiColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpostaOpDicui
            End Get
        End Property

        Public ReadOnly Property IntDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcIntDati
            End Get
        End Property

        Public ReadOnly Property AgevPartColumn() As System.Data.DataColumn
            Get
                Return Me.dcAgevPart
            End Get
        End Property

        Public ReadOnly Property PresGarColumn() As System.Data.DataColumn
            Get
                Return Me.dcPresGar
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts all rows in the collection, including rows marked Deleted that are not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes the Rows collection and casts to the typed row. An index outside 0 to Count-1
        ''' throws from the collection.
        ''' </summary>
        Public ReadOnly Property Item(ByVal index As Integer) As _IVA_045Row
            Get
                Return CType(MyBase.Rows(index), _IVA_045Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone produces a new table with new column objects, so InitVars rebinds the
        ''' copied column fields to them; otherwise the clone's accessors would read columns of this
        ''' table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_045DataTable = CType(MyBase.Clone, _IVA_045DataTable)

            cln.InitVars()

            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row that carries the column defaults and the next auto-increment
        ''' value. It is not in the table until Add_IVA_045Row is called.
        ''' </summary>
        Public Function New_IVA_045Row() As _IVA_045Row
            Return CType(MyBase.NewRow, _IVA_045Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, rather than marking it Deleted
        ''' the way DataRow.Delete does.
        ''' </summary>
        Public Sub Remove_IVA_045Row(ByVal row As _IVA_045Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks MaxLength, non-null columns and the primary key, and throws if any is
        ''' violated; for example, a row whose Sys_NumDic was never set is rejected.
        ''' </summary>
        Public Sub Add_IVA_045Row(ByVal row As _IVA_045Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying Rows collection, so each item is a DataRow that can be cast to
        ''' _IVA_045Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, so NewRow, loads and merges all produce
        ''' _IVA_045Row objects.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_045Row(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable which row type to use when it allocates row arrays, matching
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_045Row)
        End Function

        ''' <summary>
        ''' Looks a row up through the primary key. The values must follow the constraint's column
        ''' order: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. It
        ''' returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _IVA_045Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _IVA_045Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row for IVA_045. Each property reads or writes one cell through the base class's
    ''' GetField... and SetField helpers, passing the cell value and the column name. The four Short
    ''' properties accept only values from a fixed list.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _IVA_045Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning table cached at construction, so each property can reach its column field without
        ''' casting Me.Table every time.
        ''' </summary>
        Private dtIVA_045 As _IVA_045DataTable

        ''' <summary>
        ''' Rows are created only through NewRowFromBuilder, so Me.Table is always an
        ''' _IVA_045DataTable here and the cast succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_045 = CType(Me.Table, _IVA_045DataTable)
        End Sub

        ''' <summary>
        ''' Pattern shared by every property below: the getter passes the current cell value and the
        ''' column name to a base-class reader for the type, and the setter passes the current
        ''' value, the new value and the column name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_045.FLAGColumn), Me.dtIVA_045.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.FLAGColumn), Value, Me.dtIVA_045.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_045.DatVarColumn), Me.dtIVA_045.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.DatVarColumn), Value, Me.dtIVA_045.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_045.OraVarColumn), Me.dtIVA_045.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.OraVarColumn), Value, Me.dtIVA_045.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_045.FlagEditColumn), Me.dtIVA_045.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.FlagEditColumn), Value, Me.dtIVA_045.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_045.ChiavePadreDicColumn), Me.dtIVA_045.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.ChiavePadreDicColumn), Value, Me.dtIVA_045.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_045.ChiavePadreCustomColumn), Me.dtIVA_045.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.ChiavePadreCustomColumn), Value, Me.dtIVA_045.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_045.ChiaveCustomColumn), Me.dtIVA_045.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.ChiaveCustomColumn), Value, Me.dtIVA_045.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ParIva() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_045.ParIvaColumn), Me.dtIVA_045.ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.ParIvaColumn), Value, Me.dtIVA_045.ParIvaColumn.ColumnName)
            End Set
        End Property

        Public Property OpStra() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_045.OpStraColumn), Me.dtIVA_045.OpStraColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.OpStraColumn), Value, Me.dtIVA_045.OpStraColumn.ColumnName)
            End Set
        End Property

        Public Property UltimoMese() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_045.UltimoMeseColumn), Me.dtIVA_045.UltimoMeseColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.UltimoMeseColumn), Value, Me.dtIVA_045.UltimoMeseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter reads through GetFieldShort. The setter stores a value only when its text
        ''' appears in the list 0|1|2|3|4; otherwise it shows a message box and leaves the cell
        ''' unchanged, without raising an error.
        ''' </summary>
        Public Property SocNoOp() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_045.SocNoOpColumn), Me.dtIVA_045.SocNoOpColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' InStr searches for the value's text inside the list. For 3, "3" is found at
                ' position 7 and the value is stored. For 5 InStr returns 0, and for 12 the text
                ' "12" does not occur in the list, so both are rejected.
                If Not InStr("0|1|2|3|4", Value.ToString()) > 0 Then
                    MsgBox("Il valore " + Value.ToString() + " non e' un valore ammesso nel combo associato alla colonna SocNoOp della tabella IVA_045")
                Else
                    MyBase.SetField(MyBase.Item(Me.dtIVA_045.SocNoOpColumn), Value, Me.dtIVA_045.SocNoOpColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False as the last argument of GetFieldlong; the
        ''' overload below lets the caller choose that flag. The same pairing applies to EccCredito,
        ''' ImpCreComp, ImpRimbAnnua and ImpostaOpDicui.
        ''' </summary>
        Public Property ImpRimbInfra() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_045.ImpRimbInfraColumn), Me.dtIVA_045.ImpRimbInfraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.ImpRimbInfraColumn), Value, Me.dtIVA_045.ImpRimbInfraColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards the caller's bolNegative to GetFieldlong. Writes still
        ''' go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property ImpRimbInfra(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_045.ImpRimbInfraColumn), Me.dtIVA_045.ImpRimbInfraColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccCredito() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_045.EccCreditoColumn), Me.dtIVA_045.EccCreditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.EccCreditoColumn), Value, Me.dtIVA_045.EccCreditoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccCredito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_045.EccCreditoColumn), Me.dtIVA_045.EccCreditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpCreComp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_045.ImpCreCompColumn), Me.dtIVA_045.ImpCreCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.ImpCreCompColumn), Value, Me.dtIVA_045.ImpCreCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCreComp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_045.ImpCreCompColumn), Me.dtIVA_045.ImpCreCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same allowed list as SocNoOp, 0 to 4. Any other value, including negatives such as -1
        ''' whose text "-1" is not in the list, only shows the message box.
        ''' </summary>
        Public Property EsoneroGara() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_045.EsoneroGaraColumn), Me.dtIVA_045.EsoneroGaraColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not InStr("0|1|2|3|4", Value.ToString()) > 0 Then
                    MsgBox("Il valore " + Value.ToString() + " non e' un valore ammesso nel combo associato alla colonna EsoneroGara della tabella IVA_045")
                Else
                    MyBase.SetField(MyBase.Item(Me.dtIVA_045.EsoneroGaraColumn), Value, Me.dtIVA_045.EsoneroGaraColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Accepts the single digits 0 to 7. A rejected value shows a message box and leaves the
        ''' cell as it was.
        ''' </summary>
        Public Property CausaleAnnua() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_045.CausaleAnnuaColumn), Me.dtIVA_045.CausaleAnnuaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' For 7, "7" is at position 15 of "0|1|2|3|4|5|6|7" and the value is stored. For
                ' 8, InStr returns 0 and the message box is shown instead.
                If Not InStr("0|1|2|3|4|5|6|7", Value.ToString()) > 0 Then
                    MsgBox("Il valore " + Value.ToString() + " non e' un valore ammesso nel combo associato alla colonna CausaleAnnua della tabella IVA_045")
                Else
                    MyBase.SetField(MyBase.Item(Me.dtIVA_045.CausaleAnnuaColumn), Value, Me.dtIVA_045.CausaleAnnuaColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property ImpRimbAnnua() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_045.ImpRimbAnnuaColumn), Me.dtIVA_045.ImpRimbAnnuaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.ImpRimbAnnuaColumn), Value, Me.dtIVA_045.ImpRimbAnnuaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpRimbAnnua(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_045.ImpRimbAnnuaColumn), Me.dtIVA_045.ImpRimbAnnuaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accepts the single digits 0 to 8, the widest list among the Short properties.
        ''' </summary>
        Public Property Erogazioni() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_045.ErogazioniColumn), Me.dtIVA_045.ErogazioniColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' For 9, InStr finds no "9" in the list and returns 0, so the value is rejected.
                ' For 0, the match at position 1 lets it be stored.
                If Not InStr("0|1|2|3|4|5|6|7|8", Value.ToString()) > 0 Then
                    MsgBox("Il valore " + Value.ToString() + " non e' un valore ammesso nel combo associato alla colonna Erogazioni della tabella IVA_045")
                Else
                    MyBase.SetField(MyBase.Item(Me.dtIVA_045.ErogazioniColumn), Value, Me.dtIVA_045.ErogazioniColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property ImpostaOpDicui() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_045.ImpostaOpDicuiColumn), Me.dtIVA_045.ImpostaOpDicuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.ImpostaOpDicuiColumn), Value, Me.dtIVA_045.ImpostaOpDicuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpostaOpDicui(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_045.ImpostaOpDicuiColumn), Me.dtIVA_045.ImpostaOpDicuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IntDati() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_045.IntDatiColumn), Me.dtIVA_045.IntDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.IntDatiColumn), Value, Me.dtIVA_045.IntDatiColumn.ColumnName)
            End Set
        End Property

        Public Property AgevPart() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_045.AgevPartColumn), Me.dtIVA_045.AgevPartColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.AgevPartColumn), Value, Me.dtIVA_045.AgevPartColumn.ColumnName)
            End Set
        End Property

        Public Property PresGar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_045.PresGarColumn), Me.dtIVA_045.PresGarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.PresGarColumn), Value, Me.dtIVA_045.PresGarColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_045.Sys_NumArcColumn), Me.dtIVA_045.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.Sys_NumArcColumn), Value, Me.dtIVA_045.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing this overrides the auto-increment value. Because the column is part of the
        ''' primary key, a value that duplicates another row's key makes the add or the edit throw
        ''' while constraints are enforced.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dtIVA_045.Sys_IdentityColumn), Me.dtIVA_045.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.Sys_IdentityColumn), Value, Me.dtIVA_045.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added, since the column allows no nulls and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dtIVA_045.Sys_NumDicColumn), Me.dtIVA_045.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(Me.dtIVA_045.Sys_NumDicColumn), Value, Me.dtIVA_045.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
