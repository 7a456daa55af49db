Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>Typed dataset of tables IVA_001, IVA_088.</summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class dsAnagraficaIva
    Inherits DataSetBase

    Private dtIVA_001 As _IVA_001DataTable
    Private dtIVA_088 As _IVA_088DataTable

    ''' <summary>
    ''' Builds an empty dataset whose two typed tables already have their full column sets and keys,
    ''' because InitClass runs as soon as the base constructor returns. A new instance holds no
    ''' rows. Rows are added through each typed table's New…Row and Add…Row pair, or by merging.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Constructor used by runtime serialization. When the stream carries a schema string, the
    ''' typed tables are rebuilt from that schema instead of from InitClass, so the columns that
    ''' arrive are the sender's, which need not match the layout InitClass defines. When the stream
    ''' has no schema, the compiled layout is used. In both branches the row data is read last, by
    ''' GetSerializationData, into tables that must already be in place.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' The schema arrives as XSD text stored under the key XmlSchema.
        ' SerializationInfo.GetValue throws a SerializationException when the key is absent from
        ' the stream, so the Nothing test below only catches a key whose stored value is null.
        Dim s As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If s IsNot Nothing Then
            ' This scratch dataset is used only to parse the schema. It receives no rows, so
            ' everything taken from it afterwards is structure: table names, columns, the dataset
            ' name and the EnforceConstraints flag.
            Dim ds As New DataSet()
            ' ReadXmlSchema on a plain DataSet creates plain DataTable objects. That is why the
            ' next two lines wrap each one in its typed table class instead of adopting it
            ' directly.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(s)))
            ' Only the table name is taken from the parsed table, because the table-taking
            ' constructor skips InitClass and the typed table starts with no columns. The table
            ' must be added before the Merge below, because Merge matches tables by name. Without
            ' it, MissingSchemaAction.Add would insert a plain DataTable, and the CType in
            ' InitVars would then throw InvalidCastException.
            If ds.Tables("IVA_001") IsNot Nothing Then MyBase.Tables.Add(New _IVA_001DataTable(ds.Tables("IVA_001")))
            ' IVA_088 is wrapped the same way. A schema that lacks either table leaves that table
            ' out, and the matching field stays Nothing after InitVars.
            If ds.Tables("IVA_088") IsNot Nothing Then MyBase.Tables.Add(New _IVA_088DataTable(ds.Tables("IVA_088")))
            ' The dataset name is taken from the sender's schema, so it replaces the fixed name
            ' that InitClass would otherwise assign.
            MyBase.DataSetName = ds.DataSetName
            ' The sender's EnforceConstraints setting is kept. When it arrives as False, duplicate
            ' keys are stored without complaint, and switching it back to True later raises
            ' ConstraintException if any violation remains.
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add adds the parsed tables'
            ' columns to the matching, still column-less typed tables. Because ds holds no rows,
            ' this call moves structure only, never data.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds both cached fields to the typed tables now held in Tables. Until this line
            ' both fields are Nothing on this path, since InitClass never ran here.
            InitVars()
        Else
            ' There is no schema in the stream, so the compiled layout from InitClass is used,
            ' with the fixed name and EnforceConstraints set to True, and the data is loaded into
            ' it.
            InitClass()
        End If
        ' DataSet.GetSerializationData reads the row data from the same SerializationInfo into the
        ' tables prepared above. It has to come after both branches because it fills tables that
        ' must already exist, with their columns and key.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks each typed table up by name and caches it in its field. A name missing from Tables
    ''' yields Nothing, while a table present under that name as a plain DataTable makes CType throw
    ''' InvalidCastException. It is Friend, so code in this assembly can resynchronise the fields
    ''' whenever Tables has been rebuilt, as Clone and the serialization constructor do.
    ''' </summary>
    Friend Sub InitVars()
        dtIVA_001 = CType(MyBase.Tables("IVA_001"), _IVA_001DataTable)
        dtIVA_088 = CType(MyBase.Tables("IVA_088"), _IVA_088DataTable)
    End Sub

    ''' <summary>
    ''' Builds the default layout. It names the dataset, enables constraint checking, and then
    ''' creates each typed table through its parameterless constructor, which adds the columns, the
    ''' unique key and the Impostazioni settings. The tables are added in IVA_001 then IVA_088
    ''' order, which is the order GetTabellaByType and any For Each over Tables see.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName also becomes the root element name when the dataset is written out as XML.
        DataSetName = "dsAnagraficaIva"
        ' With EnforceConstraints True, Rows.Add checks each table's unique key immediately, so a
        ' second row with the same key raises ConstraintException instead of being stored.
        EnforceConstraints = True
        dtIVA_001 = New _IVA_001DataTable
        MyBase.Tables.Add(dtIVA_001)
        dtIVA_088 = New _IVA_088DataTable
        MyBase.Tables.Add(dtIVA_088)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based serialization such as
    ''' designer code generation. The table structure instead comes from InitClass or from the
    ''' XmlSchema string read by the serialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations is kept out the same way. InitClass adds no DataRelation between IVA_001 and
    ''' IVA_088, so the collection is empty: there is no cascade, and no parent or child lookup
    ''' between the two tables.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds a table by its exact runtime type, scanning Tables in order and returning the first
    ''' match or Nothing. For example, GetType(_IVA_088DataTable) returns the second table.
    ''' GetType(DataTableBase) or GetType(DataTable) returns Nothing, because the comparison is type
    ''' equality, not inheritance.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each dt As DataTable In MyBase.Tables
            ' Returning a DataTable where a DataTableBase is declared is an implicit narrowing
            ' that compiles only because Option Strict is Off. It succeeds for both typed tables,
            ' since both derive from DataTableBase.
            If dt.GetType() = objtype Then Return dt
        Next
        ' Reached when no table has exactly that type, which also covers a deserialized dataset
        ' whose schema lacked the requested table.
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed access to IVA_001 goes through the cached field, not a lookup by name, so it reflects
    ''' the last InitClass or InitVars call. Code that replaces the table inside Tables must call
    ''' InitVars afterwards, or this property keeps returning the old instance.
    ''' </summary>
    Public ReadOnly Property _IVA_001() As _IVA_001DataTable
        Get
            Return dtIVA_001
        End Get
    End Property

    ''' <summary>
    ''' The IVA_088 counterpart of the property above. It returns Nothing after a deserialization
    ''' whose schema had no IVA_088 table.
    ''' </summary>
    Public ReadOnly Property _IVA_088() As _IVA_088DataTable
        Get
            Return dtIVA_088
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies structure but no rows, and it builds the copy as an instance of this
    ''' same class, which is why the CType holds. The copy's tables come from each typed table's own
    ''' Clone, so the fields set while the copy was being constructed do not refer to the tables the
    ''' copy ends up holding.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsAnagraficaIva = CType(MyBase.Clone(), dsAnagraficaIva)
        ' Rebinds _IVA_001 and _IVA_088 on the copy. Without this call, the copy's typed
        ' properties would return tables that are not in its Tables collection.
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for IVA_001. The parameterless constructor defines the full column set plus a
    ''' two-column primary key, while the table-taking constructor sets only the name and settings
    ''' and leaves the columns to be merged in. The class enumerates its rows, has NewRowFromBuilder
    ''' produce _IVA_001Row objects, and looks rows up by key. DebuggerStepThrough makes the
    ''' debugger step over its members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_001DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Friend, so outside this assembly the table is obtained from a dsAnagraficaIva rather
        ''' than constructed on its own. DataTable.Clone still reaches this constructor, because it
        ''' may instantiate non-public constructors.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_001")
            InitClass()
            ' Columns and the key are defined first. Impostazioni then applies the settings that
            ' both constructors share.
            Impostazioni()
        End Sub

        ''' <summary>
        ''' Called by the dataset's serialization constructor. It takes the name of a schema-parsed
        ''' table but none of its columns, constraints or rows, so the new table has no columns
        ''' until Merge supplies them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Impostazioni()
        End Sub

        ''' <summary>
        ''' Assigns settings held in properties inherited from DataTableBase. Because both
        ''' constructors call it, a table rebuilt from a serialized schema receives the same values
        ''' as one built through InitClass.
        ''' </summary>
        Private Sub Impostazioni()
            ' The database name here and the YearForDbUnico value on the next line are literals
            ' compiled into the class. The serialization path re-applies them through this method
            ' and does not read them from the stream.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            ' OrdineAggiornamento is 0 for this table and 1 for _IVA_088DataTable. These are the
            ' only two values the dataset assigns to it.
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Adds every column in its ordinal order, then the Sys_Identity counter, then the
        ''' composite key. Ordinals follow the AddColumn order, so inserting a column in the middle
        ''' shifts the ordinal of every column after it. The method runs only from the parameterless
        ''' constructor, on an empty table, so adding the unique constraint cannot meet conflicting
        ''' rows.
        ''' </summary>
        Private Sub InitClass()
            ' KeyDic, at most 4 characters, is the only column here given the PK extended
            ' property. The key added at the end of InitClass nevertheless spans KeyDic and
            ' Sys_NumArc, so code reading the PK marker sees one column while Rows.Find needs two
            ' values.
            AddColumn("KeyDic", GetType(System.String), 4, True)
            ' Sys_NumArc, at most 3 characters, is the second key column. As a member of the
            ' primary key it becomes non-nullable once the constraint is added, so both KeyDic and
            ' Sys_NumArc must be set before Add_IVA_001Row, or Rows.Add throws
            ' NoNullAllowedException.
            AddColumn("Sys_NumArc", GetType(System.String), 3)
            ' AmmStr, Art74b, Artig and the other one-character columns hold strings, not Boolean
            ' values. MaxLength 1 rejects longer input, for example storing two characters raises
            ' ArgumentException, but any single character is accepted.
            AddColumn("AmmStr", GetType(System.String), 1)
            AddColumn("Art74b", GetType(System.String), 1)
            AddColumn("Artig", GetType(System.String), 1)
            ' The Cap… columns all allow 5 characters. The Inc, Inc2 to Inc5 suffix recurs in many
            ' families below: Cap, CodComNas, CodComRes, CodFis, Cognome, ComNas, ComRes, DatNas,
            ' IndRes, Nome, ProNas, ProRes, Sesso, Telefono and TipoSogg. This gives five parallel
            ' sets, each stored in separate columns with no constraint tying the sets together.
            AddColumn("CapFis", GetType(System.String), 5)
            AddColumn("CapFisF", GetType(System.String), 5)
            AddColumn("CapFor", GetType(System.String), 5)
            AddColumn("CapResInc", GetType(System.String), 5)
            AddColumn("CapResInc2", GetType(System.String), 5)
            AddColumn("CapResInc3", GetType(System.String), 5)
            AddColumn("CapResInc4", GetType(System.String), 5)
            AddColumn("CapResInc5", GetType(System.String), 5)
            ' CodCar is Int16 and is added without a length. The -1 default of AddColumn leaves
            ' MaxLength untouched for non-string columns, and the column accepts values from
            ' -32768 to 32767.
            AddColumn("CodCar", GetType(System.Int16))
            ' Every CodCom… column allows 4 characters, so a fifth character raises
            ' ArgumentException when the value is stored in the row.
            AddColumn("CodComFis", GetType(System.String), 4)
            AddColumn("CodComFisF", GetType(System.String), 4)
            AddColumn("CodComFor", GetType(System.String), 4)
            AddColumn("CodComNas", GetType(System.String), 4)
            AddColumn("CodComNasD", GetType(System.String), 4)
            AddColumn("CodComNasInc", GetType(System.String), 4)
            AddColumn("CodComNasInc2", GetType(System.String), 4)
            AddColumn("CodComNasInc3", GetType(System.String), 4)
            AddColumn("CodComNasInc4", GetType(System.String), 4)
            AddColumn("CodComNasInc5", GetType(System.String), 4)
            AddColumn("CodComResInc", GetType(System.String), 4)
            AddColumn("CodComResInc2", GetType(System.String), 4)
            AddColumn("CodComResInc3", GetType(System.String), 4)
            AddColumn("CodComResInc4", GetType(System.String), 4)
            AddColumn("CodComResInc5", GetType(System.String), 4)
            ' CodEst and CodEstD allow 3 characters.
            AddColumn("CodEst", GetType(System.String), 3)
            AddColumn("CodEstD", GetType(System.String), 3)
            ' CodFis, CodFisD and the CodFisInc set allow 16 characters, CodFisSoc only 11, and
            ' KeyCodFis 17. For example, a 16-character value fits CodFis but is rejected by
            ' CodFisSoc.
            AddColumn("CodFis", GetType(System.String), 16)
            AddColumn("CodFisD", GetType(System.String), 16)
            AddColumn("CodFisInc", GetType(System.String), 16)
            AddColumn("CodFisInc2", GetType(System.String), 16)
            AddColumn("CodFisInc3", GetType(System.String), 16)
            AddColumn("CodFisInc4", GetType(System.String), 16)
            AddColumn("CodFisInc5", GetType(System.String), 16)
            AddColumn("CodFisSoc", GetType(System.String), 11)
            ' Widths differ within a family: Cognome and CognomeD allow 24 characters, while the
            ' five CognomeInc columns allow 38. Copying a 30-character CognomeInc value into
            ' Cognome therefore raises ArgumentException.
            AddColumn("Cognome", GetType(System.String), 24)
            AddColumn("CognomeD", GetType(System.String), 24)
            AddColumn("CognomeInc", GetType(System.String), 38)
            AddColumn("CognomeInc2", GetType(System.String), 38)
            AddColumn("CognomeInc3", GetType(System.String), 38)
            AddColumn("CognomeInc4", GetType(System.String), 38)
            AddColumn("CognomeInc5", GetType(System.String), 38)
            ' ComFis, ComFisF, ComFor and the ComNasInc and ComResInc sets allow 28 characters,
            ' but ComNas and ComNasD allow 40. Moving values between these columns needs the same
            ' care with length.
            AddColumn("ComFis", GetType(System.String), 28)
            AddColumn("ComFisF", GetType(System.String), 28)
            AddColumn("ComFor", GetType(System.String), 28)
            AddColumn("ComNas", GetType(System.String), 40)
            AddColumn("ComNasD", GetType(System.String), 40)
            AddColumn("ComNasInc", GetType(System.String), 28)
            AddColumn("ComNasInc2", GetType(System.String), 28)
            AddColumn("ComNasInc3", GetType(System.String), 28)
            AddColumn("ComNasInc4", GetType(System.String), 28)
            AddColumn("ComNasInc5", GetType(System.String), 28)
            AddColumn("ComResInc", GetType(System.String), 28)
            AddColumn("ComResInc2", GetType(System.String), 28)
            AddColumn("ComResInc3", GetType(System.String), 28)
            AddColumn("ComResInc4", GetType(System.String), 28)
            AddColumn("ComResInc5", GetType(System.String), 28)
            ' The Dat… columns, and ImpDal and ImpAl further down, are 8-character strings rather
            ' than a date type. The table checks only their length and accepts any text of up to
            ' eight characters.
            AddColumn("DatFinProc", GetType(System.String), 8)
            AddColumn("DatIniAtt", GetType(System.String), 8)
            AddColumn("DatIniProc", GetType(System.String), 8)
            AddColumn("DatNas", GetType(System.String), 8)
            AddColumn("DatNasD", GetType(System.String), 8)
            AddColumn("DatNasInc", GetType(System.String), 8)
            AddColumn("DatNasInc2", GetType(System.String), 8)
            AddColumn("DatNasInc3", GetType(System.String), 8)
            AddColumn("DatNasInc4", GetType(System.String), 8)
            AddColumn("DatNasInc5", GetType(System.String), 8)
            AddColumn("DatNomina", GetType(System.String), 8)
            AddColumn("DataCes", GetType(System.String), 8)
            ' DenSocDic, KeyRagSoc and RagSoc share a MaxLength of 60.
            AddColumn("DenSocDic", GetType(System.String), 60)
            AddColumn("DesEst", GetType(System.String), 24)
            AddColumn("DesEstD", GetType(System.String), 24)
            ' EMail allows 50 characters, while Fax and every Telefono column allow 14.
            AddColumn("EMail", GetType(System.String), 50)
            AddColumn("Fax", GetType(System.String), 14)
            ' FisDiv, like CodCar, Natura, Regime, TipoDich and the TipoSoggInc set, is Int16 and
            ' is read back through GetFieldShort on the row class.
            AddColumn("FisDiv", GetType(System.Int16))
            AddColumn("ForzaDati", GetType(System.String), 1)
            AddColumn("IndEstD", GetType(System.String), 35)
            AddColumn("IndFis", GetType(System.String), 30)
            AddColumn("IndFisF", GetType(System.String), 30)
            AddColumn("IndFor", GetType(System.String), 30)
            AddColumn("IndResInc", GetType(System.String), 30)
            AddColumn("IndResInc2", GetType(System.String), 30)
            AddColumn("IndResInc3", GetType(System.String), 30)
            AddColumn("IndResInc4", GetType(System.String), 30)
            AddColumn("IndResInc5", GetType(System.String), 30)
            AddColumn("KeyCodFis", GetType(System.String), 17)
            AddColumn("KeyRagSoc", GetType(System.String), 60)
            AddColumn("LocResD", GetType(System.String), 24)
            AddColumn("Natura", GetType(System.Int16))
            AddColumn("NoTerm", GetType(System.String), 1)
            ' Every Nome column, including the D and Inc variants, allows 20 characters.
            AddColumn("Nome", GetType(System.String), 20)
            AddColumn("NomeD", GetType(System.String), 20)
            AddColumn("NomeInc", GetType(System.String), 20)
            AddColumn("NomeInc2", GetType(System.String), 20)
            AddColumn("NomeInc3", GetType(System.String), 20)
            AddColumn("NomeInc4", GetType(System.String), 20)
            AddColumn("NomeInc5", GetType(System.String), 20)
            ' NumIdIva allows 20 characters and ParIva 11.
            AddColumn("NumIdIva", GetType(System.String), 20)
            AddColumn("ParIva", GetType(System.String), 11)
            ' Every Pro… column allows at most 2 characters.
            AddColumn("ProFis", GetType(System.String), 2)
            AddColumn("ProFisF", GetType(System.String), 2)
            AddColumn("ProFor", GetType(System.String), 2)
            AddColumn("ProNas", GetType(System.String), 2)
            AddColumn("ProNasD", GetType(System.String), 2)
            AddColumn("ProNasInc", GetType(System.String), 2)
            AddColumn("ProNasInc2", GetType(System.String), 2)
            AddColumn("ProNasInc3", GetType(System.String), 2)
            AddColumn("ProNasInc4", GetType(System.String), 2)
            AddColumn("ProNasInc5", GetType(System.String), 2)
            AddColumn("ProResInc", GetType(System.String), 2)
            AddColumn("ProResInc2", GetType(System.String), 2)
            AddColumn("ProResInc3", GetType(System.String), 2)
            AddColumn("ProResInc4", GetType(System.String), 2)
            AddColumn("ProResInc5", GetType(System.String), 2)
            AddColumn("RagSoc", GetType(System.String), 60)
            AddColumn("Regime", GetType(System.Int16))
            AddColumn("ScaForn", GetType(System.String), 1)
            AddColumn("Sesso", GetType(System.String), 1)
            AddColumn("SessoD", GetType(System.String), 1)
            AddColumn("SessoInc", GetType(System.String), 1)
            AddColumn("SessoInc2", GetType(System.String), 1)
            AddColumn("SessoInc3", GetType(System.String), 1)
            AddColumn("SessoInc4", GetType(System.String), 1)
            AddColumn("SessoInc5", GetType(System.String), 1)
            ' Simulazione is one of the few columns with a public …Column accessor below; the
            ' others are reached by name or through the row properties.
            AddColumn("Simulazione", GetType(System.String), 1)
            AddColumn("SocFuse", GetType(System.String), 1)
            AddColumn("StatoFedD", GetType(System.String), 24)
            AddColumn("SubIns", GetType(System.String), 1)
            AddColumn("Telefono", GetType(System.String), 14)
            AddColumn("TelefonoD", GetType(System.String), 14)
            AddColumn("TelefonoInc", GetType(System.String), 14)
            AddColumn("TelefonoInc2", GetType(System.String), 14)
            AddColumn("TelefonoInc3", GetType(System.String), 14)
            AddColumn("TelefonoInc4", GetType(System.String), 14)
            AddColumn("TelefonoInc5", GetType(System.String), 14)
            AddColumn("TipoDich", GetType(System.Int16))
            AddColumn("TipoSoggInc", GetType(System.Int16))
            AddColumn("TipoSoggInc2", GetType(System.Int16))
            AddColumn("TipoSoggInc3", GetType(System.Int16))
            AddColumn("TipoSoggInc4", GetType(System.Int16))
            AddColumn("TipoSoggInc5", GetType(System.Int16))
            ' The columns from CorrIntParz770 to PrgTipoDichRed come after the TipoSoggInc5 block,
            ' so their ordinals follow it. Each of them has a …Column accessor, but _IVA_001Row
            ' has no typed property for any of them, so rows read and write them through the row
            ' indexer by name.
            AddColumn("CorrIntParz770", GetType(System.String), 1)
            AddColumn("ImpDal", GetType(System.String), 8)
            AddColumn("ImpAl", GetType(System.String), 8)
            ' ReddIrap and the TipoDich… and PrgTipoDich… columns that follow are Int16 with no
            ' length.
            AddColumn("ReddIrap", GetType(System.Int16))
            AddColumn("TipoDichIrap", GetType(System.Int16))
            AddColumn("TipoDichCNM", GetType(System.Int16))
            AddColumn("TipoDichSemp770", GetType(System.Int16))
            AddColumn("PrgTipoDichCNM", GetType(System.Int16))
            AddColumn("PrgTipoDichIrap", GetType(System.Int16))
            AddColumn("PrgTipoDichRed", GetType(System.Int16))
            ' Sys_Identity is a non-null Int32 counter local to this table. NewRow assigns 1, 2, 3
            ' and so on in creation order, and a row created but never added still consumes its
            ' number, so the stored values can have gaps. The column has no PK marker and is not
            ' part of the key.
            With AddColumn("Sys_Identity", GetType(System.Int32))
                .AllowDBNull = False
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            ' Passing True for isPrimaryKey makes KeyDic plus Sys_NumArc the table's PrimaryKey,
            ' which Rows.Find depends on, and marks both columns non-nullable. Uniqueness applies
            ' to the pair: ('A001','001') and ('A001','002') can coexist, but a second
            ' ('A001','001') raises ConstraintException while constraints are enforced. Comparison
            ' follows CaseSensitive, which is False by default, so 'a001' also collides with
            ' 'A001'.
            MyBase.Constraints.Add(New UniqueConstraint("UqcIVA_001", New DataColumn() {MyBase.Columns("KeyDic"), MyBase.Columns("Sys_NumArc")}, True))
        End Sub

        ''' <summary>
        ''' Creates one column, applies the optional length and PK marker, adds the column and
        ''' returns it so the caller can adjust it further, as the Sys_Identity With block does. A
        ''' name already present in Columns makes Columns.Add throw DuplicateNameException, so each
        ''' name may appear only once in InitClass.
        ''' </summary>
        Private Function AddColumn(ByVal name As String, ByVal type As System.Type, Optional ByVal maxLength As Integer = -1, Optional ByVal pk As Boolean = False) As DataColumn
            ' MappingType.Element makes the column a child element, rather than an attribute, when
            ' the table is written as XML.
            Dim dc As New DataColumn(name, type, Nothing, System.Data.MappingType.Element)
            ' Only positive lengths are applied. The -1 default leaves MaxLength at its unlimited
            ' value, which the Int16 and Int32 columns rely on.
            If maxLength > 0 Then dc.MaxLength = maxLength
            ' The PK marker is only an entry in ExtendedProperties: it creates no constraint and
            ' has no effect on Rows.Find, which uses the key added at the end of InitClass.
            If pk Then dc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dc)
            Return dc
        End Function

        ''' <summary>
        ''' Each …Column accessor looks its column up by name on every call, and they exist for only
        ''' a subset of the columns. On a table rebuilt from a serialized schema that lacks the
        ''' name, the lookup returns Nothing instead of throwing.
        ''' </summary>
        Public ReadOnly Property CorrIntParz770Column() As DataColumn
            Get
                Return MyBase.Columns("CorrIntParz770")
            End Get
        End Property

        Public ReadOnly Property ImpAlColumn() As DataColumn
            Get
                Return MyBase.Columns("ImpAl")
            End Get
        End Property

        Public ReadOnly Property ImpDalColumn() As DataColumn
            Get
                Return MyBase.Columns("ImpDal")
            End Get
        End Property

        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return MyBase.Columns("KeyCodFis")
            End Get
        End Property

        ''' <summary>
        ''' Returns the first key column, which sits at position 0 of PrimaryKey and matches the
        ''' first argument of FindByKey.
        ''' </summary>
        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                Return MyBase.Columns("KeyDic")
            End Get
        End Property

        Public ReadOnly Property PrgTipoDichCNMColumn() As DataColumn
            Get
                Return MyBase.Columns("PrgTipoDichCNM")
            End Get
        End Property

        Public ReadOnly Property PrgTipoDichIrapColumn() As DataColumn
            Get
                Return MyBase.Columns("PrgTipoDichIrap")
            End Get
        End Property

        Public ReadOnly Property PrgTipoDichRedColumn() As DataColumn
            Get
                Return MyBase.Columns("PrgTipoDichRed")
            End Get
        End Property

        Public ReadOnly Property ReddIrapColumn() As DataColumn
            Get
                Return MyBase.Columns("ReddIrap")
            End Get
        End Property

        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return MyBase.Columns("Simulazione")
            End Get
        End Property

        ''' <summary>
        ''' Returns the second key column, which sits at position 1 of PrimaryKey and matches the
        ''' second argument of FindByKey.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return MyBase.Columns("Sys_NumArc")
            End Get
        End Property

        Public ReadOnly Property TipoDichCNMColumn() As DataColumn
            Get
                Return MyBase.Columns("TipoDichCNM")
            End Get
        End Property

        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return MyBase.Columns("TipoDich")
            End Get
        End Property

        Public ReadOnly Property TipoDichIrapColumn() As DataColumn
            Get
                Return MyBase.Columns("TipoDichIrap")
            End Get
        End Property

        Public ReadOnly Property TipoDichSemp770Column() As DataColumn
            Get
                Return MyBase.Columns("TipoDichSemp770")
            End Get
        End Property

        ''' <summary>
        ''' Default indexer: table(0) is the first entry of Rows, cast to the typed row. Positions
        ''' count rows in every state, including rows marked Deleted but not yet accepted, and
        ''' reading fields of such a row throws DeletedRowInaccessibleException. An index outside 0
        ''' to Rows.Count - 1 throws IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_001Row
            Get
                Return CType(MyBase.Rows(index), _IVA_001Row)
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Clone copies columns, constraints and extended properties but no rows, and it
        ''' creates the copy as an instance of this class, so the CType holds. The copy belongs to
        ''' no dataset.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Return CType(MyBase.Clone(), _IVA_001DataTable)
        End Function

        ''' <summary>
        ''' Returns a detached row that is already a _IVA_001Row through NewRowFromBuilder.
        ''' Sys_Identity receives its next value at this point, but the row is not in Rows until
        ''' Add_IVA_001Row is called.
        ''' </summary>
        Public Function New_IVA_001Row() As _IVA_001Row
            Return CType(MyBase.NewRow(), _IVA_001Row)
        End Function

        ''' <summary>
        ''' Appends the row and runs the column and key checks. A null KeyDic or Sys_NumArc throws
        ''' NoNullAllowedException, and a repeated key pair throws ConstraintException. A row
        ''' created by another table, or one already added, throws ArgumentException. On success the
        ''' row's state is Added.
        ''' </summary>
        Public Sub Add_IVA_001Row(ByVal row As _IVA_001Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run directly over the table. Items are typed rows at run time but are
        ''' declared as Object, so callers cast them to _IVA_001Row. As with Item, rows marked
        ''' Deleted but not yet accepted are included.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it materialises a row, whether through NewRow, loading or
        ''' merging. Every row of the table is therefore a _IVA_001Row, which is what makes the
        ''' CTypes in Item, New_IVA_001Row and FindByKey succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_001Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it allocates typed row arrays, for example
        ''' for Select results. It must name the same class that NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_001Row)
        End Function

        ''' <summary>
        ''' Searches the PrimaryKey index, with the values given in key order, KeyDic then
        ''' Sys_NumArc, and returns Nothing when no row matches. Passing the two values in swapped
        ''' order searches for a different pair. On a table whose rebuilt schema has no primary key,
        ''' Rows.Find throws MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As String, ByVal Sys_NumArc As String) As _IVA_001Row
            Return CType(MyBase.Rows.Find(New Object() {KeyDic, Sys_NumArc}), _IVA_001Row)
        End Function
    End Class

    ''' <summary>
    ''' Row class for IVA_001. It has one read-write property per column from KeyDic to
    ''' TipoSoggInc5, each routed through the DataRowBase helpers with the column name passed as
    ''' text. The later columns and Sys_Identity have no property and are read through the row
    ''' indexer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Only the table creates these rows, through NewRowFromBuilder. The Friend constructor
        ''' keeps other assemblies from building a row outside a table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Every property below follows this shape. The getter passes the current cell and the
        ''' column name to GetFieldString, GetFieldShort or GetFieldInt, chosen to match the
        ''' column's DataType. The setter passes the cell, the new value and the name to SetField.
        ''' The indexer key and the name literal are separate strings, so renaming a column means
        ''' changing both.
        ''' </summary>
        Public Property KeyDic() As String
            Get
                ' The extra parentheses make VB pass the cell as a value, so even a ByRef
                ' parameter of GetFieldString could not write back into the row. Me("KeyDic")
                ' throws ArgumentException when the table has no such column, as on a table
                ' rebuilt from a schema without it.
                Return MyBase.GetFieldString((Me("KeyDic")), "KeyDic")
            End Get
            Set(ByVal Value As String)
                ' Here the cell is passed without extra parentheses. If SetField declares that
                ' parameter ByRef, VB copies it back into Me("KeyDic") after the call. Changing a
                ' key value on a row already in the table is checked against the unique
                ' constraint.
                MyBase.SetField(Me("KeyDic"), Value, "KeyDic")
            End Set
        End Property

        ''' <summary>
        ''' This is the second half of the key, so changing it on an attached row can collide with
        ''' another row's pair and raise ConstraintException.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString((Me("Sys_NumArc")), "Sys_NumArc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Sys_NumArc"), Value, "Sys_NumArc")
            End Set
        End Property

        Public Property AmmStr() As String
            Get
                Return MyBase.GetFieldString((Me("AmmStr")), "AmmStr")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("AmmStr"), Value, "AmmStr")
            End Set
        End Property

        Public Property Art74b() As String
            Get
                Return MyBase.GetFieldString((Me("Art74b")), "Art74b")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Art74b"), Value, "Art74b")
            End Set
        End Property

        Public Property Artig() As String
            Get
                Return MyBase.GetFieldString((Me("Artig")), "Artig")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Artig"), Value, "Artig")
            End Set
        End Property

        ''' <summary>
        ''' CapFis maps to a 5-character column, so the table rejects any longer string when it is
        ''' written into the row.
        ''' </summary>
        Public Property CapFis() As String
            Get
                Return MyBase.GetFieldString((Me("CapFis")), "CapFis")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CapFis"), Value, "CapFis")
            End Set
        End Property

        Public Property CapFisF() As String
            Get
                Return MyBase.GetFieldString((Me("CapFisF")), "CapFisF")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CapFisF"), Value, "CapFisF")
            End Set
        End Property

        Public Property CapFor() As String
            Get
                Return MyBase.GetFieldString((Me("CapFor")), "CapFor")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CapFor"), Value, "CapFor")
            End Set
        End Property

        ''' <summary>
        ''' The unnamed CapResInc is the first of five sets, and CapResInc2 to CapResInc5 follow,
        ''' each reading and writing its own column.
        ''' </summary>
        Public Property CapResInc() As String
            Get
                Return MyBase.GetFieldString((Me("CapResInc")), "CapResInc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CapResInc"), Value, "CapResInc")
            End Set
        End Property

        Public Property CapResInc2() As String
            Get
                Return MyBase.GetFieldString((Me("CapResInc2")), "CapResInc2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CapResInc2"), Value, "CapResInc2")
            End Set
        End Property

        Public Property CapResInc3() As String
            Get
                Return MyBase.GetFieldString((Me("CapResInc3")), "CapResInc3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CapResInc3"), Value, "CapResInc3")
            End Set
        End Property

        Public Property CapResInc4() As String
            Get
                Return MyBase.GetFieldString((Me("CapResInc4")), "CapResInc4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CapResInc4"), Value, "CapResInc4")
            End Set
        End Property

        Public Property CapResInc5() As String
            Get
                Return MyBase.GetFieldString((Me("CapResInc5")), "CapResInc5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CapResInc5"), Value, "CapResInc5")
            End Set
        End Property

        ''' <summary>
        ''' An Int16 column read through GetFieldShort. With Option Strict Off, a caller assigning
        ''' an Integer such as 40000 gets an implicit conversion to Short, which throws
        ''' OverflowException before SetField runs.
        ''' </summary>
        Public Property CodCar() As Short
            Get
                ' The raw cell passed here is DBNull for a row whose CodCar was never set.
                ' Whatever comes back in that case is decided by GetFieldShort.
                Return MyBase.GetFieldShort((Me("CodCar")), "CodCar")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("CodCar"), Value, "CodCar")
            End Set
        End Property

        Public Property CodComFis() As String
            Get
                Return MyBase.GetFieldString((Me("CodComFis")), "CodComFis")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodComFis"), Value, "CodComFis")
            End Set
        End Property

        Public Property CodComFisF() As String
            Get
                Return MyBase.GetFieldString((Me("CodComFisF")), "CodComFisF")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodComFisF"), Value, "CodComFisF")
            End Set
        End Property

        Public Property CodComFor() As String
            Get
                Return MyBase.GetFieldString((Me("CodComFor")), "CodComFor")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodComFor"), Value, "CodComFor")
            End Set
        End Property

        Public Property CodComNas() As String
            Get
                Return MyBase.GetFieldString((Me("CodComNas")), "CodComNas")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodComNas"), Value, "CodComNas")
            End Set
        End Property

        Public Property CodComNasD() As String
            Get
                Return MyBase.GetFieldString((Me("CodComNasD")), "CodComNasD")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodComNasD"), Value, "CodComNasD")
            End Set
        End Property

        ''' <summary>
        ''' CodComNasInc through CodComNasInc5 are independent columns. Nothing here keeps the five
        ''' sets filled in order, so set 3 can hold data while set 2 is empty.
        ''' </summary>
        Public Property CodComNasInc() As String
            Get
                Return MyBase.GetFieldString((Me("CodComNasInc")), "CodComNasInc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodComNasInc"), Value, "CodComNasInc")
            End Set
        End Property

        Public Property CodComNasInc2() As String
            Get
                Return MyBase.GetFieldString((Me("CodComNasInc2")), "CodComNasInc2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodComNasInc2"), Value, "CodComNasInc2")
            End Set
        End Property

        Public Property CodComNasInc3() As String
            Get
                Return MyBase.GetFieldString((Me("CodComNasInc3")), "CodComNasInc3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodComNasInc3"), Value, "CodComNasInc3")
            End Set
        End Property

        Public Property CodComNasInc4() As String
            Get
                Return MyBase.GetFieldString((Me("CodComNasInc4")), "CodComNasInc4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodComNasInc4"), Value, "CodComNasInc4")
            End Set
        End Property

        Public Property CodComNasInc5() As String
            Get
                Return MyBase.GetFieldString((Me("CodComNasInc5")), "CodComNasInc5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodComNasInc5"), Value, "CodComNasInc5")
            End Set
        End Property

        Public Property CodComResInc() As String
            Get
                Return MyBase.GetFieldString((Me("CodComResInc")), "CodComResInc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodComResInc"), Value, "CodComResInc")
            End Set
        End Property

        Public Property CodComResInc2() As String
            Get
                Return MyBase.GetFieldString((Me("CodComResInc2")), "CodComResInc2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodComResInc2"), Value, "CodComResInc2")
            End Set
        End Property

        Public Property CodComResInc3() As String
            Get
                Return MyBase.GetFieldString((Me("CodComResInc3")), "CodComResInc3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodComResInc3"), Value, "CodComResInc3")
            End Set
        End Property

        Public Property CodComResInc4() As String
            Get
                Return MyBase.GetFieldString((Me("CodComResInc4")), "CodComResInc4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodComResInc4"), Value, "CodComResInc4")
            End Set
        End Property

        Public Property CodComResInc5() As String
            Get
                Return MyBase.GetFieldString((Me("CodComResInc5")), "CodComResInc5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodComResInc5"), Value, "CodComResInc5")
            End Set
        End Property

        Public Property CodEst() As String
            Get
                Return MyBase.GetFieldString((Me("CodEst")), "CodEst")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodEst"), Value, "CodEst")
            End Set
        End Property

        Public Property CodEstD() As String
            Get
                Return MyBase.GetFieldString((Me("CodEstD")), "CodEstD")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodEstD"), Value, "CodEstD")
            End Set
        End Property

        ''' <summary>
        ''' CodFis maps to a 16-character column, one character shorter than KeyCodFis. No code in
        ''' this class derives one value from the other.
        ''' </summary>
        Public Property CodFis() As String
            Get
                Return MyBase.GetFieldString((Me("CodFis")), "CodFis")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodFis"), Value, "CodFis")
            End Set
        End Property

        Public Property CodFisD() As String
            Get
                Return MyBase.GetFieldString((Me("CodFisD")), "CodFisD")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodFisD"), Value, "CodFisD")
            End Set
        End Property

        ''' <summary>
        ''' CodFisInc and its numbered siblings share CodFis's width of 16, so values move between
        ''' them without length checks failing.
        ''' </summary>
        Public Property CodFisInc() As String
            Get
                Return MyBase.GetFieldString((Me("CodFisInc")), "CodFisInc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodFisInc"), Value, "CodFisInc")
            End Set
        End Property

        Public Property CodFisInc2() As String
            Get
                Return MyBase.GetFieldString((Me("CodFisInc2")), "CodFisInc2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodFisInc2"), Value, "CodFisInc2")
            End Set
        End Property

        Public Property CodFisInc3() As String
            Get
                Return MyBase.GetFieldString((Me("CodFisInc3")), "CodFisInc3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodFisInc3"), Value, "CodFisInc3")
            End Set
        End Property

        Public Property CodFisInc4() As String
            Get
                Return MyBase.GetFieldString((Me("CodFisInc4")), "CodFisInc4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodFisInc4"), Value, "CodFisInc4")
            End Set
        End Property

        Public Property CodFisInc5() As String
            Get
                Return MyBase.GetFieldString((Me("CodFisInc5")), "CodFisInc5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodFisInc5"), Value, "CodFisInc5")
            End Set
        End Property

        Public Property CodFisSoc() As String
            Get
                Return MyBase.GetFieldString((Me("CodFisSoc")), "CodFisSoc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CodFisSoc"), Value, "CodFisSoc")
            End Set
        End Property

        ''' <summary>
        ''' Cognome maps to a 24-character column, unlike the 38-character CognomeInc columns below.
        ''' </summary>
        Public Property Cognome() As String
            Get
                Return MyBase.GetFieldString((Me("Cognome")), "Cognome")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Cognome"), Value, "Cognome")
            End Set
        End Property

        Public Property CognomeD() As String
            Get
                Return MyBase.GetFieldString((Me("CognomeD")), "CognomeD")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CognomeD"), Value, "CognomeD")
            End Set
        End Property

        ''' <summary>
        ''' CognomeInc allows 38 characters, so values up to that width fit here but not in Cognome
        ''' or CognomeD.
        ''' </summary>
        Public Property CognomeInc() As String
            Get
                Return MyBase.GetFieldString((Me("CognomeInc")), "CognomeInc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CognomeInc"), Value, "CognomeInc")
            End Set
        End Property

        Public Property CognomeInc2() As String
            Get
                Return MyBase.GetFieldString((Me("CognomeInc2")), "CognomeInc2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CognomeInc2"), Value, "CognomeInc2")
            End Set
        End Property

        Public Property CognomeInc3() As String
            Get
                Return MyBase.GetFieldString((Me("CognomeInc3")), "CognomeInc3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CognomeInc3"), Value, "CognomeInc3")
            End Set
        End Property

        Public Property CognomeInc4() As String
            Get
                Return MyBase.GetFieldString((Me("CognomeInc4")), "CognomeInc4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CognomeInc4"), Value, "CognomeInc4")
            End Set
        End Property

        Public Property CognomeInc5() As String
            Get
                Return MyBase.GetFieldString((Me("CognomeInc5")), "CognomeInc5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("CognomeInc5"), Value, "CognomeInc5")
            End Set
        End Property

        Public Property ComFis() As String
            Get
                Return MyBase.GetFieldString((Me("ComFis")), "ComFis")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ComFis"), Value, "ComFis")
            End Set
        End Property

        Public Property ComFisF() As String
            Get
                Return MyBase.GetFieldString((Me("ComFisF")), "ComFisF")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ComFisF"), Value, "ComFisF")
            End Set
        End Property

        Public Property ComFor() As String
            Get
                Return MyBase.GetFieldString((Me("ComFor")), "ComFor")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ComFor"), Value, "ComFor")
            End Set
        End Property

        ''' <summary>
        ''' ComNas is one of the two 40-character Com… columns; ComNasInc through ComNasInc5 stay at
        ''' 28.
        ''' </summary>
        Public Property ComNas() As String
            Get
                Return MyBase.GetFieldString((Me("ComNas")), "ComNas")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ComNas"), Value, "ComNas")
            End Set
        End Property

        Public Property ComNasD() As String
            Get
                Return MyBase.GetFieldString((Me("ComNasD")), "ComNasD")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ComNasD"), Value, "ComNasD")
            End Set
        End Property

        Public Property ComNasInc() As String
            Get
                Return MyBase.GetFieldString((Me("ComNasInc")), "ComNasInc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ComNasInc"), Value, "ComNasInc")
            End Set
        End Property

        Public Property ComNasInc2() As String
            Get
                Return MyBase.GetFieldString((Me("ComNasInc2")), "ComNasInc2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ComNasInc2"), Value, "ComNasInc2")
            End Set
        End Property

        Public Property ComNasInc3() As String
            Get
                Return MyBase.GetFieldString((Me("ComNasInc3")), "ComNasInc3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ComNasInc3"), Value, "ComNasInc3")
            End Set
        End Property

        Public Property ComNasInc4() As String
            Get
                Return MyBase.GetFieldString((Me("ComNasInc4")), "ComNasInc4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ComNasInc4"), Value, "ComNasInc4")
            End Set
        End Property

        Public Property ComNasInc5() As String
            Get
                Return MyBase.GetFieldString((Me("ComNasInc5")), "ComNasInc5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ComNasInc5"), Value, "ComNasInc5")
            End Set
        End Property

        Public Property ComResInc() As String
            Get
                Return MyBase.GetFieldString((Me("ComResInc")), "ComResInc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ComResInc"), Value, "ComResInc")
            End Set
        End Property

        Public Property ComResInc2() As String
            Get
                Return MyBase.GetFieldString((Me("ComResInc2")), "ComResInc2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ComResInc2"), Value, "ComResInc2")
            End Set
        End Property

        Public Property ComResInc3() As String
            Get
                Return MyBase.GetFieldString((Me("ComResInc3")), "ComResInc3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ComResInc3"), Value, "ComResInc3")
            End Set
        End Property

        Public Property ComResInc4() As String
            Get
                Return MyBase.GetFieldString((Me("ComResInc4")), "ComResInc4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ComResInc4"), Value, "ComResInc4")
            End Set
        End Property

        Public Property ComResInc5() As String
            Get
                Return MyBase.GetFieldString((Me("ComResInc5")), "ComResInc5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ComResInc5"), Value, "ComResInc5")
            End Set
        End Property

        ''' <summary>
        ''' The value is returned as the stored string with no parsing, so callers needing a date
        ''' convert it themselves.
        ''' </summary>
        Public Property DatFinProc() As String
            Get
                Return MyBase.GetFieldString((Me("DatFinProc")), "DatFinProc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DatFinProc"), Value, "DatFinProc")
            End Set
        End Property

        Public Property DatIniAtt() As String
            Get
                Return MyBase.GetFieldString((Me("DatIniAtt")), "DatIniAtt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DatIniAtt"), Value, "DatIniAtt")
            End Set
        End Property

        Public Property DatIniProc() As String
            Get
                Return MyBase.GetFieldString((Me("DatIniProc")), "DatIniProc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DatIniProc"), Value, "DatIniProc")
            End Set
        End Property

        Public Property DatNas() As String
            Get
                Return MyBase.GetFieldString((Me("DatNas")), "DatNas")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DatNas"), Value, "DatNas")
            End Set
        End Property

        Public Property DatNasD() As String
            Get
                Return MyBase.GetFieldString((Me("DatNasD")), "DatNasD")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DatNasD"), Value, "DatNasD")
            End Set
        End Property

        Public Property DatNasInc() As String
            Get
                Return MyBase.GetFieldString((Me("DatNasInc")), "DatNasInc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DatNasInc"), Value, "DatNasInc")
            End Set
        End Property

        Public Property DatNasInc2() As String
            Get
                Return MyBase.GetFieldString((Me("DatNasInc2")), "DatNasInc2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DatNasInc2"), Value, "DatNasInc2")
            End Set
        End Property

        Public Property DatNasInc3() As String
            Get
                Return MyBase.GetFieldString((Me("DatNasInc3")), "DatNasInc3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DatNasInc3"), Value, "DatNasInc3")
            End Set
        End Property

        Public Property DatNasInc4() As String
            Get
                Return MyBase.GetFieldString((Me("DatNasInc4")), "DatNasInc4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DatNasInc4"), Value, "DatNasInc4")
            End Set
        End Property

        Public Property DatNasInc5() As String
            Get
                Return MyBase.GetFieldString((Me("DatNasInc5")), "DatNasInc5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DatNasInc5"), Value, "DatNasInc5")
            End Set
        End Property

        Public Property DatNomina() As String
            Get
                Return MyBase.GetFieldString((Me("DatNomina")), "DatNomina")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DatNomina"), Value, "DatNomina")
            End Set
        End Property

        Public Property DataCes() As String
            Get
                Return MyBase.GetFieldString((Me("DataCes")), "DataCes")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DataCes"), Value, "DataCes")
            End Set
        End Property

        Public Property DenSocDic() As String
            Get
                Return MyBase.GetFieldString((Me("DenSocDic")), "DenSocDic")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DenSocDic"), Value, "DenSocDic")
            End Set
        End Property

        Public Property DesEst() As String
            Get
                Return MyBase.GetFieldString((Me("DesEst")), "DesEst")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DesEst"), Value, "DesEst")
            End Set
        End Property

        Public Property DesEstD() As String
            Get
                Return MyBase.GetFieldString((Me("DesEstD")), "DesEstD")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DesEstD"), Value, "DesEstD")
            End Set
        End Property

        ''' <summary>
        ''' EMail maps to a 50-character column, and the row adds no format check of its own.
        ''' </summary>
        Public Property EMail() As String
            Get
                Return MyBase.GetFieldString((Me("EMail")), "EMail")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("EMail"), Value, "EMail")
            End Set
        End Property

        Public Property Fax() As String
            Get
                Return MyBase.GetFieldString((Me("Fax")), "Fax")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Fax"), Value, "Fax")
            End Set
        End Property

        ''' <summary>
        ''' FisDiv is an Int16 column with no length, read and written as Short.
        ''' </summary>
        Public Property FisDiv() As Short
            Get
                Return MyBase.GetFieldShort((Me("FisDiv")), "FisDiv")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("FisDiv"), Value, "FisDiv")
            End Set
        End Property

        Public Property ForzaDati() As String
            Get
                Return MyBase.GetFieldString((Me("ForzaDati")), "ForzaDati")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ForzaDati"), Value, "ForzaDati")
            End Set
        End Property

        Public Property IndEstD() As String
            Get
                Return MyBase.GetFieldString((Me("IndEstD")), "IndEstD")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("IndEstD"), Value, "IndEstD")
            End Set
        End Property

        Public Property IndFis() As String
            Get
                Return MyBase.GetFieldString((Me("IndFis")), "IndFis")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("IndFis"), Value, "IndFis")
            End Set
        End Property

        Public Property IndFisF() As String
            Get
                Return MyBase.GetFieldString((Me("IndFisF")), "IndFisF")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("IndFisF"), Value, "IndFisF")
            End Set
        End Property

        Public Property IndFor() As String
            Get
                Return MyBase.GetFieldString((Me("IndFor")), "IndFor")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("IndFor"), Value, "IndFor")
            End Set
        End Property

        Public Property IndResInc() As String
            Get
                Return MyBase.GetFieldString((Me("IndResInc")), "IndResInc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("IndResInc"), Value, "IndResInc")
            End Set
        End Property

        Public Property IndResInc2() As String
            Get
                Return MyBase.GetFieldString((Me("IndResInc2")), "IndResInc2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("IndResInc2"), Value, "IndResInc2")
            End Set
        End Property

        Public Property IndResInc3() As String
            Get
                Return MyBase.GetFieldString((Me("IndResInc3")), "IndResInc3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("IndResInc3"), Value, "IndResInc3")
            End Set
        End Property

        Public Property IndResInc4() As String
            Get
                Return MyBase.GetFieldString((Me("IndResInc4")), "IndResInc4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("IndResInc4"), Value, "IndResInc4")
            End Set
        End Property

        Public Property IndResInc5() As String
            Get
                Return MyBase.GetFieldString((Me("IndResInc5")), "IndResInc5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("IndResInc5"), Value, "IndResInc5")
            End Set
        End Property

        ''' <summary>
        ''' KeyCodFis allows 17 characters and has a …Column accessor on the table. Nothing here
        ''' links its value to CodFis.
        ''' </summary>
        Public Property KeyCodFis() As String
            Get
                Return MyBase.GetFieldString((Me("KeyCodFis")), "KeyCodFis")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("KeyCodFis"), Value, "KeyCodFis")
            End Set
        End Property

        ''' <summary>
        ''' KeyRagSoc matches RagSoc in width at 60 characters. Each is stored separately and
        ''' neither is filled from the other here.
        ''' </summary>
        Public Property KeyRagSoc() As String
            Get
                Return MyBase.GetFieldString((Me("KeyRagSoc")), "KeyRagSoc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("KeyRagSoc"), Value, "KeyRagSoc")
            End Set
        End Property

        Public Property LocResD() As String
            Get
                Return MyBase.GetFieldString((Me("LocResD")), "LocResD")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("LocResD"), Value, "LocResD")
            End Set
        End Property

        ''' <summary>
        ''' Natura is an Int16 column, read through GetFieldShort.
        ''' </summary>
        Public Property Natura() As Short
            Get
                Return MyBase.GetFieldShort((Me("Natura")), "Natura")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("Natura"), Value, "Natura")
            End Set
        End Property

        Public Property NoTerm() As String
            Get
                Return MyBase.GetFieldString((Me("NoTerm")), "NoTerm")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("NoTerm"), Value, "NoTerm")
            End Set
        End Property

        Public Property Nome() As String
            Get
                Return MyBase.GetFieldString((Me("Nome")), "Nome")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Nome"), Value, "Nome")
            End Set
        End Property

        Public Property NomeD() As String
            Get
                Return MyBase.GetFieldString((Me("NomeD")), "NomeD")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("NomeD"), Value, "NomeD")
            End Set
        End Property

        Public Property NomeInc() As String
            Get
                Return MyBase.GetFieldString((Me("NomeInc")), "NomeInc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("NomeInc"), Value, "NomeInc")
            End Set
        End Property

        Public Property NomeInc2() As String
            Get
                Return MyBase.GetFieldString((Me("NomeInc2")), "NomeInc2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("NomeInc2"), Value, "NomeInc2")
            End Set
        End Property

        Public Property NomeInc3() As String
            Get
                Return MyBase.GetFieldString((Me("NomeInc3")), "NomeInc3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("NomeInc3"), Value, "NomeInc3")
            End Set
        End Property

        Public Property NomeInc4() As String
            Get
                Return MyBase.GetFieldString((Me("NomeInc4")), "NomeInc4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("NomeInc4"), Value, "NomeInc4")
            End Set
        End Property

        Public Property NomeInc5() As String
            Get
                Return MyBase.GetFieldString((Me("NomeInc5")), "NomeInc5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("NomeInc5"), Value, "NomeInc5")
            End Set
        End Property

        ''' <summary>
        ''' NumIdIva allows 20 characters.
        ''' </summary>
        Public Property NumIdIva() As String
            Get
                Return MyBase.GetFieldString((Me("NumIdIva")), "NumIdIva")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("NumIdIva"), Value, "NumIdIva")
            End Set
        End Property

        ''' <summary>
        ''' ParIva allows 11 characters, the same width as CodFisSoc.
        ''' </summary>
        Public Property ParIva() As String
            Get
                Return MyBase.GetFieldString((Me("ParIva")), "ParIva")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ParIva"), Value, "ParIva")
            End Set
        End Property

        Public Property ProFis() As String
            Get
                Return MyBase.GetFieldString((Me("ProFis")), "ProFis")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ProFis"), Value, "ProFis")
            End Set
        End Property

        Public Property ProFisF() As String
            Get
                Return MyBase.GetFieldString((Me("ProFisF")), "ProFisF")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ProFisF"), Value, "ProFisF")
            End Set
        End Property

        Public Property ProFor() As String
            Get
                Return MyBase.GetFieldString((Me("ProFor")), "ProFor")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ProFor"), Value, "ProFor")
            End Set
        End Property

        Public Property ProNas() As String
            Get
                Return MyBase.GetFieldString((Me("ProNas")), "ProNas")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ProNas"), Value, "ProNas")
            End Set
        End Property

        Public Property ProNasD() As String
            Get
                Return MyBase.GetFieldString((Me("ProNasD")), "ProNasD")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ProNasD"), Value, "ProNasD")
            End Set
        End Property

        Public Property ProNasInc() As String
            Get
                Return MyBase.GetFieldString((Me("ProNasInc")), "ProNasInc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ProNasInc"), Value, "ProNasInc")
            End Set
        End Property

        Public Property ProNasInc2() As String
            Get
                Return MyBase.GetFieldString((Me("ProNasInc2")), "ProNasInc2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ProNasInc2"), Value, "ProNasInc2")
            End Set
        End Property

        Public Property ProNasInc3() As String
            Get
                Return MyBase.GetFieldString((Me("ProNasInc3")), "ProNasInc3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ProNasInc3"), Value, "ProNasInc3")
            End Set
        End Property

        Public Property ProNasInc4() As String
            Get
                Return MyBase.GetFieldString((Me("ProNasInc4")), "ProNasInc4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ProNasInc4"), Value, "ProNasInc4")
            End Set
        End Property

        Public Property ProNasInc5() As String
            Get
                Return MyBase.GetFieldString((Me("ProNasInc5")), "ProNasInc5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ProNasInc5"), Value, "ProNasInc5")
            End Set
        End Property

        Public Property ProResInc() As String
            Get
                Return MyBase.GetFieldString((Me("ProResInc")), "ProResInc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ProResInc"), Value, "ProResInc")
            End Set
        End Property

        Public Property ProResInc2() As String
            Get
                Return MyBase.GetFieldString((Me("ProResInc2")), "ProResInc2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ProResInc2"), Value, "ProResInc2")
            End Set
        End Property

        Public Property ProResInc3() As String
            Get
                Return MyBase.GetFieldString((Me("ProResInc3")), "ProResInc3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ProResInc3"), Value, "ProResInc3")
            End Set
        End Property

        Public Property ProResInc4() As String
            Get
                Return MyBase.GetFieldString((Me("ProResInc4")), "ProResInc4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ProResInc4"), Value, "ProResInc4")
            End Set
        End Property

        Public Property ProResInc5() As String
            Get
                Return MyBase.GetFieldString((Me("ProResInc5")), "ProResInc5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ProResInc5"), Value, "ProResInc5")
            End Set
        End Property

        Public Property RagSoc() As String
            Get
                Return MyBase.GetFieldString((Me("RagSoc")), "RagSoc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RagSoc"), Value, "RagSoc")
            End Set
        End Property

        ''' <summary>
        ''' Regime is an Int16 column, so any value outside the Short range fails in conversion
        ''' before reaching SetField.
        ''' </summary>
        Public Property Regime() As Short
            Get
                Return MyBase.GetFieldShort((Me("Regime")), "Regime")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("Regime"), Value, "Regime")
            End Set
        End Property

        Public Property ScaForn() As String
            Get
                Return MyBase.GetFieldString((Me("ScaForn")), "ScaForn")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ScaForn"), Value, "ScaForn")
            End Set
        End Property

        ''' <summary>
        ''' Sesso is a one-character string column, and the table accepts any single character.
        ''' </summary>
        Public Property Sesso() As String
            Get
                Return MyBase.GetFieldString((Me("Sesso")), "Sesso")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Sesso"), Value, "Sesso")
            End Set
        End Property

        Public Property SessoD() As String
            Get
                Return MyBase.GetFieldString((Me("SessoD")), "SessoD")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("SessoD"), Value, "SessoD")
            End Set
        End Property

        Public Property SessoInc() As String
            Get
                Return MyBase.GetFieldString((Me("SessoInc")), "SessoInc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("SessoInc"), Value, "SessoInc")
            End Set
        End Property

        Public Property SessoInc2() As String
            Get
                Return MyBase.GetFieldString((Me("SessoInc2")), "SessoInc2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("SessoInc2"), Value, "SessoInc2")
            End Set
        End Property

        Public Property SessoInc3() As String
            Get
                Return MyBase.GetFieldString((Me("SessoInc3")), "SessoInc3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("SessoInc3"), Value, "SessoInc3")
            End Set
        End Property

        Public Property SessoInc4() As String
            Get
                Return MyBase.GetFieldString((Me("SessoInc4")), "SessoInc4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("SessoInc4"), Value, "SessoInc4")
            End Set
        End Property

        Public Property SessoInc5() As String
            Get
                Return MyBase.GetFieldString((Me("SessoInc5")), "SessoInc5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("SessoInc5"), Value, "SessoInc5")
            End Set
        End Property

        ''' <summary>
        ''' Simulazione is one of the columns that also has a …Column accessor on the table.
        ''' </summary>
        Public Property Simulazione() As String
            Get
                Return MyBase.GetFieldString((Me("Simulazione")), "Simulazione")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Simulazione"), Value, "Simulazione")
            End Set
        End Property

        Public Property SocFuse() As String
            Get
                Return MyBase.GetFieldString((Me("SocFuse")), "SocFuse")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("SocFuse"), Value, "SocFuse")
            End Set
        End Property

        Public Property StatoFedD() As String
            Get
                Return MyBase.GetFieldString((Me("StatoFedD")), "StatoFedD")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("StatoFedD"), Value, "StatoFedD")
            End Set
        End Property

        Public Property SubIns() As String
            Get
                Return MyBase.GetFieldString((Me("SubIns")), "SubIns")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("SubIns"), Value, "SubIns")
            End Set
        End Property

        ''' <summary>
        ''' Telefono maps to a 14-character column.
        ''' </summary>
        Public Property Telefono() As String
            Get
                Return MyBase.GetFieldString((Me("Telefono")), "Telefono")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Telefono"), Value, "Telefono")
            End Set
        End Property

        Public Property TelefonoD() As String
            Get
                Return MyBase.GetFieldString((Me("TelefonoD")), "TelefonoD")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("TelefonoD"), Value, "TelefonoD")
            End Set
        End Property

        Public Property TelefonoInc() As String
            Get
                Return MyBase.GetFieldString((Me("TelefonoInc")), "TelefonoInc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("TelefonoInc"), Value, "TelefonoInc")
            End Set
        End Property

        Public Property TelefonoInc2() As String
            Get
                Return MyBase.GetFieldString((Me("TelefonoInc2")), "TelefonoInc2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("TelefonoInc2"), Value, "TelefonoInc2")
            End Set
        End Property

        Public Property TelefonoInc3() As String
            Get
                Return MyBase.GetFieldString((Me("TelefonoInc3")), "TelefonoInc3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("TelefonoInc3"), Value, "TelefonoInc3")
            End Set
        End Property

        Public Property TelefonoInc4() As String
            Get
                Return MyBase.GetFieldString((Me("TelefonoInc4")), "TelefonoInc4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("TelefonoInc4"), Value, "TelefonoInc4")
            End Set
        End Property

        Public Property TelefonoInc5() As String
            Get
                Return MyBase.GetFieldString((Me("TelefonoInc5")), "TelefonoInc5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("TelefonoInc5"), Value, "TelefonoInc5")
            End Set
        End Property

        ''' <summary>
        ''' TipoDich is an Int16 column and also has a TipoDichColumn accessor on the table.
        ''' </summary>
        Public Property TipoDich() As Short
            Get
                Return MyBase.GetFieldShort((Me("TipoDich")), "TipoDich")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("TipoDich"), Value, "TipoDich")
            End Set
        End Property

        ''' <summary>
        ''' The TipoSoggInc set is Int16, unlike the string columns of the other Inc families.
        ''' </summary>
        Public Property TipoSoggInc() As Short
            Get
                Return MyBase.GetFieldShort((Me("TipoSoggInc")), "TipoSoggInc")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("TipoSoggInc"), Value, "TipoSoggInc")
            End Set
        End Property

        Public Property TipoSoggInc2() As Short
            Get
                Return MyBase.GetFieldShort((Me("TipoSoggInc2")), "TipoSoggInc2")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("TipoSoggInc2"), Value, "TipoSoggInc2")
            End Set
        End Property

        Public Property TipoSoggInc3() As Short
            Get
                Return MyBase.GetFieldShort((Me("TipoSoggInc3")), "TipoSoggInc3")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("TipoSoggInc3"), Value, "TipoSoggInc3")
            End Set
        End Property

        Public Property TipoSoggInc4() As Short
            Get
                Return MyBase.GetFieldShort((Me("TipoSoggInc4")), "TipoSoggInc4")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("TipoSoggInc4"), Value, "TipoSoggInc4")
            End Set
        End Property

        ''' <summary>
        ''' This is the last typed property of the row. Columns defined after TipoSoggInc5 in
        ''' InitClass, and Sys_Identity, are reached through the indexer, for example row("ImpDal").
        ''' </summary>
        Public Property TipoSoggInc5() As Short
            Get
                Return MyBase.GetFieldShort((Me("TipoSoggInc5")), "TipoSoggInc5")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("TipoSoggInc5"), Value, "TipoSoggInc5")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed table for IVA_088, built like _IVA_001DataTable. It has a three-column primary key
    ''' (ChiavePadre, ChiaveCustom, Sys_NumArc), many single-character flag columns, a required
    ''' Sys_NumDic and its own Sys_Identity counter. It exposes enumeration, typed row creation and
    ''' lookup by the three-part key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_088DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the compiled layout and then applies the shared settings, mirroring the IVA_001
        ''' constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_088")
            InitClass()
            Impostazioni()
        End Sub

        ''' <summary>
        ''' Called by the dataset's serialization constructor. It keeps only the parsed table's
        ''' name, so columns, Sys_NumDic's non-null rule and the key come from Merge, not from
        ''' InitClass.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Impostazioni()
        End Sub

        ''' <summary>
        ''' Assigns the same settings as on IVA_001, except for OrdineAggiornamento.
        ''' </summary>
        Private Sub Impostazioni()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            ' OrdineAggiornamento is 1 here and 0 on IVA_001.
            Me.OrdineAggiornamento = 1
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Adds the columns in ordinal order, then tightens Sys_NumDic, then adds Sys_Identity and
        ''' the three-column key. It runs only on a new, empty table, so the AllowDBNull change and
        ''' the unique constraint cannot meet existing rows.
        ''' </summary>
        Private Sub InitClass()
            ' ChiavePadre allows 4 characters and carries the PK marker.
            AddColumn("ChiavePadre", GetType(System.String), 4, True)
            ' ChiaveCustom allows 7 characters and is the other column carrying the PK marker.
            ' Sys_NumArc joins the key without one.
            AddColumn("ChiaveCustom", GetType(System.String), 7, True)
            AddColumn("Sys_NumArc", GetType(System.String), 3)
            ' Sys_NumDic is an Int32 column with no length. It is made non-null further down,
            ' after all the columns exist.
            AddColumn("Sys_NumDic", GetType(System.Int32))
            ' The ChkLst… columns are one-character strings, not Boolean. The table stores
            ' whatever single character it is given, so what each value means is settled by the
            ' code that writes it.
            AddColumn("ChkLstA_AliMediaNo", GetType(System.String), 1)
            AddColumn("ChkLstA_CodAttNo", GetType(System.String), 1)
            AddColumn("ChkLstA_CredIvaNo", GetType(System.String), 1)
            AddColumn("ChkLstA_OpAcqNo", GetType(System.String), 1)
            AddColumn("ChkLstA_OpNoImpNo", GetType(System.String), 1)
            AddColumn("ChkLstA_OpNoSoggNo", GetType(System.String), 1)
            AddColumn("ChkLstA_ProdAgricNo", GetType(System.String), 1)
            AddColumn("ChkLstB_DefinitNo", GetType(System.String), 1)
            AddColumn("ChkLstB_EsportNo", GetType(System.String), 1)
            AddColumn("ChkLstB_ImpCorrettiN", GetType(System.String), 1)
            AddColumn("ChkLstB_ImponVENo", GetType(System.String), 1)
            AddColumn("ChkLstB_ImponVFNo", GetType(System.String), 1)
            AddColumn("ChkLstB_ImponVHNo", GetType(System.String), 1)
            AddColumn("ChkLstB_ImponVLNo", GetType(System.String), 1)
            AddColumn("ChkLstB_IvaCorrispNo", GetType(System.String), 1)
            AddColumn("ChkLstB_LiqDebNo", GetType(System.String), 1)
            AddColumn("ChkLstB_LiquidNo", GetType(System.String), 1)
            AddColumn("ChkLstB_OrizzNo", GetType(System.String), 1)
            AddColumn("ChkLstB_RegimiNo", GetType(System.String), 1)
            AddColumn("ChkLstB_RegistriNo", GetType(System.String), 1)
            AddColumn("ChkLstB_SocOpNo", GetType(System.String), 1)
            AddColumn("ChkLstB_VistoConfNo", GetType(System.String), 1)
            AddColumn("ChkLst_AbLasNo", GetType(System.String), 1)
            AddColumn("ChkLst_AgrConNo", GetType(System.String), 1)
            AddColumn("ChkLst_AnagNo", GetType(System.String), 1)
            AddColumn("ChkLst_AnomNo", GetType(System.String), 1)
            AddColumn("ChkLst_AssAgrNo", GetType(System.String), 1)
            AddColumn("ChkLst_AttAgrNo", GetType(System.String), 1)
            AddColumn("ChkLst_BeniUsNo", GetType(System.String), 1)
            AddColumn("ChkLst_CompNo", GetType(System.String), 1)
            AddColumn("ChkLst_CompVONo", GetType(System.String), 1)
            AddColumn("ChkLst_ContSepNo", GetType(System.String), 1)
            ' Some items come as No, UnNec and Yes triples (Conv, TraAnti, TraCont, Trasf) or
            ' pairs (Perd, RicTrasf). Each member is a column of its own, and nothing in the table
            ' stops two members of a triple from being set together.
            AddColumn("ChkLst_ConvNo", GetType(System.String), 1)
            AddColumn("ChkLst_ConvUnNec", GetType(System.String), 1)
            AddColumn("ChkLst_ConvYes", GetType(System.String), 1)
            AddColumn("ChkLst_DocNo", GetType(System.String), 1)
            AddColumn("ChkLst_FattNo", GetType(System.String), 1)
            AddColumn("ChkLst_FornNo", GetType(System.String), 1)
            AddColumn("ChkLst_FornTempNo", GetType(System.String), 1)
            AddColumn("ChkLst_ISANo", GetType(System.String), 1)
            AddColumn("ChkLst_ImpTelNo", GetType(System.String), 1)
            AddColumn("ChkLst_LettNo", GetType(System.String), 1)
            AddColumn("ChkLst_LettSalNo", GetType(System.String), 1)
            AddColumn("ChkLst_OccasNo", GetType(System.String), 1)
            AddColumn("ChkLst_OpEseNo", GetType(System.String), 1)
            AddColumn("ChkLst_PerdNo", GetType(System.String), 1)
            AddColumn("ChkLst_PerdUnNec", GetType(System.String), 1)
            AddColumn("ChkLst_RappNo", GetType(System.String), 1)
            AddColumn("ChkLst_RegAgeNo", GetType(System.String), 1)
            AddColumn("ChkLst_Ric26PRUnNec", GetType(System.String), 1)
            AddColumn("ChkLst_RicTrasfNo", GetType(System.String), 1)
            AddColumn("ChkLst_RicTrasfUnNec", GetType(System.String), 1)
            AddColumn("ChkLst_SoleFattureNo", GetType(System.String), 1)
            AddColumn("ChkLst_SpecAgrNo", GetType(System.String), 1)
            AddColumn("ChkLst_TraAntiNo", GetType(System.String), 1)
            AddColumn("ChkLst_TraAntiUnNec", GetType(System.String), 1)
            AddColumn("ChkLst_TraAntiYes", GetType(System.String), 1)
            AddColumn("ChkLst_TraContNo", GetType(System.String), 1)
            AddColumn("ChkLst_TraContUnNec", GetType(System.String), 1)
            AddColumn("ChkLst_TraContYes", GetType(System.String), 1)
            AddColumn("ChkLst_TraDaF24No", GetType(System.String), 1)
            AddColumn("ChkLst_TraInF24No", GetType(System.String), 1)
            AddColumn("ChkLst_TrasfNo", GetType(System.String), 1)
            AddColumn("ChkLst_TrasfUnNec", GetType(System.String), 1)
            AddColumn("ChkLst_TrasfYes", GetType(System.String), 1)
            AddColumn("ChkLst_VF54No", GetType(System.String), 1)
            AddColumn("ChkLst_VINo", GetType(System.String), 1)
            AddColumn("ChkLst_ViaggiNo", GetType(System.String), 1)
            ' ConsideraVersato and GestF24 are Int16 columns.
            AddColumn("ConsideraVersato", GetType(System.Int16))
            AddColumn("GestF24", GetType(System.Int16))
            ' PronSta and Ricalcolo are one-character strings. PronSta is one of only three
            ' columns with a …Column accessor.
            AddColumn("PronSta", GetType(System.String), 1)
            AddColumn("Ricalcolo", GetType(System.String), 1)
            ' The Rich… columns, including the suffixed RichA_S3A and RichF_S1, S2 and S6, are
            ' one-character strings.
            AddColumn("RichA", GetType(System.String), 1)
            AddColumn("RichA_S3A", GetType(System.String), 1)
            AddColumn("RichC", GetType(System.String), 1)
            AddColumn("RichE", GetType(System.String), 1)
            AddColumn("RichF", GetType(System.String), 1)
            AddColumn("RichF_S1", GetType(System.String), 1)
            AddColumn("RichF_S2", GetType(System.String), 1)
            AddColumn("RichF_S6", GetType(System.String), 1)
            AddColumn("RichH", GetType(System.String), 1)
            AddColumn("RichJ", GetType(System.String), 1)
            AddColumn("RichK", GetType(System.String), 1)
            AddColumn("RichL", GetType(System.String), 1)
            AddColumn("RichO", GetType(System.String), 1)
            AddColumn("RichT", GetType(System.String), 1)
            AddColumn("RichVM", GetType(System.String), 1)
            AddColumn("TipoPred", GetType(System.Int16))
            ' Var_Data, Var_DataAntiE and Var_DataContab allow 8 characters, while the Var_Ora
            ' columns allow 6 and Var_SiglaOp 20. All are plain strings, checked only for length.
            AddColumn("Var_Data", GetType(System.String), 8)
            AddColumn("Var_DataAntiE", GetType(System.String), 8)
            AddColumn("Var_DataContab", GetType(System.String), 8)
            AddColumn("Var_Ora", GetType(System.String), 6)
            AddColumn("Var_OraAntiE", GetType(System.String), 6)
            AddColumn("Var_OraContab", GetType(System.String), 6)
            AddColumn("Var_SiglaOp", GetType(System.String), 20)
            AddColumn("VersTrimMen", GetType(System.Int16))
            ' Sys_NumDic becomes non-null. It has no default value, so a new row must have it set
            ' before Add_IVA_088Row, otherwise Rows.Add throws NoNullAllowedException.
            MyBase.Columns("Sys_NumDic").AllowDBNull = False
            ' This counter is independent of the one on IVA_001. Both start at 1, so Sys_Identity
            ' values alone do not tell rows of the two tables apart.
            With AddColumn("Sys_Identity", GetType(System.Int32))
                .AllowDBNull = False
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            ' The three-column primary key makes all three columns non-nullable. For example,
            ' ('A001','C000001','001') and ('A001','C000002','001') can coexist, while repeating
            ' all three values raises ConstraintException. No foreign-key constraint ties
            ' ChiavePadre to any IVA_001 column.
            MyBase.Constraints.Add(New UniqueConstraint("UqcIVA_088", New DataColumn() {MyBase.Columns("ChiavePadre"), MyBase.Columns("ChiaveCustom"), MyBase.Columns("Sys_NumArc")}, True))
        End Sub

        ''' <summary>
        ''' This is identical to the helper in _IVA_001DataTable. Each table keeps its own private
        ''' copy, so a change to how columns are created has to be made in both.
        ''' </summary>
        Private Function AddColumn(ByVal name As String, ByVal type As System.Type, Optional ByVal maxLength As Integer = -1, Optional ByVal pk As Boolean = False) As DataColumn
            Dim dc As New DataColumn(name, type, Nothing, System.Data.MappingType.Element)
            If maxLength > 0 Then dc.MaxLength = maxLength
            If pk Then dc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dc)
            Return dc
        End Function

        ''' <summary>
        ''' Only ChiavePadre, PronSta and Sys_NumArc have accessors here. ChiaveCustom, although it
        ''' is a key column, is reached through Columns by name.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return MyBase.Columns("ChiavePadre")
            End Get
        End Property

        Public ReadOnly Property PronStaColumn() As DataColumn
            Get
                Return MyBase.Columns("PronSta")
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return MyBase.Columns("Sys_NumArc")
            End Get
        End Property

        ''' <summary>
        ''' Same indexing rules as the IVA_001 indexer: positions include rows marked Deleted but
        ''' not yet accepted, and out-of-range indexes throw.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_088Row
            Get
                Return CType(MyBase.Rows(index), _IVA_088Row)
            End Get
        End Property

        ''' <summary>
        ''' Copies the columns, the three-column key and Sys_NumDic's non-null setting, but no rows.
        ''' The copy is an instance of this class, so the CType holds.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Return CType(MyBase.Clone(), _IVA_088DataTable)
        End Function

        ''' <summary>
        ''' Returns a detached row with its next Sys_Identity value already taken. Its Sys_NumDic
        ''' and key columns are DBNull until set.
        ''' </summary>
        Public Function New_IVA_088Row() As _IVA_088Row
            Return CType(MyBase.NewRow(), _IVA_088Row)
        End Function

        ''' <summary>
        ''' Adds the row after checking it. A DBNull in Sys_NumDic or in any key column throws
        ''' NoNullAllowedException, and a repeated key throws ConstraintException.
        ''' </summary>
        Public Sub Add_IVA_088Row(ByVal row As _IVA_088Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection directly, including rows marked Deleted but not yet
        ''' accepted.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Makes every row created or loaded by this table a _IVA_088Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_088Row(builder)
        End Function

        ''' <summary>
        ''' Must name the same class NewRowFromBuilder creates, so typed row arrays match the rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_088Row)
        End Function

        ''' <summary>
        ''' The values must be given in key order, ChiavePadre, ChiaveCustom then Sys_NumArc, and
        ''' Nothing is returned when no row matches. A table rebuilt without a primary key makes
        ''' Rows.Find throw MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_088Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_088Row)
        End Function
    End Class

    ''' <summary>
    ''' Row class for IVA_088. It has a typed property for each column in InitClass except
    ''' Sys_Identity, all following the same getter and setter pattern as _IVA_001Row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_088Row
        Inherits DataRowBase

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' ChiavePadre is the first key column, so changing it on an attached row is checked
        ''' against the three-part key.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString((Me("ChiavePadre")), "ChiavePadre")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChiavePadre"), Value, "ChiavePadre")
            End Set
        End Property

        ''' <summary>
        ''' ChiaveCustom is the middle key column and allows 7 characters.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString((Me("ChiaveCustom")), "ChiaveCustom")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChiaveCustom"), Value, "ChiaveCustom")
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString((Me("Sys_NumArc")), "Sys_NumArc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Sys_NumArc"), Value, "Sys_NumArc")
            End Set
        End Property

        ''' <summary>
        ''' Integer property over the non-null Int32 column. Setting it before the row is added is
        ''' what lets Add_IVA_088Row pass the non-null check.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                ' GetFieldInt is the only Int32 getter in the file; the Int16 columns use
                ' GetFieldShort instead.
                Return MyBase.GetFieldInt((Me("Sys_NumDic")), "Sys_NumDic")
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me("Sys_NumDic"), Value, "Sys_NumDic")
            End Set
        End Property

        ''' <summary>
        ''' First of the ChkLstA flags. Each ChkLst property stores one character, and a longer
        ''' string is rejected by the column.
        ''' </summary>
        Public Property ChkLstA_AliMediaNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstA_AliMediaNo")), "ChkLstA_AliMediaNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstA_AliMediaNo"), Value, "ChkLstA_AliMediaNo")
            End Set
        End Property

        Public Property ChkLstA_CodAttNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstA_CodAttNo")), "ChkLstA_CodAttNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstA_CodAttNo"), Value, "ChkLstA_CodAttNo")
            End Set
        End Property

        Public Property ChkLstA_CredIvaNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstA_CredIvaNo")), "ChkLstA_CredIvaNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstA_CredIvaNo"), Value, "ChkLstA_CredIvaNo")
            End Set
        End Property

        Public Property ChkLstA_OpAcqNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstA_OpAcqNo")), "ChkLstA_OpAcqNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstA_OpAcqNo"), Value, "ChkLstA_OpAcqNo")
            End Set
        End Property

        Public Property ChkLstA_OpNoImpNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstA_OpNoImpNo")), "ChkLstA_OpNoImpNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstA_OpNoImpNo"), Value, "ChkLstA_OpNoImpNo")
            End Set
        End Property

        Public Property ChkLstA_OpNoSoggNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstA_OpNoSoggNo")), "ChkLstA_OpNoSoggNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstA_OpNoSoggNo"), Value, "ChkLstA_OpNoSoggNo")
            End Set
        End Property

        Public Property ChkLstA_ProdAgricNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstA_ProdAgricNo")), "ChkLstA_ProdAgricNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstA_ProdAgricNo"), Value, "ChkLstA_ProdAgricNo")
            End Set
        End Property

        Public Property ChkLstB_DefinitNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstB_DefinitNo")), "ChkLstB_DefinitNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstB_DefinitNo"), Value, "ChkLstB_DefinitNo")
            End Set
        End Property

        Public Property ChkLstB_EsportNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstB_EsportNo")), "ChkLstB_EsportNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstB_EsportNo"), Value, "ChkLstB_EsportNo")
            End Set
        End Property

        ''' <summary>
        ''' This name ends in N, not No, and the property, the indexer key and the column definition
        ''' all use that same spelling.
        ''' </summary>
        Public Property ChkLstB_ImpCorrettiN() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstB_ImpCorrettiN")), "ChkLstB_ImpCorrettiN")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstB_ImpCorrettiN"), Value, "ChkLstB_ImpCorrettiN")
            End Set
        End Property

        Public Property ChkLstB_ImponVENo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstB_ImponVENo")), "ChkLstB_ImponVENo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstB_ImponVENo"), Value, "ChkLstB_ImponVENo")
            End Set
        End Property

        Public Property ChkLstB_ImponVFNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstB_ImponVFNo")), "ChkLstB_ImponVFNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstB_ImponVFNo"), Value, "ChkLstB_ImponVFNo")
            End Set
        End Property

        Public Property ChkLstB_ImponVHNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstB_ImponVHNo")), "ChkLstB_ImponVHNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstB_ImponVHNo"), Value, "ChkLstB_ImponVHNo")
            End Set
        End Property

        Public Property ChkLstB_ImponVLNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstB_ImponVLNo")), "ChkLstB_ImponVLNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstB_ImponVLNo"), Value, "ChkLstB_ImponVLNo")
            End Set
        End Property

        Public Property ChkLstB_IvaCorrispNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstB_IvaCorrispNo")), "ChkLstB_IvaCorrispNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstB_IvaCorrispNo"), Value, "ChkLstB_IvaCorrispNo")
            End Set
        End Property

        Public Property ChkLstB_LiqDebNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstB_LiqDebNo")), "ChkLstB_LiqDebNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstB_LiqDebNo"), Value, "ChkLstB_LiqDebNo")
            End Set
        End Property

        Public Property ChkLstB_LiquidNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstB_LiquidNo")), "ChkLstB_LiquidNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstB_LiquidNo"), Value, "ChkLstB_LiquidNo")
            End Set
        End Property

        Public Property ChkLstB_OrizzNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstB_OrizzNo")), "ChkLstB_OrizzNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstB_OrizzNo"), Value, "ChkLstB_OrizzNo")
            End Set
        End Property

        Public Property ChkLstB_RegimiNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstB_RegimiNo")), "ChkLstB_RegimiNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstB_RegimiNo"), Value, "ChkLstB_RegimiNo")
            End Set
        End Property

        Public Property ChkLstB_RegistriNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstB_RegistriNo")), "ChkLstB_RegistriNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstB_RegistriNo"), Value, "ChkLstB_RegistriNo")
            End Set
        End Property

        Public Property ChkLstB_SocOpNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstB_SocOpNo")), "ChkLstB_SocOpNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstB_SocOpNo"), Value, "ChkLstB_SocOpNo")
            End Set
        End Property

        Public Property ChkLstB_VistoConfNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLstB_VistoConfNo")), "ChkLstB_VistoConfNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLstB_VistoConfNo"), Value, "ChkLstB_VistoConfNo")
            End Set
        End Property

        Public Property ChkLst_AbLasNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_AbLasNo")), "ChkLst_AbLasNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_AbLasNo"), Value, "ChkLst_AbLasNo")
            End Set
        End Property

        Public Property ChkLst_AgrConNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_AgrConNo")), "ChkLst_AgrConNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_AgrConNo"), Value, "ChkLst_AgrConNo")
            End Set
        End Property

        Public Property ChkLst_AnagNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_AnagNo")), "ChkLst_AnagNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_AnagNo"), Value, "ChkLst_AnagNo")
            End Set
        End Property

        Public Property ChkLst_AnomNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_AnomNo")), "ChkLst_AnomNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_AnomNo"), Value, "ChkLst_AnomNo")
            End Set
        End Property

        Public Property ChkLst_AssAgrNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_AssAgrNo")), "ChkLst_AssAgrNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_AssAgrNo"), Value, "ChkLst_AssAgrNo")
            End Set
        End Property

        Public Property ChkLst_AttAgrNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_AttAgrNo")), "ChkLst_AttAgrNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_AttAgrNo"), Value, "ChkLst_AttAgrNo")
            End Set
        End Property

        Public Property ChkLst_BeniUsNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_BeniUsNo")), "ChkLst_BeniUsNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_BeniUsNo"), Value, "ChkLst_BeniUsNo")
            End Set
        End Property

        Public Property ChkLst_CompNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_CompNo")), "ChkLst_CompNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_CompNo"), Value, "ChkLst_CompNo")
            End Set
        End Property

        Public Property ChkLst_CompVONo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_CompVONo")), "ChkLst_CompVONo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_CompVONo"), Value, "ChkLst_CompVONo")
            End Set
        End Property

        Public Property ChkLst_ContSepNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_ContSepNo")), "ChkLst_ContSepNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_ContSepNo"), Value, "ChkLst_ContSepNo")
            End Set
        End Property

        Public Property ChkLst_ConvNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_ConvNo")), "ChkLst_ConvNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_ConvNo"), Value, "ChkLst_ConvNo")
            End Set
        End Property

        ''' <summary>
        ''' The UnNec member of the Conv triple is stored apart from ConvNo and ConvYes. Code that
        ''' wants only one of them set must clear the others itself.
        ''' </summary>
        Public Property ChkLst_ConvUnNec() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_ConvUnNec")), "ChkLst_ConvUnNec")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_ConvUnNec"), Value, "ChkLst_ConvUnNec")
            End Set
        End Property

        Public Property ChkLst_ConvYes() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_ConvYes")), "ChkLst_ConvYes")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_ConvYes"), Value, "ChkLst_ConvYes")
            End Set
        End Property

        Public Property ChkLst_DocNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_DocNo")), "ChkLst_DocNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_DocNo"), Value, "ChkLst_DocNo")
            End Set
        End Property

        Public Property ChkLst_FattNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_FattNo")), "ChkLst_FattNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_FattNo"), Value, "ChkLst_FattNo")
            End Set
        End Property

        Public Property ChkLst_FornNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_FornNo")), "ChkLst_FornNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_FornNo"), Value, "ChkLst_FornNo")
            End Set
        End Property

        Public Property ChkLst_FornTempNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_FornTempNo")), "ChkLst_FornTempNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_FornTempNo"), Value, "ChkLst_FornTempNo")
            End Set
        End Property

        Public Property ChkLst_ISANo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_ISANo")), "ChkLst_ISANo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_ISANo"), Value, "ChkLst_ISANo")
            End Set
        End Property

        Public Property ChkLst_ImpTelNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_ImpTelNo")), "ChkLst_ImpTelNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_ImpTelNo"), Value, "ChkLst_ImpTelNo")
            End Set
        End Property

        Public Property ChkLst_LettNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_LettNo")), "ChkLst_LettNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_LettNo"), Value, "ChkLst_LettNo")
            End Set
        End Property

        Public Property ChkLst_LettSalNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_LettSalNo")), "ChkLst_LettSalNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_LettSalNo"), Value, "ChkLst_LettSalNo")
            End Set
        End Property

        Public Property ChkLst_OccasNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_OccasNo")), "ChkLst_OccasNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_OccasNo"), Value, "ChkLst_OccasNo")
            End Set
        End Property

        Public Property ChkLst_OpEseNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_OpEseNo")), "ChkLst_OpEseNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_OpEseNo"), Value, "ChkLst_OpEseNo")
            End Set
        End Property

        Public Property ChkLst_PerdNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_PerdNo")), "ChkLst_PerdNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_PerdNo"), Value, "ChkLst_PerdNo")
            End Set
        End Property

        Public Property ChkLst_PerdUnNec() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_PerdUnNec")), "ChkLst_PerdUnNec")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_PerdUnNec"), Value, "ChkLst_PerdUnNec")
            End Set
        End Property

        Public Property ChkLst_RappNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_RappNo")), "ChkLst_RappNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_RappNo"), Value, "ChkLst_RappNo")
            End Set
        End Property

        Public Property ChkLst_RegAgeNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_RegAgeNo")), "ChkLst_RegAgeNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_RegAgeNo"), Value, "ChkLst_RegAgeNo")
            End Set
        End Property

        Public Property ChkLst_Ric26PRUnNec() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_Ric26PRUnNec")), "ChkLst_Ric26PRUnNec")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_Ric26PRUnNec"), Value, "ChkLst_Ric26PRUnNec")
            End Set
        End Property

        Public Property ChkLst_RicTrasfNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_RicTrasfNo")), "ChkLst_RicTrasfNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_RicTrasfNo"), Value, "ChkLst_RicTrasfNo")
            End Set
        End Property

        Public Property ChkLst_RicTrasfUnNec() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_RicTrasfUnNec")), "ChkLst_RicTrasfUnNec")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_RicTrasfUnNec"), Value, "ChkLst_RicTrasfUnNec")
            End Set
        End Property

        Public Property ChkLst_SoleFattureNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_SoleFattureNo")), "ChkLst_SoleFattureNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_SoleFattureNo"), Value, "ChkLst_SoleFattureNo")
            End Set
        End Property

        Public Property ChkLst_SpecAgrNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_SpecAgrNo")), "ChkLst_SpecAgrNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_SpecAgrNo"), Value, "ChkLst_SpecAgrNo")
            End Set
        End Property

        Public Property ChkLst_TraAntiNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_TraAntiNo")), "ChkLst_TraAntiNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_TraAntiNo"), Value, "ChkLst_TraAntiNo")
            End Set
        End Property

        Public Property ChkLst_TraAntiUnNec() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_TraAntiUnNec")), "ChkLst_TraAntiUnNec")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_TraAntiUnNec"), Value, "ChkLst_TraAntiUnNec")
            End Set
        End Property

        Public Property ChkLst_TraAntiYes() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_TraAntiYes")), "ChkLst_TraAntiYes")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_TraAntiYes"), Value, "ChkLst_TraAntiYes")
            End Set
        End Property

        Public Property ChkLst_TraContNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_TraContNo")), "ChkLst_TraContNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_TraContNo"), Value, "ChkLst_TraContNo")
            End Set
        End Property

        Public Property ChkLst_TraContUnNec() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_TraContUnNec")), "ChkLst_TraContUnNec")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_TraContUnNec"), Value, "ChkLst_TraContUnNec")
            End Set
        End Property

        Public Property ChkLst_TraContYes() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_TraContYes")), "ChkLst_TraContYes")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_TraContYes"), Value, "ChkLst_TraContYes")
            End Set
        End Property

        Public Property ChkLst_TraDaF24No() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_TraDaF24No")), "ChkLst_TraDaF24No")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_TraDaF24No"), Value, "ChkLst_TraDaF24No")
            End Set
        End Property

        Public Property ChkLst_TraInF24No() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_TraInF24No")), "ChkLst_TraInF24No")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_TraInF24No"), Value, "ChkLst_TraInF24No")
            End Set
        End Property

        Public Property ChkLst_TrasfNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_TrasfNo")), "ChkLst_TrasfNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_TrasfNo"), Value, "ChkLst_TrasfNo")
            End Set
        End Property

        Public Property ChkLst_TrasfUnNec() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_TrasfUnNec")), "ChkLst_TrasfUnNec")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_TrasfUnNec"), Value, "ChkLst_TrasfUnNec")
            End Set
        End Property

        Public Property ChkLst_TrasfYes() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_TrasfYes")), "ChkLst_TrasfYes")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_TrasfYes"), Value, "ChkLst_TrasfYes")
            End Set
        End Property

        Public Property ChkLst_VF54No() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_VF54No")), "ChkLst_VF54No")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_VF54No"), Value, "ChkLst_VF54No")
            End Set
        End Property

        Public Property ChkLst_VINo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_VINo")), "ChkLst_VINo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_VINo"), Value, "ChkLst_VINo")
            End Set
        End Property

        Public Property ChkLst_ViaggiNo() As String
            Get
                Return MyBase.GetFieldString((Me("ChkLst_ViaggiNo")), "ChkLst_ViaggiNo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChkLst_ViaggiNo"), Value, "ChkLst_ViaggiNo")
            End Set
        End Property

        ''' <summary>
        ''' ConsideraVersato is an Int16 column, read through GetFieldShort and written as Short.
        ''' </summary>
        Public Property ConsideraVersato() As Short
            Get
                Return MyBase.GetFieldShort((Me("ConsideraVersato")), "ConsideraVersato")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("ConsideraVersato"), Value, "ConsideraVersato")
            End Set
        End Property

        ''' <summary>
        ''' GestF24 is an Int16 column, read and written as Short.
        ''' </summary>
        Public Property GestF24() As Short
            Get
                Return MyBase.GetFieldShort((Me("GestF24")), "GestF24")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("GestF24"), Value, "GestF24")
            End Set
        End Property

        ''' <summary>
        ''' PronSta is a one-character flag that also has a column accessor on the table.
        ''' </summary>
        Public Property PronSta() As String
            Get
                Return MyBase.GetFieldString((Me("PronSta")), "PronSta")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("PronSta"), Value, "PronSta")
            End Set
        End Property

        Public Property Ricalcolo() As String
            Get
                Return MyBase.GetFieldString((Me("Ricalcolo")), "Ricalcolo")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Ricalcolo"), Value, "Ricalcolo")
            End Set
        End Property

        ''' <summary>
        ''' RichA and the other Rich… properties store a single character each.
        ''' </summary>
        Public Property RichA() As String
            Get
                Return MyBase.GetFieldString((Me("RichA")), "RichA")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RichA"), Value, "RichA")
            End Set
        End Property

        Public Property RichA_S3A() As String
            Get
                Return MyBase.GetFieldString((Me("RichA_S3A")), "RichA_S3A")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RichA_S3A"), Value, "RichA_S3A")
            End Set
        End Property

        Public Property RichC() As String
            Get
                Return MyBase.GetFieldString((Me("RichC")), "RichC")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RichC"), Value, "RichC")
            End Set
        End Property

        Public Property RichE() As String
            Get
                Return MyBase.GetFieldString((Me("RichE")), "RichE")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RichE"), Value, "RichE")
            End Set
        End Property

        Public Property RichF() As String
            Get
                Return MyBase.GetFieldString((Me("RichF")), "RichF")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RichF"), Value, "RichF")
            End Set
        End Property

        Public Property RichF_S1() As String
            Get
                Return MyBase.GetFieldString((Me("RichF_S1")), "RichF_S1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RichF_S1"), Value, "RichF_S1")
            End Set
        End Property

        Public Property RichF_S2() As String
            Get
                Return MyBase.GetFieldString((Me("RichF_S2")), "RichF_S2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RichF_S2"), Value, "RichF_S2")
            End Set
        End Property

        Public Property RichF_S6() As String
            Get
                Return MyBase.GetFieldString((Me("RichF_S6")), "RichF_S6")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RichF_S6"), Value, "RichF_S6")
            End Set
        End Property

        Public Property RichH() As String
            Get
                Return MyBase.GetFieldString((Me("RichH")), "RichH")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RichH"), Value, "RichH")
            End Set
        End Property

        Public Property RichJ() As String
            Get
                Return MyBase.GetFieldString((Me("RichJ")), "RichJ")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RichJ"), Value, "RichJ")
            End Set
        End Property

        Public Property RichK() As String
            Get
                Return MyBase.GetFieldString((Me("RichK")), "RichK")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RichK"), Value, "RichK")
            End Set
        End Property

        Public Property RichL() As String
            Get
                Return MyBase.GetFieldString((Me("RichL")), "RichL")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RichL"), Value, "RichL")
            End Set
        End Property

        Public Property RichO() As String
            Get
                Return MyBase.GetFieldString((Me("RichO")), "RichO")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RichO"), Value, "RichO")
            End Set
        End Property

        Public Property RichT() As String
            Get
                Return MyBase.GetFieldString((Me("RichT")), "RichT")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RichT"), Value, "RichT")
            End Set
        End Property

        Public Property RichVM() As String
            Get
                Return MyBase.GetFieldString((Me("RichVM")), "RichVM")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("RichVM"), Value, "RichVM")
            End Set
        End Property

        ''' <summary>
        ''' TipoPred is an Int16 column.
        ''' </summary>
        Public Property TipoPred() As Short
            Get
                Return MyBase.GetFieldShort((Me("TipoPred")), "TipoPred")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("TipoPred"), Value, "TipoPred")
            End Set
        End Property

        ''' <summary>
        ''' Var_Data allows 8 characters and is returned as stored, without parsing.
        ''' </summary>
        Public Property Var_Data() As String
            Get
                Return MyBase.GetFieldString((Me("Var_Data")), "Var_Data")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Var_Data"), Value, "Var_Data")
            End Set
        End Property

        Public Property Var_DataAntiE() As String
            Get
                Return MyBase.GetFieldString((Me("Var_DataAntiE")), "Var_DataAntiE")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Var_DataAntiE"), Value, "Var_DataAntiE")
            End Set
        End Property

        Public Property Var_DataContab() As String
            Get
                Return MyBase.GetFieldString((Me("Var_DataContab")), "Var_DataContab")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Var_DataContab"), Value, "Var_DataContab")
            End Set
        End Property

        ''' <summary>
        ''' Var_Ora allows 6 characters, and a seventh makes the column reject the value.
        ''' </summary>
        Public Property Var_Ora() As String
            Get
                Return MyBase.GetFieldString((Me("Var_Ora")), "Var_Ora")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Var_Ora"), Value, "Var_Ora")
            End Set
        End Property

        Public Property Var_OraAntiE() As String
            Get
                Return MyBase.GetFieldString((Me("Var_OraAntiE")), "Var_OraAntiE")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Var_OraAntiE"), Value, "Var_OraAntiE")
            End Set
        End Property

        Public Property Var_OraContab() As String
            Get
                Return MyBase.GetFieldString((Me("Var_OraContab")), "Var_OraContab")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Var_OraContab"), Value, "Var_OraContab")
            End Set
        End Property

        ''' <summary>
        ''' Var_SiglaOp allows 20 characters.
        ''' </summary>
        Public Property Var_SiglaOp() As String
            Get
                Return MyBase.GetFieldString((Me("Var_SiglaOp")), "Var_SiglaOp")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Var_SiglaOp"), Value, "Var_SiglaOp")
            End Set
        End Property

        ''' <summary>
        ''' VersTrimMen is the last Int16 column and the last typed property of IVA_088.
        ''' </summary>
        Public Property VersTrimMen() As Short
            Get
                Return MyBase.GetFieldShort((Me("VersTrimMen")), "VersTrimMen")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("VersTrimMen"), Value, "VersTrimMen")
            End Set
        End Property
    End Class

End Class
