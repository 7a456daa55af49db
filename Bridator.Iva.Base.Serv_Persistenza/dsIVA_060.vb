' Defines a typed DataSet holding one table, IVA_060, with its typed table and typed row classes,
' so callers read and write each column through named, typed members instead of looking columns up
' by string. The dataset either builds the table from its compiled column list or, when
' deserialized, rebuilds it from an embedded XML schema and then rebinds its cached references.
' The table class owns every column definition, the three-part unique key over ChiavePadre,
' ChiaveCustom and Sys_NumArc, and lookup by that key. The row class caches its typed table and
' routes each property through base-class field helpers. Any path that swaps in new table or
' column objects, such as deserialization or Clone, must be followed by InitVars, because every
' member reads cached fields instead of searching by name.
#Region "Imports"

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase

#End Region

''' <summary>
''' Typed dataset built on DataSetBase. Its single table is reached through the _IVA_060 property,
''' and GetTabellaByType lets generic code fetch it by runtime type. The Serializable attribute
''' pairs with the protected (SerializationInfo, StreamingContext) constructor below, which is the
''' deserialization entry point. DebuggerStepThrough makes the debugger step over its members
''' instead of into them.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class dsIVA_060
    Inherits DataSetBase

#Region "Codice generato"

#Region "Dichiarazione delle variabili"

    ''' <summary>
    ''' Cached reference to the IVA_060 table. InitClass sets it when the dataset is built in code,
    ''' and InitVars sets it after deserialization or cloning. The _IVA_060 property returns it, so
    ''' it stays Nothing when a deserialized schema had no IVA_060 table.
    ''' </summary>
    Private dtIVA_060 As _IVA_060DataTable

#End Region

#Region "Inizializzazioni"

    ''' <summary>
    ''' Builds an empty dataset from the compiled definitions. InitClass adds the table and its
    ''' columns, so _IVA_060 and all its column properties are usable as soon as construction ends,
    ''' and no InitVars call is needed on this path.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the payload carries an XmlSchema string, the table shape
    ''' is taken from that schema. Otherwise the compiled definition from InitClass is used. In both
    ''' cases the row data is read last by GetSerializationData, once the tables exist to receive
    ''' it.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The entry must be present in info, or GetValue throws. A stored null comes back as
        ' Nothing and selects the InitClass branch below.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        Dim ds As DataSet
        If Not strSchema Is Nothing Then
            ' The schema is first read into a throwaway DataSet, so its table definition can be
            ' inspected before anything is added to this instance.
            ds = New DataSet
            Dim xmlReader As New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema))
            ' The reader refuses DTDs and has no resolver, so reading the schema string cannot
            ' pull in a document type definition or fetch any external resource.
            xmlReader.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            xmlReader.XmlResolver = Nothing
            ' Only schema is loaded here. The temporary dataset holds table and column definitions
            ' but no rows.
            ds.ReadXmlSchema(xmlReader)
            ' When the schema contains IVA_060, an empty typed table with that name is added
            ' first, so the merge below fills this typed class instead of creating a plain
            ' DataTable. If the schema lacks the table, nothing is added here and dtIVA_060 ends
            ' up Nothing after InitVars.
            If ds.Tables("IVA_060") Is Nothing = False Then Me.Tables.Add(New _IVA_060DataTable(ds.Tables("IVA_060")))
            ' Name and constraint mode are copied from the schema, so the rebuilt dataset matches
            ' the one that was serialized rather than the defaults set by InitClass.
            DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merging the schema-only dataset with MissingSchemaAction.Add copies into this
            ' dataset any tables and columns it lacks. That is how the typed IVA_060 table added
            ' above receives its column definitions. preserveChanges False has no rows to affect
            ' at this point.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Columns now exist by name, so InitVars can bind the cached table field and the
            ' table's column fields. Without it every column property would return Nothing, and
            ' every row accessor would fail.
            InitVars()
        Else
            ' No schema was stored, so the table is built from the compiled column list. That
            ' already sets dtIVA_060 and all column fields, so InitVars is not needed here.
            InitClass()
        End If
        ' Reads the serialized row data into the tables that now exist. It must come after both
        ' branches, so the table structure is in place before rows arrive.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dtIVA_060 to whatever table named IVA_060 the Tables collection currently holds,
    ''' then asks that table to rebind its own column fields. It is needed after any step that
    ''' replaces table objects, such as deserialization or Clone.
    ''' </summary>
    Friend Sub InitVars()

        ' The string indexer returns Nothing when no table has that name, and CType of Nothing is
        ' Nothing, so the guard below then skips the column rebinding. A table with that name but
        ' of another class would make this CType throw InvalidCastException.
        dtIVA_060 = CType(Me.Tables("IVA_060"), _IVA_060DataTable)

        ' Guard for the missing-table case. Without it, a schema lacking IVA_060 would raise a
        ' NullReferenceException here.
        If Not dtIVA_060 Is Nothing Then dtIVA_060.InitVars()

    End Sub

    ''' <summary>
    ''' Builds the dataset from scratch. It fixes the dataset name, turns constraint checking on,
    ''' and adds a freshly built IVA_060 table whose own InitClass creates all the columns and the
    ''' key.
    ''' </summary>
    Private Sub InitClass()

        ' DataSetName is the root element name used when the dataset is written or read as XML.
        DataSetName = "dsIVA_060"

        ' With constraints enforced, the unique key and the non-null columns of IVA_060 are
        ' checked at the moment rows are added or changed, not deferred until constraints are
        ' switched back on.
        Me.EnforceConstraints = True

        ' The field is assigned and then the same object is added to Tables, so the cached
        ' reference and the collection entry are one object.
        Me.dtIVA_060 = New _IVA_060DataTable
        Me.Tables.Add(Me.dtIVA_060)

    End Sub

#End Region

#Region "Metodi"

    ''' <summary>
    ''' Returning False keeps the designer serializer from emitting the Tables collection. The
    ''' constructors create the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Likewise keeps the designer from emitting Relations. None are defined in this dataset.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when none matches.
    ''' Because the test is exact type equality, passing a base type such as DataTableBase does not
    ''' match a derived table. Among the tables built by this class, GetType(_IVA_060DataTable)
    ''' finds IVA_060.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        Dim dtbl As DataTable
        For Each dtbl In Me.Tables
            ' Object.Equals on two Type objects is true only for the same type. The loop returns
            ' on the first hit, so if two tables share a type, the earlier one in the collection
            ' wins.
            If Object.Equals(dtbl.GetType, objtype) Then
                Return CType(dtbl, DataTableBase)
            End If
        Next

        ' Reached when no table's type matches, including when Tables is empty.
        Return Nothing

    End Function

#End Region

