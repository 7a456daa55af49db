' Defines a strongly typed ADO.NET DataSet that holds one table, IVA_070, with a fixed list of
' columns, plus a typed table class and a typed row class for it. A new dataset builds its schema
' in code. A deserialized dataset rebuilds the schema from a stored XML schema string, then loads
' its rows. The table class creates and caches its DataColumn objects, makes ChiavePadre the
' unique primary key and produces rows of the typed row class. Each row reads and writes its
' fields through DataRowBase helpers, looking the column up through the cached table. Several
' Int16 setters reject values outside a small allowed set by showing a message box instead of
' storing them.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's code. Serializable works together
''' with the protected constructor below, which rebuilds the dataset from a SerializationInfo.
''' </summary>
<DebuggerStepThrough()> _
<Serializable()> _
Public Class dsIVA_070
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table inside Me.Tables. The _IVA_070 property returns it.
    ''' InitClass or InitVars must set it again whenever the Tables collection is rebuilt, otherwise
    ''' the property keeps pointing at a stale table or at Nothing.
    ''' </summary>
    Private dtIVA_070 As _IVA_070DataTable

    ''' <summary>
    ''' A normal construction builds the whole schema from code: one IVA_070 table with all its
    ''' columns and its primary key.
    ''' </summary>
    Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor, called by the .NET serialization runtime. Since
    ''' ShouldSerializeTables and ShouldSerializeRelations return False, the schema travels as a
    ''' single "XmlSchema" string, and this constructor must rebuild the tables from it before any
    ''' row data can be loaded.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The value is Nothing when the stream stored no schema. The Else branch below then falls
        ' back to the schema built in code.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New System.Data.DataSet()
            ' The schema is parsed into a temporary plain DataSet, so the table definitions can be
            ' inspected and re-created as typed tables before anything reaches this instance.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is created only by name, through the constructor that skips
            ' InitClass, so at this point it has no columns. The Merge below copies the column
            ' definitions into it. If the schema has no IVA_070 table, nothing is added and
            ' dtIVA_070 ends up Nothing after InitVars.
            If Not (ds.Tables("IVA_070") Is Nothing) Then Me.Tables.Add(New _IVA_070DataTable(ds.Tables("IVA_070")))
            ' The dataset name and the constraint setting are copied from the stored schema, so
            ' the rebuilt dataset keeps the values it was serialized with rather than the defaults
            ' from InitClass.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes the merge add every column, constraint and table that
            ' the target lacks, so the empty typed table gains its schema here. The False argument
            ' means no existing changes are preserved, because there is nothing in this instance
            ' yet to preserve.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after the Merge: only now do the columns exist, so the cached table field
            ' and the column fields can be bound to them by name.
            InitVars()
        Else
            ' When no schema string was stored, the default schema from code is used. The row data
            ' is still read by the call below.
            InitClass()
        End If
        ' Loads the serialized row data into the tables that now exist. If it ran earlier, the
        ' data would have no matching schema to land in.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Binds the cached table field to whatever table named "IVA_070" is currently in Tables, then
    ''' lets that table bind its column fields. Called after deserialization and after Clone, when
    ''' the tables were created without going through InitClass.
    ''' </summary>
    Friend Sub InitVars()
        dtIVA_070 = CType(Me.Tables("IVA_070"), _IVA_070DataTable)
        ' The table may be absent, for example when a deserialized schema lacked it. The guard
        ' avoids a NullReferenceException and leaves dtIVA_070 as Nothing.
        If Not (dtIVA_070 Is Nothing) Then dtIVA_070.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the default schema. The table's own constructor creates the columns and the primary
    ''' key constraint, so adding it to Tables is all that is needed here.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "dsIVA_070"
        ' With constraints enforced, adding a row whose ChiavePadre duplicates an existing one
        ' fails immediately with a ConstraintException, instead of the duplicate being accepted.
        Me.EnforceConstraints = True
        dtIVA_070 = New _IVA_070DataTable()
        Me.Tables.Add(dtIVA_070)

    End Sub

    ''' <summary>
    ''' Returning False keeps the default DataSet serialization from writing the tables as separate
    ''' entries. The schema then travels only as the XmlSchema string that the deserialization
    ''' constructor reads back.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as ShouldSerializeTables: relations are not serialized separately. This
    ''' dataset defines no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table in Tables whose runtime type is exactly objtype, cast to
    ''' DataTableBase, or Nothing when no table matches. For example, GetType(_IVA_070DataTable)
    ''' returns the IVA_070 table when it is present.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim objTabella As System.Data.DataTable
        For Each objTabella In Me.Tables
            ' Object.Equals on Type objects tests exact type identity. A table whose type derives
            ' from objtype does not match, and neither does a base type passed in place of the
            ' concrete one.
            If Object.Equals(objTabella.GetType(), objtype) Then
                Return CType(objTabella, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a lookup in Tables. It is Nothing until InitClass or InitVars
    ''' has run, and also when the table is absent.
    ''' </summary>
    Public ReadOnly Property _IVA_070() As _IVA_070DataTable
        Get
            Return dtIVA_070
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type but not the rows. InitVars
    ''' then rebinds the clone's cached table and column fields to the clone's own tables.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As dsIVA_070 = CType(MyBase.Clone, dsIVA_070)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed DataTable for IVA_070. It owns one DataColumn field per column, exposes each through a
    ''' read-only property that the row class relies on, and also works as an IEnumerable over its
    ''' rows, so For Each can walk the table directly.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_070DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are filled in one of two ways: InitClass creates the columns, or InitVars
        ''' looks them up by name in an existing schema. Each row property reads its column through
        ''' these fields, so a field left as Nothing breaks the matching row property.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcFiller01 As DataColumn
        Private dcFiller02 As DataColumn
        Private dcFiller03 As DataColumn
        Private dcFiller04 As DataColumn
        Private dcFiller05 As DataColumn
        Private dcCodCaf As DataColumn
        Private dcGestAnagra As DataColumn
        Private dcNoChiusa As DataColumn
        Private dcVisErrori As DataColumn
        Private dcFiller06 As DataColumn
        Private dcGestF24 As DataColumn
        Private dcFiller07 As DataColumn
        Private dcFiller08 As DataColumn
        Private dcFiller09 As DataColumn
        Private dcSceltaAccesso As DataColumn
        Private dcCollegaConta As DataColumn
        Private dcGestNote As DataColumn
        Private dcCheckConversione As DataColumn
        Private dcFiller10 As DataColumn
        Private dcTrasfAutoF24 As DataColumn
        Private dcFiller11 As DataColumn
        Private dcFiller12 As DataColumn
        Private dcNomeFileSaldo As DataColumn
        Private dcDescrizioneSaldo As DataColumn
        Private dcFiller13 As DataColumn
        Private dcFiller14 As DataColumn
        Private dcNomeFileCirc As DataColumn
        Private dcDescrizioneCirc As DataColumn
        Private dcVerificaComp As DataColumn
        Private dcTrasfSocieta As DataColumn
        Private dcNomeFileVers As DataColumn
        Private dcDescrizioneVers As DataColumn
        Private dcF24SoloVers As DataColumn
        Private dcFiltroMessaggi As DataColumn
        Private dcPrefissoTok As DataColumn
        Private dcPercorsoCSVZoom As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' The standard path, used by the parameterless dataset constructor. The table is named
        ''' "IVA_070" and creates all its columns and its key through InitClass. It then sets the
        ''' DataTableBase properties that are assigned identically in the other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_070")

            InitClass()
            ' These DataTableBase properties carry fixed literal values. Both constructors assign
            ' the same values, so a table created either way carries the same settings.
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' The deserialization path. Only the name of the given table is copied, not its columns,
        ''' and InitClass is not called. The columns arrive later through the DataSet Merge, and
        ''' InitVars must run after that to bind the column fields.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Each lookup is by exact column name. DataColumnCollection returns Nothing for a name the
        ''' schema lacks, so the matching field and row property become unusable instead of an
        ''' exception being raised here.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcFiller01 = MyBase.Columns("Filler01")
            dcFiller02 = MyBase.Columns("Filler02")
            dcFiller03 = MyBase.Columns("Filler03")
            dcFiller04 = MyBase.Columns("Filler04")
            dcFiller05 = MyBase.Columns("Filler05")
            dcCodCaf = MyBase.Columns("CodCaf")
            dcGestAnagra = MyBase.Columns("GestAnagra")
            dcNoChiusa = MyBase.Columns("NoChiusa")
            dcVisErrori = MyBase.Columns("VisErrori")
            dcFiller06 = MyBase.Columns("Filler06")
            dcGestF24 = MyBase.Columns("GestF24")
            dcFiller07 = MyBase.Columns("Filler07")
            dcFiller08 = MyBase.Columns("Filler08")
            dcFiller09 = MyBase.Columns("Filler09")
            dcSceltaAccesso = MyBase.Columns("SceltaAccesso")
            dcCollegaConta = MyBase.Columns("CollegaConta")
            dcGestNote = MyBase.Columns("GestNote")
            dcCheckConversione = MyBase.Columns("CheckConversione")
            dcFiller10 = MyBase.Columns("Filler10")
            dcTrasfAutoF24 = MyBase.Columns("TrasfAutoF24")
            dcFiller11 = MyBase.Columns("Filler11")
            dcFiller12 = MyBase.Columns("Filler12")
            dcNomeFileSaldo = MyBase.Columns("NomeFileSaldo")
            dcDescrizioneSaldo = MyBase.Columns("DescrizioneSaldo")
            dcFiller13 = MyBase.Columns("Filler13")
            dcFiller14 = MyBase.Columns("Filler14")
            dcNomeFileCirc = MyBase.Columns("NomeFileCirc")
            dcDescrizioneCirc = MyBase.Columns("DescrizioneCirc")
            dcVerificaComp = MyBase.Columns("VerificaComp")
            dcTrasfSocieta = MyBase.Columns("TrasfSocieta")
            dcNomeFileVers = MyBase.Columns("NomeFileVers")
            dcDescrizioneVers = MyBase.Columns("DescrizioneVers")
            dcF24SoloVers = MyBase.Columns("F24SoloVers")
            dcFiltroMessaggi = MyBase.Columns("FiltroMessaggi")
            dcPrefissoTok = MyBase.Columns("PrefissoTok")
            dcPercorsoCSVZoom = MyBase.Columns("PercorsoCSVZoom")
            dcSys_Identity = MyBase.Columns("Sys_Identity")

        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order: strings with a MaxLength, Int16 flag columns, and
        ''' a final Int32 identity column. It then makes ChiavePadre the unique primary key. Each
        ''' column uses MappingType.Element, so in XML it is written as a child element of the row.
        ''' </summary>
        Private Sub InitClass()

            ' MaxLength on a String column is enforced by ADO.NET when a value is set. FLAG
            ' accepts a single character, so assigning "AB" throws an ArgumentException instead of
            ' truncating the value.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar takes at most 6 characters and OraVar at most 4. Both are plain strings, so
            ' ADO.NET checks nothing about their format beyond the length.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 3
            ' The column is tagged with a "PK"=True extended property. This is only metadata for
            ' code that reads ExtendedProperties. The actual key is the UniqueConstraint added at
            ' the end of InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcFiller01 = New DataColumn("Filler01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller01.MaxLength = 8
            MyBase.Columns.Add(dcFiller01)
            dcFiller02 = New DataColumn("Filler02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller02.MaxLength = 5
            MyBase.Columns.Add(dcFiller02)
            dcFiller03 = New DataColumn("Filler03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller03.MaxLength = 5
            MyBase.Columns.Add(dcFiller03)
            dcFiller04 = New DataColumn("Filler04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller04.MaxLength = 28
            MyBase.Columns.Add(dcFiller04)
            dcFiller05 = New DataColumn("Filler05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller05.MaxLength = 3
            MyBase.Columns.Add(dcFiller05)
            dcCodCaf = New DataColumn("CodCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCaf.MaxLength = 3
            MyBase.Columns.Add(dcCodCaf)
            ' Int16 columns have no MaxLength. Their allowed values are enforced only by some of
            ' the row setters, through the pipe-string checks, and not by the column itself.
            dcGestAnagra = New DataColumn("GestAnagra", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGestAnagra)
            dcNoChiusa = New DataColumn("NoChiusa", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNoChiusa)
            dcVisErrori = New DataColumn("VisErrori", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVisErrori)
            dcFiller06 = New DataColumn("Filler06", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller06)
            dcGestF24 = New DataColumn("GestF24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGestF24)
            dcFiller07 = New DataColumn("Filler07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller07.MaxLength = 2
            MyBase.Columns.Add(dcFiller07)
            dcFiller08 = New DataColumn("Filler08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller08.MaxLength = 2
            MyBase.Columns.Add(dcFiller08)
            dcFiller09 = New DataColumn("Filler09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller09.MaxLength = 2
            MyBase.Columns.Add(dcFiller09)
            dcSceltaAccesso = New DataColumn("SceltaAccesso", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSceltaAccesso)
            dcCollegaConta = New DataColumn("CollegaConta", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCollegaConta)
            dcGestNote = New DataColumn("GestNote", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGestNote)
            dcCheckConversione = New DataColumn("CheckConversione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCheckConversione)
            dcFiller10 = New DataColumn("Filler10", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller10)
            dcTrasfAutoF24 = New DataColumn("TrasfAutoF24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTrasfAutoF24)
            dcFiller11 = New DataColumn("Filler11", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller11.MaxLength = 6
            MyBase.Columns.Add(dcFiller11)
            dcFiller12 = New DataColumn("Filler12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller12.MaxLength = 6
            MyBase.Columns.Add(dcFiller12)
            dcNomeFileSaldo = New DataColumn("NomeFileSaldo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNomeFileSaldo.MaxLength = 50
            MyBase.Columns.Add(dcNomeFileSaldo)
            dcDescrizioneSaldo = New DataColumn("DescrizioneSaldo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescrizioneSaldo.MaxLength = 50
            MyBase.Columns.Add(dcDescrizioneSaldo)
            dcFiller13 = New DataColumn("Filler13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller13.MaxLength = 50
            MyBase.Columns.Add(dcFiller13)
            dcFiller14 = New DataColumn("Filler14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller14.MaxLength = 50
            MyBase.Columns.Add(dcFiller14)
            dcNomeFileCirc = New DataColumn("NomeFileCirc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNomeFileCirc.MaxLength = 50
            MyBase.Columns.Add(dcNomeFileCirc)
            dcDescrizioneCirc = New DataColumn("DescrizioneCirc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescrizioneCirc.MaxLength = 50
            MyBase.Columns.Add(dcDescrizioneCirc)
            dcVerificaComp = New DataColumn("VerificaComp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVerificaComp)
            dcTrasfSocieta = New DataColumn("TrasfSocieta", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTrasfSocieta)
            dcNomeFileVers = New DataColumn("NomeFileVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNomeFileVers.MaxLength = 50
            MyBase.Columns.Add(dcNomeFileVers)
            dcDescrizioneVers = New DataColumn("DescrizioneVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescrizioneVers.MaxLength = 50
            MyBase.Columns.Add(dcDescrizioneVers)
            dcF24SoloVers = New DataColumn("F24SoloVers", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF24SoloVers)
            dcFiltroMessaggi = New DataColumn("FiltroMessaggi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiltroMessaggi)
            dcPrefissoTok = New DataColumn("PrefissoTok", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPrefissoTok.MaxLength = 3
            MyBase.Columns.Add(dcPrefissoTok)
            dcPercorsoCSVZoom = New DataColumn("PercorsoCSVZoom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The widest string column, at 160 characters. Longer values are rejected on
            ' assignment, the same as for the other string columns.
            dcPercorsoCSVZoom.MaxLength = 160
            MyBase.Columns.Add(dcPercorsoCSVZoom)
            ' Identity column, always the last one. AllowDBNull False is satisfied automatically
            ' because AutoIncrement supplies a value to each new row.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, the first row created gets 1, the next 2, then 3, counting
            ' rows created by NewRow and not only rows added to the table.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' The True argument makes this constraint the table's primary key on ChiavePadre.
            ' Adding a second row with the same ChiavePadre then fails, and Rows.Find in FindByKey
            ' can search by this column. The constraint is created only here in InitClass.
            MyBase.Constraints.Add(New UniqueConstraint("UqcIVA_070", New System.Data.DataColumn() {dcChiavePadre}, True))
        End Sub

        ''' <summary>
        ''' Each ...Column property returns its cached field unchanged. The row class reads its
        ''' column through these properties, so they must stay in step with the field names and with
        ''' InitVars.
        ''' </summary>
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

        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return dcFiller01
            End Get
        End Property

        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return dcFiller02
            End Get
        End Property

        Public ReadOnly Property Filler03Column() As DataColumn
            Get
                Return dcFiller03
            End Get
        End Property

        Public ReadOnly Property Filler04Column() As DataColumn
            Get
                Return dcFiller04
            End Get
        End Property

        Public ReadOnly Property Filler05Column() As DataColumn
            Get
                Return dcFiller05
            End Get
        End Property

        Public ReadOnly Property CodCafColumn() As DataColumn
            Get
                Return dcCodCaf
            End Get
        End Property

        Public ReadOnly Property GestAnagraColumn() As DataColumn
            Get
                Return dcGestAnagra
            End Get
        End Property

        Public ReadOnly Property NoChiusaColumn() As DataColumn
            Get
                Return dcNoChiusa
            End Get
        End Property

        Public ReadOnly Property VisErroriColumn() As DataColumn
            Get
                Return dcVisErrori
            End Get
        End Property

        Public ReadOnly Property Filler06Column() As DataColumn
            Get
                Return dcFiller06
            End Get
        End Property

        Public ReadOnly Property GestF24Column() As DataColumn
            Get
                Return dcGestF24
            End Get
        End Property

        Public ReadOnly Property Filler07Column() As DataColumn
            Get
                Return dcFiller07
            End Get
        End Property

        Public ReadOnly Property Filler08Column() As DataColumn
            Get
                Return dcFiller08
            End Get
        End Property

        Public ReadOnly Property Filler09Column() As DataColumn
            Get
                Return dcFiller09
            End Get
        End Property

        Public ReadOnly Property SceltaAccessoColumn() As DataColumn
            Get
                Return dcSceltaAccesso
            End Get
        End Property

        Public ReadOnly Property CollegaContaColumn() As DataColumn
            Get
                Return dcCollegaConta
            End Get
        End Property

        Public ReadOnly Property GestNoteColumn() As DataColumn
            Get
                Return dcGestNote
            End Get
        End Property

        Public ReadOnly Property CheckConversioneColumn() As DataColumn
            Get
                Return dcCheckConversione
            End Get
        End Property

        Public ReadOnly Property Filler10Column() As DataColumn
            Get
                Return dcFiller10
            End Get
        End Property

        Public ReadOnly Property TrasfAutoF24Column() As DataColumn
            Get
                Return dcTrasfAutoF24
            End Get
        End Property

        Public ReadOnly Property Filler11Column() As DataColumn
            Get
                Return dcFiller11
            End Get
        End Property

        Public ReadOnly Property Filler12Column() As DataColumn
            Get
                Return dcFiller12
            End Get
        End Property

        Public ReadOnly Property NomeFileSaldoColumn() As DataColumn
            Get
                Return dcNomeFileSaldo
            End Get
        End Property

        Public ReadOnly Property DescrizioneSaldoColumn() As DataColumn
            Get
                Return dcDescrizioneSaldo
            End Get
        End Property

        Public ReadOnly Property Filler13Column() As DataColumn
            Get
                Return dcFiller13
            End Get
        End Property

        Public ReadOnly Property Filler14Column() As DataColumn
            Get
                Return dcFiller14
            End Get
        End Property

        Public ReadOnly Property NomeFileCircColumn() As DataColumn
            Get
                Return dcNomeFileCirc
            End Get
        End Property

        Public ReadOnly Property DescrizioneCircColumn() As DataColumn
            Get
                Return dcDescrizioneCirc
            End Get
        End Property

        Public ReadOnly Property VerificaCompColumn() As DataColumn
            Get
                Return dcVerificaComp
            End Get
        End Property

        Public ReadOnly Property TrasfSocietaColumn() As DataColumn
            Get
                Return dcTrasfSocieta
            End Get
        End Property

        Public ReadOnly Property NomeFileVersColumn() As DataColumn
            Get
                Return dcNomeFileVers
            End Get
        End Property

        Public ReadOnly Property DescrizioneVersColumn() As DataColumn
            Get
                Return dcDescrizioneVers
            End Get
        End Property

        Public ReadOnly Property F24SoloVersColumn() As DataColumn
            Get
                Return dcF24SoloVers
            End Get
        End Property

        Public ReadOnly Property FiltroMessaggiColumn() As DataColumn
            Get
                Return dcFiltroMessaggi
            End Get
        End Property

        Public ReadOnly Property PrefissoTokColumn() As DataColumn
            Get
                Return dcPrefissoTok
            End Get
        End Property

        Public ReadOnly Property PercorsoCSVZoomColumn() As DataColumn
            Get
                Return dcPercorsoCSVZoom
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not been accepted yet.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position and casts the row to the typed row class. The cast succeeds
        ''' because NewRowFromBuilder creates every row as _IVA_070Row. An index outside 0 to
        ''' Count-1 throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_070Row
            Get
                Return CType(MyBase.Rows(index), _IVA_070Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the schema into a new instance of this type, without rows.
        ''' InitVars then points the clone's column fields at the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _IVA_070DataTable = CType(MyBase.Clone(), _IVA_070DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds a detached row through NewRowFromBuilder, so the cast always succeeds. The
        ''' row gets its Sys_Identity value right away but stays outside the table until it is
        ''' passed to Add_IVA_070Row.
        ''' </summary>
        Public Function New_IVA_070Row() As _IVA_070Row
            Return CType(Me.NewRow(), _IVA_070Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row from the collection entirely, instead of marking it Deleted as
        ''' DataRow.Delete would, so the removal leaves no pending change to save.
        ''' </summary>
        Public Sub Remove_IVA_070Row(ByVal row As _IVA_070Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding the row checks the table's constraints. A duplicate or missing ChiavePadre, or a
        ''' string longer than its column's MaxLength, makes the add fail and leaves the row
        ''' detached.
        ''' </summary>
        Public Sub Add_IVA_070Row(ByVal row As _IVA_070Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table directly. The items are the DataRow objects in Rows,
        ''' which are of type _IVA_070Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The hook that DataTable uses for every new row, whether it comes from NewRow, a load or
        ''' a merge. This is what makes every row in this table an _IVA_070Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _IVA_070Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row class this table produces. It must match the class created in
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_070Row)
        End Function

        ''' <summary>
        ''' Searches by the primary key built in InitClass. It returns the matching row, or Nothing
        ''' when no row has that ChiavePadre, for example FindByKey("ZZZ") on a table without such a
        ''' row.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String) As _IVA_070Row
            Return CType(Rows.Find(New Object() {ChiavePadre}), _IVA_070Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row for IVA_070. Each property delegates to the typed getter and SetField helpers of
    ''' DataRowBase, passing the column object and its name. Several Int16 setters first check the
    ''' value against a fixed list.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_070Row
        Inherits DataRowBase

        ''' <summary>
        ''' The row's own typed table, cached once in the constructor, so that each property can
        ''' reach its column without casting again.
        ''' </summary>
        Private dtIVA_070 As _IVA_070DataTable

        ''' <summary>
        ''' The DataRowBuilder is supplied by NewRowFromBuilder. MyBase.Table is already set once
        ''' the base constructor returns, so the cast here finds the owning typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            dtIVA_070 = CType(MyBase.Table, _IVA_070DataTable)
        End Sub

        ''' <summary>
        ''' Getters use the typed read helper that matches the column type, such as GetFieldString,
        ''' GetFieldShort or GetFieldInt. Setters always go through SetField with both the column
        ''' and its name.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.FLAGColumn, dtIVA_070.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.FLAGColumn, Value, dtIVA_070.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.DatVarColumn, dtIVA_070.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.DatVarColumn, Value, dtIVA_070.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.OraVarColumn, dtIVA_070.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.OraVarColumn, Value, dtIVA_070.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.FlagEditColumn, dtIVA_070.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.FlagEditColumn, Value, dtIVA_070.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the key column. Giving a row that is already in the table the ChiavePadre of
        ''' another row fails because of the unique primary key constraint.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.ChiavePadreColumn, dtIVA_070.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.ChiavePadreColumn, Value, dtIVA_070.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property Filler01() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.Filler01Column, dtIVA_070.Filler01Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.Filler01Column, Value, dtIVA_070.Filler01Column.ColumnName)
            End Set
        End Property

        Public Property Filler02() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.Filler02Column, dtIVA_070.Filler02Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.Filler02Column, Value, dtIVA_070.Filler02Column.ColumnName)
            End Set
        End Property

        Public Property Filler03() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.Filler03Column, dtIVA_070.Filler03Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.Filler03Column, Value, dtIVA_070.Filler03Column.ColumnName)
            End Set
        End Property

        Public Property Filler04() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.Filler04Column, dtIVA_070.Filler04Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.Filler04Column, Value, dtIVA_070.Filler04Column.ColumnName)
            End Set
        End Property

        Public Property Filler05() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.Filler05Column, dtIVA_070.Filler05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.Filler05Column, Value, dtIVA_070.Filler05Column.ColumnName)
            End Set
        End Property

        Public Property CodCaf() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.CodCafColumn, dtIVA_070.CodCafColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.CodCafColumn, Value, dtIVA_070.CodCafColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the plain Int16 properties such as VisErrori, this setter accepts only some
        ''' values before storing.
        ''' </summary>
        Public Property GestAnagra() As System.Int16
            Get
                Return MyBase.GetFieldShort(dtIVA_070.GestAnagraColumn, dtIVA_070.GestAnagraColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The check looks for Value.ToString as a substring of "1|2|3". Because an Int16
                ' string cannot contain "|", only 1, 2 and 3 pass. For example, 2 gives "2", which
                ' is found, while 12 gives "12" and -1 gives "-1", neither of which is found.
                If Not "1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna GestAnagra della tabella IVA_070", Value.ToString))
                    ' A rejected value is never stored: the field keeps its old value and no
                    ' exception reaches the caller, so code that sets this property cannot tell
                    ' that the assignment failed.
                    Exit Property
                End If
                MyBase.SetField(dtIVA_070.GestAnagraColumn, Value, dtIVA_070.GestAnagraColumn.ColumnName)
            End Set
        End Property

        Public Property NoChiusa() As System.Int16
            Get
                Return MyBase.GetFieldShort(dtIVA_070.NoChiusaColumn, dtIVA_070.NoChiusaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Only 0 and 1 pass the "0|1" substring test. A value of 10 gives "10", which is
                ' not a substring, so it shows the message and leaves the field unchanged.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna NoChiusa della tabella IVA_070", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(dtIVA_070.NoChiusaColumn, Value, dtIVA_070.NoChiusaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No allowed-value check here: any Int16 value is passed straight to SetField, unlike the
        ''' guarded setters such as NoChiusa.
        ''' </summary>
        Public Property VisErrori() As System.Int16
            Get
                Return MyBase.GetFieldShort(dtIVA_070.VisErroriColumn, dtIVA_070.VisErroriColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(dtIVA_070.VisErroriColumn, Value, dtIVA_070.VisErroriColumn.ColumnName)
            End Set
        End Property

        Public Property Filler06() As System.Int16
            Get
                Return MyBase.GetFieldShort(dtIVA_070.Filler06Column, dtIVA_070.Filler06Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(dtIVA_070.Filler06Column, Value, dtIVA_070.Filler06Column.ColumnName)
            End Set
        End Property

        Public Property GestF24() As System.Int16
            Get
                Return MyBase.GetFieldShort(dtIVA_070.GestF24Column, dtIVA_070.GestF24Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(dtIVA_070.GestF24Column, Value, dtIVA_070.GestF24Column.ColumnName)
            End Set
        End Property

        Public Property Filler07() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.Filler07Column, dtIVA_070.Filler07Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.Filler07Column, Value, dtIVA_070.Filler07Column.ColumnName)
            End Set
        End Property

        Public Property Filler08() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.Filler08Column, dtIVA_070.Filler08Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.Filler08Column, Value, dtIVA_070.Filler08Column.ColumnName)
            End Set
        End Property

        Public Property Filler09() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.Filler09Column, dtIVA_070.Filler09Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.Filler09Column, Value, dtIVA_070.Filler09Column.ColumnName)
            End Set
        End Property

        Public Property SceltaAccesso() As System.Int16
            Get
                Return MyBase.GetFieldShort(dtIVA_070.SceltaAccessoColumn, dtIVA_070.SceltaAccessoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Same 0-or-1 rule as NoChiusa. A rejected value shows the message naming
                ' SceltaAccesso, and the property exits without writing anything.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SceltaAccesso della tabella IVA_070", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(dtIVA_070.SceltaAccessoColumn, Value, dtIVA_070.SceltaAccessoColumn.ColumnName)
            End Set
        End Property

        Public Property CollegaConta() As System.Int16
            Get
                Return MyBase.GetFieldShort(dtIVA_070.CollegaContaColumn, dtIVA_070.CollegaContaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(dtIVA_070.CollegaContaColumn, Value, dtIVA_070.CollegaContaColumn.ColumnName)
            End Set
        End Property

        Public Property GestNote() As System.Int16
            Get
                Return MyBase.GetFieldShort(dtIVA_070.GestNoteColumn, dtIVA_070.GestNoteColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Allows only 0 or 1. Any other value, such as 2, shows the message and keeps the
                ' previous GestNote.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna GestNote della tabella IVA_070", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(dtIVA_070.GestNoteColumn, Value, dtIVA_070.GestNoteColumn.ColumnName)
            End Set
        End Property

        Public Property CheckConversione() As System.Int16
            Get
                Return MyBase.GetFieldShort(dtIVA_070.CheckConversioneColumn, dtIVA_070.CheckConversioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The same 0-or-1 substring check. A value of -1 gives "-1", which is not in
                ' "0|1", so it is rejected without being stored.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CheckConversione della tabella IVA_070", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(dtIVA_070.CheckConversioneColumn, Value, dtIVA_070.CheckConversioneColumn.ColumnName)
            End Set
        End Property

        Public Property Filler10() As System.Int16
            Get
                Return MyBase.GetFieldShort(dtIVA_070.Filler10Column, dtIVA_070.Filler10Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(dtIVA_070.Filler10Column, Value, dtIVA_070.Filler10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored without any allowed-value check, like GestF24 and CollegaConta.
        ''' </summary>
        Public Property TrasfAutoF24() As System.Int16
            Get
                Return MyBase.GetFieldShort(dtIVA_070.TrasfAutoF24Column, dtIVA_070.TrasfAutoF24Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(dtIVA_070.TrasfAutoF24Column, Value, dtIVA_070.TrasfAutoF24Column.ColumnName)
            End Set
        End Property

        Public Property Filler11() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.Filler11Column, dtIVA_070.Filler11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.Filler11Column, Value, dtIVA_070.Filler11Column.ColumnName)
            End Set
        End Property

        Public Property Filler12() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.Filler12Column, dtIVA_070.Filler12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.Filler12Column, Value, dtIVA_070.Filler12Column.ColumnName)
            End Set
        End Property

        Public Property NomeFileSaldo() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.NomeFileSaldoColumn, dtIVA_070.NomeFileSaldoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.NomeFileSaldoColumn, Value, dtIVA_070.NomeFileSaldoColumn.ColumnName)
            End Set
        End Property

        Public Property DescrizioneSaldo() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.DescrizioneSaldoColumn, dtIVA_070.DescrizioneSaldoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.DescrizioneSaldoColumn, Value, dtIVA_070.DescrizioneSaldoColumn.ColumnName)
            End Set
        End Property

        Public Property Filler13() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.Filler13Column, dtIVA_070.Filler13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.Filler13Column, Value, dtIVA_070.Filler13Column.ColumnName)
            End Set
        End Property

        Public Property Filler14() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.Filler14Column, dtIVA_070.Filler14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.Filler14Column, Value, dtIVA_070.Filler14Column.ColumnName)
            End Set
        End Property

        Public Property NomeFileCirc() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.NomeFileCircColumn, dtIVA_070.NomeFileCircColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.NomeFileCircColumn, Value, dtIVA_070.NomeFileCircColumn.ColumnName)
            End Set
        End Property

        Public Property DescrizioneCirc() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.DescrizioneCircColumn, dtIVA_070.DescrizioneCircColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.DescrizioneCircColumn, Value, dtIVA_070.DescrizioneCircColumn.ColumnName)
            End Set
        End Property

        Public Property VerificaComp() As System.Int16
            Get
                Return MyBase.GetFieldShort(dtIVA_070.VerificaCompColumn, dtIVA_070.VerificaCompColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Allows only 0 or 1. When a value is rejected, the message names VerificaComp and
                ' the column is left unchanged.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna VerificaComp della tabella IVA_070", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(dtIVA_070.VerificaCompColumn, Value, dtIVA_070.VerificaCompColumn.ColumnName)
            End Set
        End Property

        Public Property TrasfSocieta() As System.Int16
            Get
                Return MyBase.GetFieldShort(dtIVA_070.TrasfSocietaColumn, dtIVA_070.TrasfSocietaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Allows only 0 or 1, using the same substring test and the same exit without
                ' storing the value.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TrasfSocieta della tabella IVA_070", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(dtIVA_070.TrasfSocietaColumn, Value, dtIVA_070.TrasfSocietaColumn.ColumnName)
            End Set
        End Property

        Public Property NomeFileVers() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.NomeFileVersColumn, dtIVA_070.NomeFileVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.NomeFileVersColumn, Value, dtIVA_070.NomeFileVersColumn.ColumnName)
            End Set
        End Property

        Public Property DescrizioneVers() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.DescrizioneVersColumn, dtIVA_070.DescrizioneVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.DescrizioneVersColumn, Value, dtIVA_070.DescrizioneVersColumn.ColumnName)
            End Set
        End Property

        Public Property F24SoloVers() As System.Int16
            Get
                Return MyBase.GetFieldShort(dtIVA_070.F24SoloVersColumn, dtIVA_070.F24SoloVersColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Allows only 0 or 1. A rejected value, such as 5, is reported in a message box
                ' and not written.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F24SoloVers della tabella IVA_070", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(dtIVA_070.F24SoloVersColumn, Value, dtIVA_070.F24SoloVersColumn.ColumnName)
            End Set
        End Property

        Public Property FiltroMessaggi() As System.Int16
            Get
                Return MyBase.GetFieldShort(dtIVA_070.FiltroMessaggiColumn, dtIVA_070.FiltroMessaggiColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Allows only 0 or 1. Like the other guarded setters, it reports the problem
                ' through MsgBox instead of throwing.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FiltroMessaggi della tabella IVA_070", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(dtIVA_070.FiltroMessaggiColumn, Value, dtIVA_070.FiltroMessaggiColumn.ColumnName)
            End Set
        End Property

        Public Property PrefissoTok() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.PrefissoTokColumn, dtIVA_070.PrefissoTokColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.PrefissoTokColumn, Value, dtIVA_070.PrefissoTokColumn.ColumnName)
            End Set
        End Property

        Public Property PercorsoCSVZoom() As String
            Get
                Return MyBase.GetFieldString(dtIVA_070.PercorsoCSVZoomColumn, dtIVA_070.PercorsoCSVZoomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(dtIVA_070.PercorsoCSVZoomColumn, Value, dtIVA_070.PercorsoCSVZoomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads through GetFieldInt, since this is the only Int32 column. The value is normally
        ''' assigned by AutoIncrement when the row is created.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(dtIVA_070.Sys_IdentityColumn, dtIVA_070.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Setting it by hand overrides the AutoIncrement value. A number assigned this way
                ' is not checked for uniqueness, because only ChiavePadre carries a constraint.
                MyBase.SetField(dtIVA_070.Sys_IdentityColumn, Value, dtIVA_070.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