#Region "Datasets"

    ''' <summary>
    ''' Typed access to the IVA_060 table through the cached field. It is Nothing only when a
    ''' deserialized schema lacked that table.
    ''' </summary>
    Public ReadOnly Property _IVA_060() As _IVA_060DataTable
        Get
            Return dtIVA_060
        End Get
    End Property

#End Region

#Region "Override di sistema"

    ''' <summary>
    ''' MyBase.Clone copies the schema, without rows, into a new instance of this class. InitVars
    ''' then re-reads the copy's IVA_060 table by name, so the copy's field and the table's column
    ''' fields refer to the copy's own objects and not to any set during its construction.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The cast holds because the base clone creates an instance of the same runtime class as
        ' the original.
        Dim cln As dsIVA_060 = CType(MyBase.Clone(), dsIVA_060)
        cln.InitVars()
        Return cln
    End Function

#End Region

#End Region

#Region "------------------------------------------------------------------- CLASSI DATATABLE --------------------------------------------------------------------------------"

    ''' <summary>
    ''' Typed IVA_060 table. It defines every column and the unique key, exposes each column as a
    ''' property, and makes the DataTable create _IVA_060Row objects. It implements IEnumerable, so
    ''' For Each over the table walks its rows directly without going through Rows.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_060DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' One cached DataColumn per column. InitClass fills these fields when the table is built
        ''' in code, and InitVars fills them when columns come from a schema or a clone. The column
        ''' properties and every row accessor read these fields and never look a column up by name.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcForzaDati As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodComp As DataColumn
        Private dcCompIva As DataColumn
        Private dcGenerata As DataColumn
        Private dcA_VolAff As DataColumn
        Private dcA_Perc As DataColumn
        Private dcA_Minimo As DataColumn
        Private dcA_Massimo As DataColumn
        Private dcA_CalTotale As DataColumn
        Private dcA_Totale As DataColumn
        Private dcB_VLVX As DataColumn
        Private dcB_VA As DataColumn
        Private dcB_VC As DataColumn
        Private dcB_VD As DataColumn
        Private dcB_VE As DataColumn
        Private dcB_VF As DataColumn
        Private dcB_VF_NoRegSpec As DataColumn
        Private dcB_VF_Viaggi As DataColumn
        Private dcB_VF_RegSpec As DataColumn
        Private dcB_VF_OpEsenti As DataColumn
        Private dcB_VF_Agriturismo As DataColumn
        Private dcB_VF_OpAgr As DataColumn
        Private dcB_VF_SpettViagg As DataColumn
        Private dcB_VF_AgrConnes As DataColumn
        Private dcB_VF_ImpAgr As DataColumn
        Private dcB_VF_ProspRett As DataColumn
        Private dcB_VF_Enoturismo As DataColumn
        Private dcB_VF_Oleoturismo As DataColumn
        Private dcB_VT As DataColumn
        Private dcB_VJ As DataColumn
        Private dcB_VH As DataColumn
        Private dcB_VM As DataColumn
        Private dcB_VK As DataColumn
        Private dcB_VN As DataColumn
        Private dcB_VO As DataColumn
        Private dcB_VG As DataColumn
        Private dcB_VP As DataColumn
        Private dcB_ModAggIVA As DataColumn
        Private dcB_MOD26PR As DataColumn
        Private dcB_Bar74Bis As DataColumn
        Private dcB_Mod74Bis As DataColumn
        Private dcB_SP_Postali As DataColumn
        Private dcB_Totale As DataColumn
        Private dcQuoFissaInd As DataColumn
        Private dcQuoFissaInvio As DataColumn
        Private dcC_Totale As DataColumn
        Private dcCalcTot As DataColumn
        Private dcMaxImpo As DataColumn
        Private dcComp_A As DataColumn
        Private dcComp_B As DataColumn
        Private dcComp_C As DataColumn
        Private dcImponibile As DataColumn
        Private dcPagato As DataColumn
        Private dcB_VQ As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds a complete table named IVA_060 with all columns and the key. The base-class
        ''' settings that follow get the same values as in the other constructor, so a table built
        ''' either way carries identical settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_060")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a schema. Only the name is taken from the given table, which
        ''' is neither stored nor copied, and no columns are created here. The columns arrive later
        ''' through the dataset's Merge, after which InitVars must bind the fields.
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
        ''' Binds each column field to the column of the same name now in Columns. The string
        ''' indexer returns Nothing for an absent name, so a column missing from a loaded schema
        ''' leaves its field Nothing. The matching property of every row then throws when used.
        ''' Called by the dataset's InitVars and by Clone.
        ''' </summary>
        Friend Sub InitVars()

            ' The names here must match those given in InitClass. If a column is renamed in one
            ' place only, its field is left Nothing after any schema load or clone.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcForzaDati = Me.Columns("ForzaDati")
            dcCalcolo = Me.Columns("Calcolo")
            dcCodComp = Me.Columns("CodComp")
            dcCompIva = Me.Columns("CompIva")
            dcGenerata = Me.Columns("Generata")
            dcA_VolAff = Me.Columns("A_VolAff")
            dcA_Perc = Me.Columns("A_Perc")
            dcA_Minimo = Me.Columns("A_Minimo")
            dcA_Massimo = Me.Columns("A_Massimo")
            dcA_CalTotale = Me.Columns("A_CalTotale")
            dcA_Totale = Me.Columns("A_Totale")
            dcB_VLVX = Me.Columns("B_VLVX")
            dcB_VA = Me.Columns("B_VA")
            dcB_VC = Me.Columns("B_VC")
            dcB_VD = Me.Columns("B_VD")
            dcB_VE = Me.Columns("B_VE")
            dcB_VF = Me.Columns("B_VF")
            dcB_VF_NoRegSpec = Me.Columns("B_VF_NoRegSpec")
            dcB_VF_Viaggi = Me.Columns("B_VF_Viaggi")
            dcB_VF_RegSpec = Me.Columns("B_VF_RegSpec")
            dcB_VF_OpEsenti = Me.Columns("B_VF_OpEsenti")
            dcB_VF_Agriturismo = Me.Columns("B_VF_Agriturismo")
            dcB_VF_OpAgr = Me.Columns("B_VF_OpAgr")
            dcB_VF_SpettViagg = Me.Columns("B_VF_SpettViagg")
            dcB_VF_AgrConnes = Me.Columns("B_VF_AgrConnes")
            dcB_VF_ImpAgr = Me.Columns("B_VF_ImpAgr")
            dcB_VF_ProspRett = Me.Columns("B_VF_ProspRett")
            dcB_VF_Enoturismo = Me.Columns("B_VF_Enoturismo")
            dcB_VF_Oleoturismo = Me.Columns("B_VF_Oleoturismo")
            dcB_VT = Me.Columns("B_VT")
            dcB_VJ = Me.Columns("B_VJ")
            dcB_VH = Me.Columns("B_VH")
            dcB_VM = Me.Columns("B_VM")
            dcB_VK = Me.Columns("B_VK")
            dcB_VN = Me.Columns("B_VN")
            dcB_VO = Me.Columns("B_VO")
            dcB_VG = Me.Columns("B_VG")
            dcB_VP = Me.Columns("B_VP")
            dcB_ModAggIVA = Me.Columns("B_ModAggIVA")
            dcB_MOD26PR = Me.Columns("B_MOD26PR")
            dcB_Bar74Bis = Me.Columns("B_Bar74Bis")
            dcB_Mod74Bis = Me.Columns("B_Mod74Bis")
            dcB_SP_Postali = Me.Columns("B_SP_Postali")
            dcB_Totale = Me.Columns("B_Totale")
            dcQuoFissaInd = Me.Columns("QuoFissaInd")
            dcQuoFissaInvio = Me.Columns("QuoFissaInvio")
            dcC_Totale = Me.Columns("C_Totale")
            dcCalcTot = Me.Columns("CalcTot")
            dcMaxImpo = Me.Columns("MaxImpo")
            dcComp_A = Me.Columns("Comp_A")
            dcComp_B = Me.Columns("Comp_B")
            dcComp_C = Me.Columns("Comp_C")
            dcImponibile = Me.Columns("Imponibile")
            dcPagato = Me.Columns("Pagato")
            dcB_VQ = Me.Columns("B_VQ")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Creates every column in a fixed order, which also sets the column order of each row,
        ''' then adds the unique key. String columns get a MaxLength, so the DataTable rejects a
        ''' longer value with an ArgumentException. Numeric columns are Decimal, Int16 or Int32, and
        ''' only Sys_Identity and Sys_NumDic are declared non-null here.
        ''' </summary>
        Private Sub InitClass()

            ' Each column is created with no expression (Nothing) and MappingType.Element, so it
            ' holds stored values only, and its value is written as a child element when the table
            ' is saved as XML.
            dcFLAG = New DataColumn("FLAG", _
                                    GetType(System.String), _
                                    Nothing, _
                                    MappingType.Element)
            ' One-character limit. A value such as "AB" is rejected, while "A" or an empty string
            ' is accepted.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", _
                                    GetType(System.String), _
                                    Nothing, _
                                    MappingType.Element)
            ' At most six characters. The column is a plain String, so nothing here checks its
            ' content format beyond that length.
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", _
                                    GetType(System.String), _
                                    Nothing, _
                                    MappingType.Element)
            ' At most four characters, with no check on content beyond length.
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", _
                                    GetType(System.String), _
                                    Nothing, _
                                    MappingType.Element)
            ' One-character limit, the same as FLAG.
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            dcChiavePadre = New DataColumn("ChiavePadre", _
                                    GetType(System.String), _
                                    Nothing, _
                                    MappingType.Element)
            ' First key column, at most four characters. The PK entry in ExtendedProperties is
            ' only metadata carried on the column. The actual uniqueness and the Find lookup come
            ' from the constraint added at the end of InitClass.
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", _
                                    GetType(System.String), _
                                    Nothing, _
                                    MappingType.Element)
            ' Second key column, at most seven characters, tagged in ExtendedProperties the same
            ' way as ChiavePadre.
            dcChiaveCustom.MaxLength = 7
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            dcForzaDati = New DataColumn("ForzaDati", _
                                    GetType(System.String), _
                                    Nothing, _
                                    MappingType.Element)
            ' One-character limit.
            dcForzaDati.MaxLength = 1
            Me.Columns.Add(dcForzaDati)

            ' Int16 column. Its row setter accepts only 0, 1 or 2 and refuses any other value.
            dcCalcolo = New DataColumn("Calcolo", _
                                    GetType(System.Int16), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcCalcolo)

            dcCodComp = New DataColumn("CodComp", _
                                    GetType(System.String), _
                                    Nothing, _
                                    MappingType.Element)
            ' At most ten characters.
            dcCodComp.MaxLength = 10
            Me.Columns.Add(dcCodComp)

            ' Decimal columns like this one have no precision, scale or range limit set here. On
            ' the row, each has a read-write property and a read-only overload that takes
            ' bolNegative.
            dcCompIva = New DataColumn("CompIva", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcCompIva)

            dcGenerata = New DataColumn("Generata", _
                                    GetType(System.String), _
                                    Nothing, _
                                    MappingType.Element)
            ' One-character limit.
            dcGenerata.MaxLength = 1
            Me.Columns.Add(dcGenerata)

            ' A_VolAff through A_Massimo are independent Decimal cells. Nothing in this file
            ' computes one from another.
            dcA_VolAff = New DataColumn("A_VolAff", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcA_VolAff)

            dcA_Perc = New DataColumn("A_Perc", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcA_Perc)

            dcA_Minimo = New DataColumn("A_Minimo", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcA_Minimo)

            dcA_Massimo = New DataColumn("A_Massimo", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcA_Massimo)

            ' Int16 column. Unlike Calcolo and CalcTot, its row setter passes on any Int16 value
            ' without a range check.
            dcA_CalTotale = New DataColumn("A_CalTotale", _
                                    GetType(System.Int16), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcA_CalTotale)

            ' Stored like any other Decimal column. Nothing in the row or table class derives it
            ' from the other A_ cells.
            dcA_Totale = New DataColumn("A_Totale", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcA_Totale)

            ' The B_ Decimal columns from here on are all defined the same way: no expression,
            ' element mapping, and no length or range limits.
            dcB_VLVX = New DataColumn("B_VLVX", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VLVX)

            dcB_VA = New DataColumn("B_VA", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VA)

            dcB_VC = New DataColumn("B_VC", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VC)

            dcB_VD = New DataColumn("B_VD", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VD)

            dcB_VE = New DataColumn("B_VE", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VE)

            ' B_VF and the B_VF_ columns after it are separate cells. Nothing in this file sums
            ' them or derives one from the others.
            dcB_VF = New DataColumn("B_VF", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VF)

            dcB_VF_NoRegSpec = New DataColumn("B_VF_NoRegSpec", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VF_NoRegSpec)

            dcB_VF_Viaggi = New DataColumn("B_VF_Viaggi", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VF_Viaggi)

            dcB_VF_RegSpec = New DataColumn("B_VF_RegSpec", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VF_RegSpec)

            dcB_VF_OpEsenti = New DataColumn("B_VF_OpEsenti", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VF_OpEsenti)

            dcB_VF_Agriturismo = New DataColumn("B_VF_Agriturismo", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VF_Agriturismo)

            dcB_VF_OpAgr = New DataColumn("B_VF_OpAgr", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VF_OpAgr)

            dcB_VF_SpettViagg = New DataColumn("B_VF_SpettViagg", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VF_SpettViagg)

            dcB_VF_AgrConnes = New DataColumn("B_VF_AgrConnes", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VF_AgrConnes)

            dcB_VF_ImpAgr = New DataColumn("B_VF_ImpAgr", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VF_ImpAgr)

            dcB_VF_ProspRett = New DataColumn("B_VF_ProspRett", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VF_ProspRett)

            dcB_VF_Enoturismo = New DataColumn("B_VF_Enoturismo", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VF_Enoturismo)

            dcB_VF_Oleoturismo = New DataColumn("B_VF_Oleoturismo", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VF_Oleoturismo)

            dcB_VT = New DataColumn("B_VT", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VT)

            dcB_VJ = New DataColumn("B_VJ", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VJ)

            dcB_VH = New DataColumn("B_VH", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VH)

            dcB_VM = New DataColumn("B_VM", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VM)

            dcB_VK = New DataColumn("B_VK", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VK)

            dcB_VN = New DataColumn("B_VN", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VN)

            dcB_VO = New DataColumn("B_VO", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VO)

            dcB_VG = New DataColumn("B_VG", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VG)

            dcB_VP = New DataColumn("B_VP", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VP)

            dcB_ModAggIVA = New DataColumn("B_ModAggIVA", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_ModAggIVA)

            dcB_MOD26PR = New DataColumn("B_MOD26PR", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_MOD26PR)

            ' One of the few String columns in the B_ group, limited to one character. Its row
            ' property has no bolNegative overload, because those exist only for Decimal columns.
            dcB_Bar74Bis = New DataColumn("B_Bar74Bis", _
                                    GetType(System.String), _
                                    Nothing, _
                                    MappingType.Element)
            dcB_Bar74Bis.MaxLength = 1
            Me.Columns.Add(dcB_Bar74Bis)

            dcB_Mod74Bis = New DataColumn("B_Mod74Bis", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_Mod74Bis)

            dcB_SP_Postali = New DataColumn("B_SP_Postali", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_SP_Postali)

            ' Stored directly. Nothing in this file computes it from the other B_ cells.
            dcB_Totale = New DataColumn("B_Totale", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_Totale)

            dcQuoFissaInd = New DataColumn("QuoFissaInd", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcQuoFissaInd)

            dcQuoFissaInvio = New DataColumn("QuoFissaInvio", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcQuoFissaInvio)

            dcC_Totale = New DataColumn("C_Totale", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcC_Totale)

            ' Int16 with the same 0, 1 or 2 check in its row setter as Calcolo.
            dcCalcTot = New DataColumn("CalcTot", _
                                    GetType(System.Int16), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcCalcTot)

            dcMaxImpo = New DataColumn("MaxImpo", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcMaxImpo)

            ' Comp_A, Comp_B and Comp_C are each one-character strings.
            dcComp_A = New DataColumn("Comp_A", _
                                    GetType(System.String), _
                                    Nothing, _
                                    MappingType.Element)
            dcComp_A.MaxLength = 1
            Me.Columns.Add(dcComp_A)

            dcComp_B = New DataColumn("Comp_B", _
                                    GetType(System.String), _
                                    Nothing, _
                                    MappingType.Element)
            dcComp_B.MaxLength = 1
            Me.Columns.Add(dcComp_B)

            dcComp_C = New DataColumn("Comp_C", _
                                    GetType(System.String), _
                                    Nothing, _
                                    MappingType.Element)
            dcComp_C.MaxLength = 1
            Me.Columns.Add(dcComp_C)

            dcImponibile = New DataColumn("Imponibile", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcImponibile)

            dcPagato = New DataColumn("Pagato", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcPagato)

            dcB_VQ = New DataColumn("B_VQ", _
                                    GetType(System.Decimal), _
                                    Nothing, _
                                    MappingType.Element)
            Me.Columns.Add(dcB_VQ)

            ' Third key column, at most three characters. The key constraint below is created as
            ' primary key, so this column, like ChiavePadre and ChiaveCustom, must hold a value
            ' before a row is added.
            dcSys_NumArc = New DataColumn("Sys_NumArc", _
                                    GetType(System.String), _
                                    Nothing, _
                                    MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            ' Int32 counter filled by the table. AllowDBNull is False, and with seed 1 and step 1
            ' a new empty table numbers its rows 1, 2, 3 and so on. It is not part of the key, so
            ' FindByKey cannot locate a row by it.
            dcSys_Identity = New DataColumn("Sys_Identity", _
                                    GetType(System.Int32), _
                                    Nothing, _
                                    MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", _
                                    GetType(System.Int32), _
                                    Nothing, _
                                    MappingType.Element)
            ' Non-null Int32 with no default value. A row must have Sys_NumDic set before it is
            ' added, or the add fails with NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)


            ' Unique key named UqcIVA_060 over ChiavePadre, ChiaveCustom and Sys_NumArc, in that
            ' order. Passing True makes it the table's primary key, which also makes those columns
            ' non-null and enables Rows.Find in FindByKey. Adding a row whose three values equal
            ' an existing row's raises ConstraintException. A row that differs in any one of them,
            ' Sys_NumArc alone included, is accepted.
            Constraints.Add( _
                New UniqueConstraint("UqcIVA_060", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

#Region "Column Accessors"

        ''' <summary>
        ''' Column properties. Each returns the cached field for its column without searching
        ''' Columns, so it reflects whatever InitClass or the last InitVars set. The row class uses
        ''' them both to index its cells and to get the column name it passes to the base-class
        ''' helpers.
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

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CodCompColumn() As DataColumn
            Get
                Return dcCodComp
            End Get
        End Property

        Public ReadOnly Property CompIvaColumn() As DataColumn
            Get
                Return dcCompIva
            End Get
        End Property

        Public ReadOnly Property GenerataColumn() As DataColumn
            Get
                Return dcGenerata
            End Get
        End Property

        Public ReadOnly Property A_VolAffColumn() As DataColumn
            Get
                Return dcA_VolAff
            End Get
        End Property

        Public ReadOnly Property A_PercColumn() As DataColumn
            Get
                Return dcA_Perc
            End Get
        End Property

        Public ReadOnly Property A_MinimoColumn() As DataColumn
            Get
                Return dcA_Minimo
            End Get
        End Property

        Public ReadOnly Property A_MassimoColumn() As DataColumn
            Get
                Return dcA_Massimo
            End Get
        End Property

        Public ReadOnly Property A_CalTotaleColumn() As DataColumn
            Get
                Return dcA_CalTotale
            End Get
        End Property

        Public ReadOnly Property A_TotaleColumn() As DataColumn
            Get
                Return dcA_Totale
            End Get
        End Property

        Public ReadOnly Property B_VLVXColumn() As DataColumn
            Get
                Return dcB_VLVX
            End Get
        End Property

        Public ReadOnly Property B_VAColumn() As DataColumn
            Get
                Return dcB_VA
            End Get
        End Property

        Public ReadOnly Property B_VCColumn() As DataColumn
            Get
                Return dcB_VC
            End Get
        End Property

        Public ReadOnly Property B_VDColumn() As DataColumn
            Get
                Return dcB_VD
            End Get
        End Property

        Public ReadOnly Property B_VEColumn() As DataColumn
            Get
                Return dcB_VE
            End Get
        End Property

        Public ReadOnly Property B_VFColumn() As DataColumn
            Get
                Return dcB_VF
            End Get
        End Property

        Public ReadOnly Property B_VF_NoRegSpecColumn() As DataColumn
            Get
                Return dcB_VF_NoRegSpec
            End Get
        End Property

        Public ReadOnly Property B_VF_ViaggiColumn() As DataColumn
            Get
                Return dcB_VF_Viaggi
            End Get
        End Property

        Public ReadOnly Property B_VF_RegSpecColumn() As DataColumn
            Get
                Return dcB_VF_RegSpec
            End Get
        End Property

        Public ReadOnly Property B_VF_OpEsentiColumn() As DataColumn
            Get
                Return dcB_VF_OpEsenti
            End Get
        End Property

        Public ReadOnly Property B_VF_AgriturismoColumn() As DataColumn
            Get
                Return dcB_VF_Agriturismo
            End Get
        End Property

        Public ReadOnly Property B_VF_OpAgrColumn() As DataColumn
            Get
                Return dcB_VF_OpAgr
            End Get
        End Property

        Public ReadOnly Property B_VF_SpettViaggColumn() As DataColumn
            Get
                Return dcB_VF_SpettViagg
            End Get
        End Property

        Public ReadOnly Property B_VF_AgrConnesColumn() As DataColumn
            Get
                Return dcB_VF_AgrConnes
            End Get
        End Property

        Public ReadOnly Property B_VF_ImpAgrColumn() As DataColumn
            Get
                Return dcB_VF_ImpAgr
            End Get
        End Property

        Public ReadOnly Property B_VF_ProspRettColumn() As DataColumn
            Get
                Return dcB_VF_ProspRett
            End Get
        End Property

        Public ReadOnly Property B_VF_EnoturismoColumn() As DataColumn
            Get
                Return dcB_VF_Enoturismo
            End Get
        End Property

        Public ReadOnly Property B_VF_OleoturismoColumn() As DataColumn
            Get
                Return dcB_VF_Oleoturismo
            End Get
        End Property

        Public ReadOnly Property B_VTColumn() As DataColumn
            Get
                Return dcB_VT
            End Get
        End Property

        Public ReadOnly Property B_VJColumn() As DataColumn
            Get
                Return dcB_VJ
            End Get
        End Property

        Public ReadOnly Property B_VHColumn() As DataColumn
            Get
                Return dcB_VH
            End Get
        End Property

        Public ReadOnly Property B_VMColumn() As DataColumn
            Get
                Return dcB_VM
            End Get
        End Property

        Public ReadOnly Property B_VKColumn() As DataColumn
            Get
                Return dcB_VK
            End Get
        End Property

        Public ReadOnly Property B_VNColumn() As DataColumn
            Get
                Return dcB_VN
            End Get
        End Property

        Public ReadOnly Property B_VOColumn() As DataColumn
            Get
                Return dcB_VO
            End Get
        End Property

        Public ReadOnly Property B_VGColumn() As DataColumn
            Get
                Return dcB_VG
            End Get
        End Property

        Public ReadOnly Property B_VPColumn() As DataColumn
            Get
                Return dcB_VP
            End Get
        End Property

        Public ReadOnly Property B_ModAggIVAColumn() As DataColumn
            Get
                Return dcB_ModAggIVA
            End Get
        End Property

        Public ReadOnly Property B_MOD26PRColumn() As DataColumn
            Get
                Return dcB_MOD26PR
            End Get
        End Property

        Public ReadOnly Property B_Bar74BisColumn() As DataColumn
            Get
                Return dcB_Bar74Bis
            End Get
        End Property

        Public ReadOnly Property B_Mod74BisColumn() As DataColumn
            Get
                Return dcB_Mod74Bis
            End Get
        End Property

        Public ReadOnly Property B_SP_PostaliColumn() As DataColumn
            Get
                Return dcB_SP_Postali
            End Get
        End Property

        Public ReadOnly Property B_TotaleColumn() As DataColumn
            Get
                Return dcB_Totale
            End Get
        End Property

        Public ReadOnly Property QuoFissaIndColumn() As DataColumn
            Get
                Return dcQuoFissaInd
            End Get
        End Property

        Public ReadOnly Property QuoFissaInvioColumn() As DataColumn
            Get
                Return dcQuoFissaInvio
            End Get
        End Property

        Public ReadOnly Property C_TotaleColumn() As DataColumn
            Get
                Return dcC_Totale
            End Get
        End Property

        Public ReadOnly Property CalcTotColumn() As DataColumn
            Get
                Return dcCalcTot
            End Get
        End Property

        Public ReadOnly Property MaxImpoColumn() As DataColumn
            Get
                Return dcMaxImpo
            End Get
        End Property

        Public ReadOnly Property Comp_AColumn() As DataColumn
            Get
                Return dcComp_A
            End Get
        End Property

        Public ReadOnly Property Comp_BColumn() As DataColumn
            Get
                Return dcComp_B
            End Get
        End Property

        Public ReadOnly Property Comp_CColumn() As DataColumn
            Get
                Return dcComp_C
            End Get
        End Property

        Public ReadOnly Property ImponibileColumn() As DataColumn
            Get
                Return dcImponibile
            End Get
        End Property

        Public ReadOnly Property PagatoColumn() As DataColumn
            Get
                Return dcPagato
            End Get
        End Property

        Public ReadOnly Property B_VQColumn() As DataColumn
            Get
                Return dcB_VQ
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

#End Region

        ''' <summary>
        ''' Forwards Rows.Count. Rows marked deleted but not yet accepted are still counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Row at a zero-based position in Rows, cast to the typed row. An index outside 0 to Count
        ''' - 1 throws from the DataRowCollection indexer.
        ''' </summary>
        Public ReadOnly Property Item(ByVal index As Integer) As _IVA_060Row
            Get
                Return CType(Rows(index), _IVA_060Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone returns a table of this class with the same columns and constraints but no
        ''' rows. InitVars then binds the clone's column fields to the clone's own columns by name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_060DataTable = CType(MyBase.Clone(), _IVA_060DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Creates a detached row with this table's columns, typed as _IVA_060Row through
        ''' NewRowFromBuilder. The row is not in Rows until Add_IVA_060Row is called.
        ''' </summary>
        Public Function New_IVA_060Row() As _IVA_060Row
            Return CType(Me.NewRow(), _IVA_060Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it deleted.
        ''' No pending delete is kept for it.
        ''' </summary>
        Public Sub Remove_IVA_060Row(ByVal row As _IVA_060Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Appends a row, normally one made by New_IVA_060Row. ChiavePadre, ChiaveCustom,
        ''' Sys_NumArc and Sys_NumDic must hold values first. While constraints are enforced, a
        ''' duplicate three-part key raises ConstraintException.
        ''' </summary>
        Public Sub Add_IVA_060Row(ByVal row As _IVA_060Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows in collection order. Items come back typed as Object, so a For Each
        ''' variable declared as _IVA_060Row depends on the cast, which holds for rows this table
        ''' created.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, so rows made by NewRow, by loading or by
        ''' merging are all _IVA_060Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_060Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row class this table uses. It must agree with the class built in
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_060Row)
        End Function

        ''' <summary>
        ''' Looks up a row by its primary key. Values must be passed in the constraint's column
        ''' order, ChiavePadre, ChiaveCustom, Sys_NumArc, and Nothing comes back when no row
        ''' matches. Passing them in another order searches for a different key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String) As _IVA_060Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_060Row)
        End Function

    End Class

#End Region

#Region "-------------------------------------------------------------------Classi datarow -------------------------------------------------------------------"

    ''' <summary>
    ''' Typed row for IVA_060. Each property reads or writes one cell through the base-class
    ''' helpers, passing the cell reached through the cached column and that column's name. Decimal
    ''' columns also get a read-only overload taking bolNegative, which the plain getter calls with
    ''' False.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_060Row
        Inherits DataRowBase

        ''' <summary>
        ''' Table this row belongs to, cached once in the constructor. Every accessor reaches its
        ''' column objects through it.
        ''' </summary>
        Private dtIVA_060 As _IVA_060DataTable

        ''' <summary>
        ''' Normally called from the table's NewRowFromBuilder, where Table is an _IVA_060DataTable
        ''' and the cast succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dtIVA_060 = CType(Table, _IVA_060DataTable)
        End Sub

#Region "Field Accessors"

        ''' <summary>
        ''' String getters pass the cell value and column name to GetFieldString. String setters
        ''' pass the current cell, the new value and the name to SetField. The column accepts at
        ''' most one character.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return GetFieldString(Me(dtIVA_060.FLAGColumn), dtIVA_060.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtIVA_060.FLAGColumn), Value, dtIVA_060.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar holds at most six characters and OraVar at most four, as set in InitClass.
        ''' </summary>
        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dtIVA_060.DatVarColumn), dtIVA_060.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtIVA_060.DatVarColumn), Value, dtIVA_060.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dtIVA_060.OraVarColumn), dtIVA_060.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtIVA_060.OraVarColumn), Value, dtIVA_060.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dtIVA_060.FlagEditColumn), dtIVA_060.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtIVA_060.FlagEditColumn), Value, dtIVA_060.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Key column. A value that makes ChiavePadre, ChiaveCustom and Sys_NumArc equal to another
        ''' row's breaks the table's unique key.
        ''' </summary>
        Public Property ChiavePadre() As System.String
            Get
                Return GetFieldString(Me(dtIVA_060.ChiavePadreColumn), dtIVA_060.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtIVA_060.ChiavePadreColumn), Value, dtIVA_060.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second key column, up to seven characters. The same uniqueness rule applies as for
        ''' ChiavePadre.
        ''' </summary>
        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dtIVA_060.ChiaveCustomColumn), dtIVA_060.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtIVA_060.ChiaveCustomColumn), Value, dtIVA_060.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaDati() As System.String
            Get
                Return GetFieldString(Me(dtIVA_060.ForzaDatiColumn), dtIVA_060.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtIVA_060.ForzaDatiColumn), Value, dtIVA_060.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only 0, 1 or 2 is accepted. The check looks for the number's text inside "0|1|2". For an
        ''' Int16, the only texts found there are 0, 1 and 2: 3 gives "3", not found, and -1 gives
        ''' "-1", also not found. A rejected value shows a message box and leaves the stored value
        ''' unchanged.
        ''' </summary>
        Public Property Calcolo() As System.Int16
            Get
                Return GetFieldShort(Me(dtIVA_060.CalcoloColumn), dtIVA_060.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Int16 text has only digits and an optional minus sign, so the current culture
                ' does not change which values pass this test.
                If "0|1|2".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella IVA_060", Value.ToString))
                    ' Exit Property returns before SetField, so nothing is written and no
                    ' exception reaches the caller. The message box is the only sign of the
                    ' rejection.
                    Exit Property
                End If
                SetField(Me(dtIVA_060.CalcoloColumn), Value, dtIVA_060.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CodComp() As System.String
            Get
                Return GetFieldString(Me(dtIVA_060.CodCompColumn), dtIVA_060.CodCompColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtIVA_060.CodCompColumn), Value, dtIVA_060.CodCompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain Decimal getter. It calls GetFieldDec with False, so it returns the same as reading
        ''' CompIva(False).
        ''' </summary>
        Public Property CompIva() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.CompIvaColumn), dtIVA_060.CompIvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.CompIvaColumn), Value, dtIVA_060.CompIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that passes the caller's bolNegative straight to GetFieldDec. It has
        ''' no setter, so writes always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property CompIva(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.CompIvaColumn), dtIVA_060.CompIvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Generata() As System.String
            Get
                Return GetFieldString(Me(dtIVA_060.GenerataColumn), dtIVA_060.GenerataColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtIVA_060.GenerataColumn), Value, dtIVA_060.GenerataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The A_ Decimal accessors follow the same pair as CompIva: a read-write property using
        ''' False and a read-only overload forwarding bolNegative.
        ''' </summary>
        Public Property A_VolAff() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.A_VolAffColumn), dtIVA_060.A_VolAffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.A_VolAffColumn), Value, dtIVA_060.A_VolAffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A_VolAff(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.A_VolAffColumn), dtIVA_060.A_VolAffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_Perc() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.A_PercColumn), dtIVA_060.A_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.A_PercColumn), Value, dtIVA_060.A_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A_Perc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.A_PercColumn), dtIVA_060.A_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_Minimo() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.A_MinimoColumn), dtIVA_060.A_MinimoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.A_MinimoColumn), Value, dtIVA_060.A_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A_Minimo(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.A_MinimoColumn), dtIVA_060.A_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_Massimo() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.A_MassimoColumn), dtIVA_060.A_MassimoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.A_MassimoColumn), Value, dtIVA_060.A_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A_Massimo(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.A_MassimoColumn), dtIVA_060.A_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 accessor read through GetFieldShort. Unlike Calcolo and CalcTot, its setter has no
        ''' range check and passes any Int16 straight to SetField.
        ''' </summary>
        Public Property A_CalTotale() As System.Int16
            Get
                Return GetFieldShort(Me(dtIVA_060.A_CalTotaleColumn), dtIVA_060.A_CalTotaleColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dtIVA_060.A_CalTotaleColumn), Value, dtIVA_060.A_CalTotaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read and written like any other Decimal cell. Nothing in this class computes A_Totale
        ''' from the other A_ values.
        ''' </summary>
        Public Property A_Totale() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.A_TotaleColumn), dtIVA_060.A_TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.A_TotaleColumn), Value, dtIVA_060.A_TotaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A_Totale(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.A_TotaleColumn), dtIVA_060.A_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every B_ Decimal accessor from here follows the same pair: a read-write property and a
        ''' read-only bolNegative overload, both indexing the row with the cached column object.
        ''' </summary>
        Public Property B_VLVX() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VLVXColumn), dtIVA_060.B_VLVXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VLVXColumn), Value, dtIVA_060.B_VLVXColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VLVX(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VLVXColumn), dtIVA_060.B_VLVXColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VA() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VAColumn), dtIVA_060.B_VAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VAColumn), Value, dtIVA_060.B_VAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VA(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VAColumn), dtIVA_060.B_VAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VC() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VCColumn), dtIVA_060.B_VCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VCColumn), Value, dtIVA_060.B_VCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VC(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VCColumn), dtIVA_060.B_VCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VD() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VDColumn), dtIVA_060.B_VDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VDColumn), Value, dtIVA_060.B_VDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VD(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VDColumn), dtIVA_060.B_VDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VE() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VEColumn), dtIVA_060.B_VEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VEColumn), Value, dtIVA_060.B_VEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VE(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VEColumn), dtIVA_060.B_VEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' B_VF and the B_VF_ accessors after it each touch only their own cell. Writing one never
        ''' updates another.
        ''' </summary>
        Public Property B_VF() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VFColumn), dtIVA_060.B_VFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VFColumn), Value, dtIVA_060.B_VFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VF(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VFColumn), dtIVA_060.B_VFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VF_NoRegSpec() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_NoRegSpecColumn), dtIVA_060.B_VF_NoRegSpecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VF_NoRegSpecColumn), Value, dtIVA_060.B_VF_NoRegSpecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VF_NoRegSpec(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_NoRegSpecColumn), dtIVA_060.B_VF_NoRegSpecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VF_Viaggi() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_ViaggiColumn), dtIVA_060.B_VF_ViaggiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VF_ViaggiColumn), Value, dtIVA_060.B_VF_ViaggiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VF_Viaggi(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_ViaggiColumn), dtIVA_060.B_VF_ViaggiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VF_RegSpec() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_RegSpecColumn), dtIVA_060.B_VF_RegSpecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VF_RegSpecColumn), Value, dtIVA_060.B_VF_RegSpecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VF_RegSpec(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_RegSpecColumn), dtIVA_060.B_VF_RegSpecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VF_OpEsenti() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_OpEsentiColumn), dtIVA_060.B_VF_OpEsentiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VF_OpEsentiColumn), Value, dtIVA_060.B_VF_OpEsentiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VF_OpEsenti(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_OpEsentiColumn), dtIVA_060.B_VF_OpEsentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VF_Agriturismo() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_AgriturismoColumn), dtIVA_060.B_VF_AgriturismoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VF_AgriturismoColumn), Value, dtIVA_060.B_VF_AgriturismoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VF_Agriturismo(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_AgriturismoColumn), dtIVA_060.B_VF_AgriturismoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VF_OpAgr() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_OpAgrColumn), dtIVA_060.B_VF_OpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VF_OpAgrColumn), Value, dtIVA_060.B_VF_OpAgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VF_OpAgr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_OpAgrColumn), dtIVA_060.B_VF_OpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VF_SpettViagg() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_SpettViaggColumn), dtIVA_060.B_VF_SpettViaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VF_SpettViaggColumn), Value, dtIVA_060.B_VF_SpettViaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VF_SpettViagg(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_SpettViaggColumn), dtIVA_060.B_VF_SpettViaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VF_AgrConnes() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_AgrConnesColumn), dtIVA_060.B_VF_AgrConnesColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VF_AgrConnesColumn), Value, dtIVA_060.B_VF_AgrConnesColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VF_AgrConnes(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_AgrConnesColumn), dtIVA_060.B_VF_AgrConnesColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VF_ImpAgr() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_ImpAgrColumn), dtIVA_060.B_VF_ImpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VF_ImpAgrColumn), Value, dtIVA_060.B_VF_ImpAgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VF_ImpAgr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_ImpAgrColumn), dtIVA_060.B_VF_ImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VF_ProspRett() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_ProspRettColumn), dtIVA_060.B_VF_ProspRettColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VF_ProspRettColumn), Value, dtIVA_060.B_VF_ProspRettColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VF_ProspRett(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_ProspRettColumn), dtIVA_060.B_VF_ProspRettColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VF_Enoturismo() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_EnoturismoColumn), dtIVA_060.B_VF_EnoturismoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VF_EnoturismoColumn), Value, dtIVA_060.B_VF_EnoturismoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VF_Enoturismo(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_EnoturismoColumn), dtIVA_060.B_VF_EnoturismoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VF_Oleoturismo() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_OleoturismoColumn), dtIVA_060.B_VF_OleoturismoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VF_OleoturismoColumn), Value, dtIVA_060.B_VF_OleoturismoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VF_Oleoturismo(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VF_OleoturismoColumn), dtIVA_060.B_VF_OleoturismoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VT() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VTColumn), dtIVA_060.B_VTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VTColumn), Value, dtIVA_060.B_VTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VT(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VTColumn), dtIVA_060.B_VTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VJ() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VJColumn), dtIVA_060.B_VJColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VJColumn), Value, dtIVA_060.B_VJColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VJ(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VJColumn), dtIVA_060.B_VJColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VH() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VHColumn), dtIVA_060.B_VHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VHColumn), Value, dtIVA_060.B_VHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VH(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VHColumn), dtIVA_060.B_VHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VM() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VMColumn), dtIVA_060.B_VMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VMColumn), Value, dtIVA_060.B_VMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VM(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VMColumn), dtIVA_060.B_VMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VK() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VKColumn), dtIVA_060.B_VKColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VKColumn), Value, dtIVA_060.B_VKColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VK(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VKColumn), dtIVA_060.B_VKColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VN() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VNColumn), dtIVA_060.B_VNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VNColumn), Value, dtIVA_060.B_VNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VN(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VNColumn), dtIVA_060.B_VNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VO() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VOColumn), dtIVA_060.B_VOColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VOColumn), Value, dtIVA_060.B_VOColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VO(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VOColumn), dtIVA_060.B_VOColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VG() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VGColumn), dtIVA_060.B_VGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VGColumn), Value, dtIVA_060.B_VGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VG(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VGColumn), dtIVA_060.B_VGColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VP() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VPColumn), dtIVA_060.B_VPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VPColumn), Value, dtIVA_060.B_VPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VP(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VPColumn), dtIVA_060.B_VPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_ModAggIVA() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_ModAggIVAColumn), dtIVA_060.B_ModAggIVAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_ModAggIVAColumn), Value, dtIVA_060.B_ModAggIVAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_ModAggIVA(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_ModAggIVAColumn), dtIVA_060.B_ModAggIVAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_MOD26PR() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_MOD26PRColumn), dtIVA_060.B_MOD26PRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_MOD26PRColumn), Value, dtIVA_060.B_MOD26PRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_MOD26PR(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_MOD26PRColumn), dtIVA_060.B_MOD26PRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String accessor for a one-character column, with no bolNegative overload, placed among
        ''' the Decimal B_ accessors.
        ''' </summary>
        Public Property B_Bar74Bis() As System.String
            Get
                Return GetFieldString(Me(dtIVA_060.B_Bar74BisColumn), dtIVA_060.B_Bar74BisColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtIVA_060.B_Bar74BisColumn), Value, dtIVA_060.B_Bar74BisColumn.ColumnName)
            End Set
        End Property

        Public Property B_Mod74Bis() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_Mod74BisColumn), dtIVA_060.B_Mod74BisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_Mod74BisColumn), Value, dtIVA_060.B_Mod74BisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_Mod74Bis(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_Mod74BisColumn), dtIVA_060.B_Mod74BisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_SP_Postali() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_SP_PostaliColumn), dtIVA_060.B_SP_PostaliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_SP_PostaliColumn), Value, dtIVA_060.B_SP_PostaliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_SP_Postali(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_SP_PostaliColumn), dtIVA_060.B_SP_PostaliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored like any other Decimal cell. Nothing in this class derives it from the B_ cells.
        ''' </summary>
        Public Property B_Totale() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_TotaleColumn), dtIVA_060.B_TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_TotaleColumn), Value, dtIVA_060.B_TotaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_Totale(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_TotaleColumn), dtIVA_060.B_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoFissaInd() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.QuoFissaIndColumn), dtIVA_060.QuoFissaIndColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.QuoFissaIndColumn), Value, dtIVA_060.QuoFissaIndColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoFissaInd(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.QuoFissaIndColumn), dtIVA_060.QuoFissaIndColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoFissaInvio() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.QuoFissaInvioColumn), dtIVA_060.QuoFissaInvioColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.QuoFissaInvioColumn), Value, dtIVA_060.QuoFissaInvioColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoFissaInvio(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.QuoFissaInvioColumn), dtIVA_060.QuoFissaInvioColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored directly, like A_Totale and B_Totale. Nothing here computes it.
        ''' </summary>
        Public Property C_Totale() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.C_TotaleColumn), dtIVA_060.C_TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.C_TotaleColumn), Value, dtIVA_060.C_TotaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Totale(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.C_TotaleColumn), dtIVA_060.C_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same 0, 1 or 2 check as Calcolo, with a message naming CalcTot. A rejected value is not
        ''' written.
        ''' </summary>
        Public Property CalcTot() As System.Int16
            Get
                Return GetFieldShort(Me(dtIVA_060.CalcTotColumn), dtIVA_060.CalcTotColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                If "0|1|2".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcTot della tabella IVA_060", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dtIVA_060.CalcTotColumn), Value, dtIVA_060.CalcTotColumn.ColumnName)
            End Set
        End Property

        Public Property MaxImpo() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.MaxImpoColumn), dtIVA_060.MaxImpoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.MaxImpoColumn), Value, dtIVA_060.MaxImpoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MaxImpo(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.MaxImpoColumn), dtIVA_060.MaxImpoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Comp_A, Comp_B and Comp_C are one-character string cells read and written through the
        ''' string helpers.
        ''' </summary>
        Public Property Comp_A() As System.String
            Get
                Return GetFieldString(Me(dtIVA_060.Comp_AColumn), dtIVA_060.Comp_AColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtIVA_060.Comp_AColumn), Value, dtIVA_060.Comp_AColumn.ColumnName)
            End Set
        End Property

        Public Property Comp_B() As System.String
            Get
                Return GetFieldString(Me(dtIVA_060.Comp_BColumn), dtIVA_060.Comp_BColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtIVA_060.Comp_BColumn), Value, dtIVA_060.Comp_BColumn.ColumnName)
            End Set
        End Property

        Public Property Comp_C() As System.String
            Get
                Return GetFieldString(Me(dtIVA_060.Comp_CColumn), dtIVA_060.Comp_CColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtIVA_060.Comp_CColumn), Value, dtIVA_060.Comp_CColumn.ColumnName)
            End Set
        End Property

        Public Property Imponibile() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.ImponibileColumn), dtIVA_060.ImponibileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.ImponibileColumn), Value, dtIVA_060.ImponibileColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Imponibile(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.ImponibileColumn), dtIVA_060.ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Pagato() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.PagatoColumn), dtIVA_060.PagatoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.PagatoColumn), Value, dtIVA_060.PagatoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Pagato(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.PagatoColumn), dtIVA_060.PagatoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_VQ() As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VQColumn), dtIVA_060.B_VQColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dtIVA_060.B_VQColumn), Value, dtIVA_060.B_VQColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_VQ(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dtIVA_060.B_VQColumn), dtIVA_060.B_VQColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third key column, up to three characters. The primary key makes it non-null, so it must
        ''' be set before the row is added.
        ''' </summary>
        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(dtIVA_060.Sys_NumArcColumn), dtIVA_060.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtIVA_060.Sys_NumArcColumn), Value, dtIVA_060.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldInt. The column is auto-incremented and non-null, so new rows get
        ''' their value from the table's counter.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dtIVA_060.Sys_IdentityColumn), dtIVA_060.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dtIVA_060.Sys_IdentityColumn), Value, dtIVA_060.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Non-null Int32 with no default. Every new row must have it assigned before
        ''' Add_IVA_060Row, or the add fails.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(dtIVA_060.Sys_NumDicColumn), dtIVA_060.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dtIVA_060.Sys_NumDicColumn), Value, dtIVA_060.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region

End Class
