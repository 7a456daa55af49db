' Defines a serializable typed DataSet that holds one table, IVA_043. That table's rows carry
' short string keys and flags, two Int16 columns whose setters accept only 0 or 1, many Decimal
' amounts, and system number and identity columns. The outer dataset builds its table in code
' through InitClass, or, when deserialized, rebuilds it from a stored XmlSchema string and merges
' that schema in. In both cases InitVars or InitClass must leave the cached table reference and
' the table's cached column fields pointing at the live objects before any typed accessor is used.
' The nested table class owns the column definitions and the composite primary key (ChiavePadre,
' ChiaveCustom, Sys_NumArc) that FindByKey depends on. The nested row class reads and writes each
' column through DataRowBase helpers, using the owning table it caches at construction.
Option Explicit On
Option Strict On

Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed dataset that wraps a single _IVA_043DataTable, reached through the _IVA_043 property. The
''' private field below caches that table and is valid only after InitClass or InitVars has run.
''' Serializable lets it travel through binary serialization, where the protected constructor
''' rebuilds it. DebuggerStepThrough makes the debugger step over its members.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class dsIVA_043
    Inherits DataSetBase

#Region "Inizializzazione variabili"
    ' ''''''riferimento per ogni tabella del dataset
    Private dtIVA_043 As _IVA_043DataTable
#End Region

#Region "RICHIAMO EVENTUALE DATASET CUSTOM"
    ''' <summary>
    ''' Code-built path: the base constructor runs first, then InitClass creates the table with its
    ''' columns and key, so a dataset made with New is usable at once and starts with no rows.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor, reached through the formatter rather than called directly. It
    ''' rebuilds the structure from the schema string, binds the cached references and only then
    ''' lets the base class read the row data, so the typed table is in place before
    ''' GetSerializationData runs.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws SerializationException when no XmlSchema entry exists,
        ' so a stream without it fails here. The Else branch below is reached only when the entry
        ' exists but holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            ' A scratch DataSet parses the schema so its table and dataset-level settings can be
            ' inspected before anything is added to this instance.
            Dim tmpDataSetBase As DataSet = New DataSet()
            tmpDataSetBase.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only a table named exactly IVA_043 gets the typed wrapper. Any other table in the
            ' schema reaches this dataset through the Merge below as a plain DataTable, because
            ' MissingSchemaAction.Add creates missing tables untyped.
            If Not tmpDataSetBase.Tables("IVA_043") Is Nothing Then
                ' The wrapper comes from the New(table) constructor, which copies only the table
                ' name and sets the persistence properties. It has no columns yet; the Merge below
                ' supplies them from the scratch table's schema, matched by the shared name
                ' IVA_043.
                MyBase.Tables.Add(New _IVA_043DataTable(tmpDataSetBase.Tables("IVA_043")))
            End If

            ' The name and the constraint setting come from the stored schema rather than the
            ' InitClass defaults, so a dataset serialized with EnforceConstraints off comes back
            ' with it off.
            Me.DataSetName = tmpDataSetBase.DataSetName
            Me.EnforceConstraints = tmpDataSetBase.EnforceConstraints

            ' Merge with preserveChanges False and MissingSchemaAction.Add copies the scratch
            ' schema's columns into the matching IVA_043 wrapper and adds any tables that are
            ' missing. The scratch dataset holds only schema, so no rows move at this step.
            Me.Merge(tmpDataSetBase, False, System.Data.MissingSchemaAction.Add)
            ' The columns now exist, so InitVars can bind the cached table and, through the
            ' table's own InitVars, every typed column field. Without this call those fields stay
            ' Nothing and every row property fails.
            Me.InitVars()
        Else
            ' With no schema string, the code-built structure is used instead, so the typed table
            ' still exists when the base class reads the data.
            Me.InitClass()
        End If

        ' DataSet routine that reads the serialized row data from info into the tables prepared
        ' above; it must stay last so it finds them.
        Me.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Re-binds the cached table after the table set has been replaced under this object, as during
    ''' deserialization and Clone. With no IVA_043 table the field becomes Nothing and the _IVA_043
    ''' property returns Nothing. If IVA_043 is a plain DataTable rather than the typed class, the
    ''' CType throws InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.dtIVA_043 = CType(MyBase.Tables("IVA_043"), _IVA_043DataTable)
        ' The guard skips column binding when no IVA_043 table was found, so a dataset without
        ' that table does not throw here.
        If Not dtIVA_043 Is Nothing Then dtIVA_043.InitVars()
    End Sub
    ''' <summary>
    ''' Builds the structure from scratch: a fixed dataset name, constraints on, and one new typed
    ''' table whose constructor defines the columns and key. The public constructor uses it, and so
    ''' does the deserialization path when no schema string was stored.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_043"
        ' With constraints enforced, adding a row whose ChiavePadre, ChiaveCustom and Sys_NumArc
        ' match an existing row raises ConstraintException. A null in a non-nullable column is
        ' rejected when the row is added.
        Me.EnforceConstraints = True

        Me.dtIVA_043 = New _IVA_043DataTable
        MyBase.Tables.Add(dtIVA_043)
    End Sub
    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based persistence. The structure
    ''' travels instead as the XmlSchema string that the protected constructor reads back.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' No relations are defined here; returning False keeps the Relations collection out of
    ''' property-based persistence for the same reason as Tables.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds a table by its exact runtime type. Only Type equality is tested, so a table whose
    ''' class derives from objtype does not match. Tables are scanned in collection order and the
    ''' first match wins; for GetType(_IVA_043DataTable) the result is the same object as the
    ''' _IVA_043 property.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dtX As DataTable In MyBase.Tables
            ' DirectCast throws InvalidCastException when objtype names a table class that does
            ' not derive from DataTableBase and such a table is present.
            If Object.Equals(dtX.GetType(), objtype) Then Return DirectCast(dtX, DataTableBase)
        Next
        ' When no table has that exact type, including when objtype is Nothing, the result is
        ' Nothing rather than an exception.
        Return Nothing
    End Function
#End Region

#Region "PROPRIETA' per l'accesso alle singole tabelle"
    ''' <summary>
    ''' Returns the cached field, not a fresh lookup. It is current after the table collection
    ''' changes only once InitVars has run, and it is Nothing when the dataset has no IVA_043 table.
    ''' </summary>
    Public ReadOnly Property _IVA_043() As _IVA_043DataTable
        Get
            Return Me.dtIVA_043
        End Get
    End Property
#End Region

#Region " CLONE "
    ''' <summary>
    ''' Structural copy of this dataset. The CType throws InvalidCastException if the inherited
    ''' clone returns an object that is not a dsIVA_043.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim newDataSet As dsIVA_043 = CType(MyBase.Clone, dsIVA_043)
        ' Re-binding on the copy makes its _IVA_043 property and its table's column fields refer
        ' to the copy's own objects before the copy is handed out.
        newDataSet.InitVars()
        Return newDataSet
    End Function
#End Region

#Region " class DataTable "
    ''' <summary>
    ''' Typed wrapper over the IVA_043 table. It defines the columns in InitClass, caches them in
    ''' private fields exposed as the *Column properties, and makes the table produce _IVA_043Row
    ''' objects instead of plain DataRow. It also offers typed index, add, remove and key-lookup
    ''' operations. Implementing IEnumerable lets For Each run directly on the table and yield its
    ''' rows.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_043DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "attributi delle singole colonne della tabella e loro proprieta'"
        ''' <summary>
        ''' Cached column references, one per column. InitClass fills them with newly created
        ''' columns and InitVars fills them by name lookup. Row properties reach them through the
        ''' *Column properties on every access, so a field left Nothing breaks each row property
        ''' that uses it.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcA3_1Imp As DataColumn
        Private dcA3_1Iva As DataColumn
        Private dcA3_2Imp As DataColumn
        Private dcA3_2Iva As DataColumn
        Private dcA3_3Imp As DataColumn
        Private dcA3_3Iva As DataColumn
        Private dcA3_4Imp As DataColumn
        Private dcA3_4Iva As DataColumn
        Private dcA3_5TotImp As DataColumn
        Private dcA3_5TotIva As DataColumn
        Private dcA3_6 As DataColumn
        Private dcA3_7 As DataColumn
        Private dcA3_8 As DataColumn
        Private dcA3_9 As DataColumn
        Private dcA3_10 As DataColumn
        Private dcA3_11 As DataColumn
        Private dcA3_11Ind As DataColumn
        Private dcA3_12 As DataColumn
        Private dcA3_13 As DataColumn
        Private dcA3_13rip As DataColumn
        Private dcA3_14 As DataColumn
        Private dcA3_15Imp As DataColumn
        Private dcA3_15Iva As DataColumn
        Private dcA3_16Imp As DataColumn
        Private dcA3_16Iva As DataColumn
        Private dcA3_17Imp As DataColumn
        Private dcA3_17Iva As DataColumn
        Private dcA3_18Imp As DataColumn
        Private dcA3_18Iva As DataColumn
        Private dcA3_19TotImp As DataColumn
        Private dcA3_19TotIva As DataColumn
        Private dcA3_20 As DataColumn
        Private dcA3_21 As DataColumn
        Private dcA3_22 As DataColumn
        Private dcA3_23 As DataColumn
        Private dcA3_24 As DataColumn
        Private dcA3_24Ind As DataColumn
        Private dcA3_25 As DataColumn
        Private dcA3_26 As DataColumn
        Private dcA3_26rip As DataColumn
        Private dcA3_27 As DataColumn
        Private dcRiportoF As DataColumn
        Private dcF26AcqC1 As DataColumn
        Private dcF26AcqC2 As DataColumn
        Private dcF26ImpC1 As DataColumn
        Private dcF26ImpC2 As DataColumn
        Private dcForzaDati As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

        ''' <summary>
        ''' Code-built table: the base receives the table name IVA_043, InitClass creates all
        ''' columns and the key, and then the persistence properties inherited from DataTableBase
        ''' are set. The dataset's InitClass uses this constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_043")
            Me.InitClass()

            'Init proprieta'
            Me.NomeDatabase = "BNSTUDIO-2025"
            ' These literals are the same in both constructors. Changing one constructor without
            ' the other would make tables built in code disagree with tables rebuilt from a
            ' serialized schema.
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub
        ''' <summary>
        ''' Used by the dataset's deserialization constructor. It takes the name from the given
        ''' table but neither calls InitClass nor copies that table's columns. The new object
        ''' therefore starts with no columns and no key until the dataset's Merge fills them and
        ''' InitVars binds them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            'Init proprieta'
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

#Region "Inizializzazione variabili e indici"
        ''' <summary>
        ''' Binds each cached column field by looking up its name in the current Columns collection.
        ''' This is needed after deserialization and after Clone, when the columns exist but were
        ''' not created by InitClass. A missing name raises no error here; it leaves that field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            ' DataColumnCollection looks names up case-sensitively first and falls back to a
            ' case-insensitive match, so a schema that differs only in the casing of a column name
            ' still binds.
            Me.dcA3_1Imp = MyBase.Columns("A3_1Imp")
            Me.dcA3_1Iva = MyBase.Columns("A3_1Iva")
            Me.dcA3_2Imp = MyBase.Columns("A3_2Imp")
            Me.dcA3_2Iva = MyBase.Columns("A3_2Iva")
            Me.dcA3_3Imp = MyBase.Columns("A3_3Imp")
            Me.dcA3_3Iva = MyBase.Columns("A3_3Iva")
            Me.dcA3_4Imp = MyBase.Columns("A3_4Imp")
            Me.dcA3_4Iva = MyBase.Columns("A3_4Iva")
            Me.dcA3_5TotImp = MyBase.Columns("A3_5TotImp")
            Me.dcA3_5TotIva = MyBase.Columns("A3_5TotIva")
            Me.dcA3_6 = MyBase.Columns("A3_6")
            Me.dcA3_7 = MyBase.Columns("A3_7")
            Me.dcA3_8 = MyBase.Columns("A3_8")
            Me.dcA3_9 = MyBase.Columns("A3_9")
            Me.dcA3_10 = MyBase.Columns("A3_10")
            Me.dcA3_11 = MyBase.Columns("A3_11")
            Me.dcA3_11Ind = MyBase.Columns("A3_11Ind")
            Me.dcA3_12 = MyBase.Columns("A3_12")
            Me.dcA3_13 = MyBase.Columns("A3_13")
            Me.dcA3_13rip = MyBase.Columns("A3_13rip")
            Me.dcA3_14 = MyBase.Columns("A3_14")
            Me.dcA3_15Imp = MyBase.Columns("A3_15Imp")
            Me.dcA3_15Iva = MyBase.Columns("A3_15Iva")
            Me.dcA3_16Imp = MyBase.Columns("A3_16Imp")
            Me.dcA3_16Iva = MyBase.Columns("A3_16Iva")
            Me.dcA3_17Imp = MyBase.Columns("A3_17Imp")
            Me.dcA3_17Iva = MyBase.Columns("A3_17Iva")
            Me.dcA3_18Imp = MyBase.Columns("A3_18Imp")
            Me.dcA3_18Iva = MyBase.Columns("A3_18Iva")
            Me.dcA3_19TotImp = MyBase.Columns("A3_19TotImp")
            Me.dcA3_19TotIva = MyBase.Columns("A3_19TotIva")
            Me.dcA3_20 = MyBase.Columns("A3_20")
            Me.dcA3_21 = MyBase.Columns("A3_21")
            Me.dcA3_22 = MyBase.Columns("A3_22")
            Me.dcA3_23 = MyBase.Columns("A3_23")
            Me.dcA3_24 = MyBase.Columns("A3_24")
            Me.dcA3_24Ind = MyBase.Columns("A3_24Ind")
            Me.dcA3_25 = MyBase.Columns("A3_25")
            Me.dcA3_26 = MyBase.Columns("A3_26")
            Me.dcA3_26rip = MyBase.Columns("A3_26rip")
            ' Example: a merged schema without A3_27 leaves dcA3_27 Nothing, and reading row.A3_27
            ' later fails with NullReferenceException on A3_27Column.ColumnName.
            Me.dcA3_27 = MyBase.Columns("A3_27")
            Me.dcRiportoF = MyBase.Columns("RiportoF")
            Me.dcF26AcqC1 = MyBase.Columns("F26AcqC1")
            Me.dcF26AcqC2 = MyBase.Columns("F26AcqC2")
            Me.dcF26ImpC1 = MyBase.Columns("F26ImpC1")
            Me.dcF26ImpC2 = MyBase.Columns("F26ImpC2")
            Me.dcForzaDati = MyBase.Columns("ForzaDati")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            ' On the deserialization path Sys_Identity is bound like the others. Its AutoIncrement
            ' and null settings come from the merged schema, not from InitClass.
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub
        ''' <summary>
        ''' Defines the columns with their types, string length caps and nullability, then adds the
        ''' composite primary key. The order of these Add calls is the order of the Columns
        ''' collection, and hence of each row's ItemArray.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' String columns get a MaxLength. Assigning a longer string to the column raises
            ' ArgumentException, so FLAG accepts one character and rejects a two-character value.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar holds up to 6 characters and OraVar up to 4. They are plain strings, so the
            ' table checks no date or time format, only the length.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK entry in ExtendedProperties is metadata that travels with the column. The key
            ' itself is the UniqueConstraint built at the end of this method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom is the second key part and is limited to 7 characters.
            dcChiaveCustom.MaxLength = 7
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' Calcolo is Int16 with no default. The row setter limits writes to 0 or 1, but values
            ' loaded straight into the table bypass that setter and are not checked here.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            ' Amount columns are Decimal with no default or Expression, so a new row holds DBNull
            ' in them until they are set. How DBNull reads back is decided by GetFieldDec in
            ' DataRowBase.
            Me.dcA3_1Imp = New DataColumn("A3_1Imp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_1Imp)
            Me.dcA3_1Iva = New DataColumn("A3_1Iva", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_1Iva)
            Me.dcA3_2Imp = New DataColumn("A3_2Imp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_2Imp)
            Me.dcA3_2Iva = New DataColumn("A3_2Iva", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_2Iva)
            Me.dcA3_3Imp = New DataColumn("A3_3Imp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_3Imp)
            Me.dcA3_3Iva = New DataColumn("A3_3Iva", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_3Iva)
            Me.dcA3_4Imp = New DataColumn("A3_4Imp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_4Imp)
            Me.dcA3_4Iva = New DataColumn("A3_4Iva", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_4Iva)
            ' The Tot columns are stored like any other amount. Nothing in this table computes
            ' them from the lines above, so they hold only what is written into them.
            Me.dcA3_5TotImp = New DataColumn("A3_5TotImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_5TotImp)
            Me.dcA3_5TotIva = New DataColumn("A3_5TotIva", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_5TotIva)
            Me.dcA3_6 = New DataColumn("A3_6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_6)
            Me.dcA3_7 = New DataColumn("A3_7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_7)
            Me.dcA3_8 = New DataColumn("A3_8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_8)
            Me.dcA3_9 = New DataColumn("A3_9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_9)
            Me.dcA3_10 = New DataColumn("A3_10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_10)
            Me.dcA3_11 = New DataColumn("A3_11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_11)
            Me.dcA3_11Ind = New DataColumn("A3_11Ind", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_11Ind)
            Me.dcA3_12 = New DataColumn("A3_12", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_12)
            Me.dcA3_13 = New DataColumn("A3_13", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_13)
            Me.dcA3_13rip = New DataColumn("A3_13rip", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_13rip)
            Me.dcA3_14 = New DataColumn("A3_14", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_14)
            Me.dcA3_15Imp = New DataColumn("A3_15Imp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_15Imp)
            Me.dcA3_15Iva = New DataColumn("A3_15Iva", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_15Iva)
            Me.dcA3_16Imp = New DataColumn("A3_16Imp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_16Imp)
            Me.dcA3_16Iva = New DataColumn("A3_16Iva", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_16Iva)
            Me.dcA3_17Imp = New DataColumn("A3_17Imp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_17Imp)
            Me.dcA3_17Iva = New DataColumn("A3_17Iva", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_17Iva)
            Me.dcA3_18Imp = New DataColumn("A3_18Imp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_18Imp)
            Me.dcA3_18Iva = New DataColumn("A3_18Iva", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_18Iva)
            Me.dcA3_19TotImp = New DataColumn("A3_19TotImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_19TotImp)
            Me.dcA3_19TotIva = New DataColumn("A3_19TotIva", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_19TotIva)
            Me.dcA3_20 = New DataColumn("A3_20", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_20)
            Me.dcA3_21 = New DataColumn("A3_21", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_21)
            Me.dcA3_22 = New DataColumn("A3_22", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_22)
            Me.dcA3_23 = New DataColumn("A3_23", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_23)
            Me.dcA3_24 = New DataColumn("A3_24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_24)
            Me.dcA3_24Ind = New DataColumn("A3_24Ind", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_24Ind)
            Me.dcA3_25 = New DataColumn("A3_25", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_25)
            Me.dcA3_26 = New DataColumn("A3_26", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_26)
            Me.dcA3_26rip = New DataColumn("A3_26rip", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_26rip)
            Me.dcA3_27 = New DataColumn("A3_27", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcA3_27)
            ' RiportoF is the second Int16 column restricted to 0 or 1 by its row setter; like
            ' Calcolo, it has no default.
            Me.dcRiportoF = New DataColumn("RiportoF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRiportoF)
            ' The four F26 columns are independent Decimal values, defined after the A3 block; no
            ' constraint or expression ties them to other columns.
            Me.dcF26AcqC1 = New DataColumn("F26AcqC1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF26AcqC1)
            Me.dcF26AcqC2 = New DataColumn("F26AcqC2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF26AcqC2)
            Me.dcF26ImpC1 = New DataColumn("F26ImpC1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF26ImpC1)
            Me.dcF26ImpC2 = New DataColumn("F26ImpC2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF26ImpC2)
            Me.dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ForzaDati is a one-character string; as with FLAG, a longer value is rejected by the
            ' column.
            dcForzaDati.MaxLength = 1
            MyBase.Columns.Add(dcForzaDati)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc is the third key part, capped at three characters. Rows that differ only
            ' in it are distinct keys, such as "001" and "002" under the same ChiavePadre and
            ' ChiaveCustom.
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity cannot be null and is numbered from 1 in steps of 1 within this table
            ' instance: the first added row gets 1, the next 2, and so on, unless a value is
            ' assigned.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic is non-nullable with no default and no auto-number, so it must be set
            ' before the row is added; otherwise Rows.Add throws NoNullAllowedException while
            ' constraints are enforced.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' Three-element array (indices 0 to 2) that lists the key columns in the order
            ' FindByKey expects its arguments.
            Dim dcX(2) As DataColumn
            dcX(0) = dcChiavePadre
            dcX(1) = dcChiaveCustom
            dcX(2) = dcSys_NumArc
            ' The True argument makes this constraint the primary key, which marks the three
            ' columns non-nullable and enables Rows.Find. While constraints are enforced, a second
            ' row with key ("A","B","001") is rejected with ConstraintException, but
            ' ("A","B","002") is accepted.
            MyBase.Constraints.Add(New UniqueConstraint("UqcIVA_043", dcX, True))
        End Sub
#End Region

#Region "Proprieta' base per l'accesso alle singole colonne della tabella (una proprieta' per colonna)"
        ''' <summary>
        ''' The column properties return the cached fields without any lookup, so they reflect the
        ''' last InitClass or InitVars. The row class reads them on each field access, both to index
        ''' the value and to get the column name.
        ''' </summary>
        ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property
        ReadOnly Property A3_1ImpColumn() As DataColumn
            Get
                Return dcA3_1Imp
            End Get
        End Property
        ReadOnly Property A3_1IvaColumn() As DataColumn
            Get
                Return dcA3_1Iva
            End Get
        End Property
        ReadOnly Property A3_2ImpColumn() As DataColumn
            Get
                Return dcA3_2Imp
            End Get
        End Property
        ReadOnly Property A3_2IvaColumn() As DataColumn
            Get
                Return dcA3_2Iva
            End Get
        End Property
        ReadOnly Property A3_3ImpColumn() As DataColumn
            Get
                Return dcA3_3Imp
            End Get
        End Property
        ReadOnly Property A3_3IvaColumn() As DataColumn
            Get
                Return dcA3_3Iva
            End Get
        End Property
        ReadOnly Property A3_4ImpColumn() As DataColumn
            Get
                Return dcA3_4Imp
            End Get
        End Property
        ReadOnly Property A3_4IvaColumn() As DataColumn
            Get
                Return dcA3_4Iva
            End Get
        End Property
        ReadOnly Property A3_5TotImpColumn() As DataColumn
            Get
                Return dcA3_5TotImp
            End Get
        End Property
        ReadOnly Property A3_5TotIvaColumn() As DataColumn
            Get
                Return dcA3_5TotIva
            End Get
        End Property
        ReadOnly Property A3_6Column() As DataColumn
            Get
                Return dcA3_6
            End Get
        End Property
        ReadOnly Property A3_7Column() As DataColumn
            Get
                Return dcA3_7
            End Get
        End Property
        ReadOnly Property A3_8Column() As DataColumn
            Get
                Return dcA3_8
            End Get
        End Property
        ReadOnly Property A3_9Column() As DataColumn
            Get
                Return dcA3_9
            End Get
        End Property
        ReadOnly Property A3_10Column() As DataColumn
            Get
                Return dcA3_10
            End Get
        End Property
        ReadOnly Property A3_11Column() As DataColumn
            Get
                Return dcA3_11
            End Get
        End Property
        ReadOnly Property A3_11IndColumn() As DataColumn
            Get
                Return dcA3_11Ind
            End Get
        End Property
        ReadOnly Property A3_12Column() As DataColumn
            Get
                Return dcA3_12
            End Get
        End Property
        ReadOnly Property A3_13Column() As DataColumn
            Get
                Return dcA3_13
            End Get
        End Property
        ReadOnly Property A3_13ripColumn() As DataColumn
            Get
                Return dcA3_13rip
            End Get
        End Property
        ReadOnly Property A3_14Column() As DataColumn
            Get
                Return dcA3_14
            End Get
        End Property
        ReadOnly Property A3_15ImpColumn() As DataColumn
            Get
                Return dcA3_15Imp
            End Get
        End Property
        ReadOnly Property A3_15IvaColumn() As DataColumn
            Get
                Return dcA3_15Iva
            End Get
        End Property
        ReadOnly Property A3_16ImpColumn() As DataColumn
            Get
                Return dcA3_16Imp
            End Get
        End Property
        ReadOnly Property A3_16IvaColumn() As DataColumn
            Get
                Return dcA3_16Iva
            End Get
        End Property
        ReadOnly Property A3_17ImpColumn() As DataColumn
            Get
                Return dcA3_17Imp
            End Get
        End Property
        ReadOnly Property A3_17IvaColumn() As DataColumn
            Get
                Return dcA3_17Iva
            End Get
        End Property
        ReadOnly Property A3_18ImpColumn() As DataColumn
            Get
                Return dcA3_18Imp
            End Get
        End Property
        ReadOnly Property A3_18IvaColumn() As DataColumn
            Get
                Return dcA3_18Iva
            End Get
        End Property
        ReadOnly Property A3_19TotImpColumn() As DataColumn
            Get
                Return dcA3_19TotImp
            End Get
        End Property
        ReadOnly Property A3_19TotIvaColumn() As DataColumn
            Get
                Return dcA3_19TotIva
            End Get
        End Property
        ReadOnly Property A3_20Column() As DataColumn
            Get
                Return dcA3_20
            End Get
        End Property
        ReadOnly Property A3_21Column() As DataColumn
            Get
                Return dcA3_21
            End Get
        End Property
        ReadOnly Property A3_22Column() As DataColumn
            Get
                Return dcA3_22
            End Get
        End Property
        ReadOnly Property A3_23Column() As DataColumn
            Get
                Return dcA3_23
            End Get
        End Property
        ReadOnly Property A3_24Column() As DataColumn
            Get
                Return dcA3_24
            End Get
        End Property
        ReadOnly Property A3_24IndColumn() As DataColumn
            Get
                Return dcA3_24Ind
            End Get
        End Property
        ReadOnly Property A3_25Column() As DataColumn
            Get
                Return dcA3_25
            End Get
        End Property
        ReadOnly Property A3_26Column() As DataColumn
            Get
                Return dcA3_26
            End Get
        End Property
        ReadOnly Property A3_26ripColumn() As DataColumn
            Get
                Return dcA3_26rip
            End Get
        End Property
        ReadOnly Property A3_27Column() As DataColumn
            Get
                Return dcA3_27
            End Get
        End Property
        ReadOnly Property RiportoFColumn() As DataColumn
            Get
                Return dcRiportoF
            End Get
        End Property
        ReadOnly Property F26AcqC1Column() As DataColumn
            Get
                Return dcF26AcqC1
            End Get
        End Property
        ReadOnly Property F26AcqC2Column() As DataColumn
            Get
                Return dcF26AcqC2
            End Get
        End Property
        ReadOnly Property F26ImpC1Column() As DataColumn
            Get
                Return dcF26ImpC1
            End Get
        End Property
        ReadOnly Property F26ImpC2Column() As DataColumn
            Get
                Return dcF26ImpC2
            End Get
        End Property
        ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property
        ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property
#End Region

#Region "Proprieta' per la gestione della collezione sottostante la tabella"
        ''' <summary>
        ''' Count comes straight from Rows, so it includes rows marked Deleted that have not yet
        ''' been accepted.
        ''' </summary>
        ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Default property, so table(i) returns the typed row at position i. An index outside 0 to
        ''' Count-1 makes Rows throw IndexOutOfRangeException.
        ''' </summary>
        Default ReadOnly Property Item(ByVal index As Integer) As _IVA_043Row
            Get
                Return DirectCast(MyBase.Rows(index), _IVA_043Row)
            End Get
        End Property
#End Region


#Region " Clone "
        ''' <summary>
        ''' Copies the table structure and re-binds the copy's column fields by name before
        ''' returning it, so the copy's *Column properties refer to its own columns. The CType
        ''' throws if the inherited clone returns another type.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim newDataTable As _IVA_043DataTable = CType(MyBase.Clone, _IVA_043DataTable)
            newDataTable.InitVars()
            Return newDataTable
        End Function
#End Region

#Region " sub New_ "
        ''' <summary>
        ''' Creates a detached row with this table's schema. The row is not in Rows until
        ''' Add_IVA_043Row is called. The CType works because NewRowFromBuilder builds _IVA_043Row
        ''' objects.
        ''' </summary>
        Public Function New_IVA_043Row() As _IVA_043Row
            Return CType(MyBase.NewRow, _IVA_043Row)
        End Function
#End Region

#Region " sub Remove_ "
        ''' <summary>
        ''' Rows.Remove takes the row out at once, like Delete followed by AcceptChanges on that
        ''' row. No Deleted row remains for a later update to detect.
        ''' </summary>
        Public Sub Remove_IVA_043Row(ByVal row As _IVA_043Row)
            MyBase.Rows.Remove(row)
        End Sub
#End Region

#Region " sub Add_ "
        ''' <summary>
        ''' Adds a row made by New_IVA_043Row. Key uniqueness and the non-null columns are checked
        ''' here. A row already belonging to a table, this one or another, is rejected with
        ''' ArgumentException.
        ''' </summary>
        Public Sub Add_IVA_043Row(ByVal row As _IVA_043Row)
            MyBase.Rows.Add(row)
        End Sub
#End Region

#Region "GetEnumerator"
        ''' <summary>
        ''' Exposes the Rows enumerator, so For Each over the table yields the rows typed as Object;
        ''' callers cast them to _IVA_043Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function
#End Region

#Region " sub NewRowFromBuilder_ "
        ''' <summary>
        ''' The DataTable base calls this whenever it creates a row, so rows made by this table are
        ''' _IVA_043Row. This is what makes the casts in Item, New_IVA_043Row and FindByKey succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_043Row(builder)
        End Function
#End Region

#Region " sub GetRowType_ "
        ''' <summary>
        ''' Reports the row class to the DataTable base, which uses it when it builds typed row
        ''' arrays for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_IVA_043Row)
        End Function
#End Region

#Region "FindbyKEY"
        ''' <summary>
        ''' Looks up one row by the composite primary key; the argument order must match
        ''' ChiavePadre, ChiaveCustom, Sys_NumArc. The result is Nothing when no row matches.
        ''' Rows.Find throws MissingPrimaryKeyException when the table has no primary key, which a
        ''' table from New(table) gets only if the merged schema supplied one.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_043Row
            ' Example: FindByKey("0001", "ABC", "001") searches for the key {"0001","ABC","001"},
            ' and swapping the first two arguments searches a different key and normally finds
            ' nothing.
            Return DirectCast(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_043Row)
        End Function
#End Region

    End Class
#End Region

#Region " class DataRow "
    ''' <summary>
    ''' Typed row for IVA_043. Each property reads the current value with Me(column) and passes it,
    ''' with the column name, to a DataRowBase helper: GetFieldString, GetFieldShort, GetFieldDec or
    ''' GetFieldInt. Writes go through SetField. Decimal columns also get a read-only overload that
    ''' takes bolNegative.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_043Row
        Inherits DataRowBase


#Region "Riferimento alla DataTable proprietaria"
        Private dtIVA_043 As _IVA_043DataTable
        ''' <summary>
        ''' Rows are built from a DataRowBuilder by the table's NewRowFromBuilder. The constructor
        ''' caches the owning table so the property accessors do not re-cast Me.Table on every call.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' DirectCast succeeds because the builder comes from an _IVA_043DataTable. The cached
            ' reference stays fixed for the life of the row, even after the row is removed from
            ' the table.
            Me.dtIVA_043 = DirectCast(Me.Table, _IVA_043DataTable)
        End Sub
#End Region

#Region "Proprietà di accesso ai campi della riga corrente (una proprietà per ogni colonna)"

#Region "Macro di default"
        ''' <summary>
        ''' The string properties pass Value to SetField unchanged. The column's MaxLength, 1 for
        ''' FLAG, applies once the value reaches the DataRow.
        ''' </summary>
        Property FLAG() As String
            Get
                ' Me(column) reads the current version of the field, and on a row marked Deleted
                ' it throws DeletedRowInaccessibleException.
                Return MyBase.GetFieldString(Me(dtIVA_043.FLAGColumn), dtIVA_043.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_043.FLAGColumn), Value, dtIVA_043.FLAGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatVar and OraVar are written exactly as given. This class checks neither a date nor a
        ''' time format, only the column lengths of 6 and 4.
        ''' </summary>
        Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_043.DatVarColumn), dtIVA_043.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_043.DatVarColumn), Value, dtIVA_043.DatVarColumn.ColumnName)
            End Set
        End Property
        Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_043.OraVarColumn), dtIVA_043.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_043.OraVarColumn), Value, dtIVA_043.OraVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' FlagEdit is another one-character column with the same plain read and write path as
        ''' FLAG.
        ''' </summary>
        Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_043.FlagEditColumn), dtIVA_043.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_043.FlagEditColumn), Value, dtIVA_043.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre is the first key column. Changing it on a row already in the table re-checks
        ''' the primary key, so giving it another row's value while ChiaveCustom and Sys_NumArc also
        ''' match throws ConstraintException.
        ''' </summary>
        Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_043.ChiavePadreColumn), dtIVA_043.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_043.ChiavePadreColumn), Value, dtIVA_043.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiaveCustom is the second key column, up to 7 characters, and FindByKey takes it as its
        ''' second argument.
        ''' </summary>
        Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_043.ChiaveCustomColumn), dtIVA_043.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_043.ChiaveCustomColumn), Value, dtIVA_043.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

#End Region

        ''' <summary>
        ''' Through this setter Calcolo accepts only 0 or 1. Any other value brings up a message box
        ''' and leaves the field unchanged.
        ''' </summary>
        Property Calcolo() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dtIVA_043.CalcoloColumn), dtIVA_043.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The test searches for the value's text inside "0|1". 0 gives "0" and 1 gives
                ' "1", and both are found. 2 gives "2", 10 gives "10" and -1 gives "-1", and none
                ' of them is found, so only 0 and 1 pass.
                If Not "0|1".Contains(Value.ToString) Then
                    ' MsgBox shows a modal prompt naming the rejected value, the column and the
                    ' table. No exception is raised, so the caller learns of the rejection only by
                    ' reading the value back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella IVA_043", Value.ToString))
                    ' Exit Property skips the SetField below, so the row keeps its previous
                    ' Calcolo value, or DBNull on a new row.
                    Exit Property
                End If
                MyBase.SetField(Me(dtIVA_043.CalcoloColumn), Value, dtIVA_043.CalcoloColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Decimal properties hand the value to SetField with no range or scale check here; any
        ''' rounding or limits are applied outside this class.
        ''' </summary>
        Property A3_1Imp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_1ImpColumn), dtIVA_043.A3_1ImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_1ImpColumn), Value, dtIVA_043.A3_1ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload for the same column. It reads the same stored value and forwards
        ''' bolNegative to GetFieldDec, which decides what the flag changes; VB allows this because
        ''' properties can be overloaded by parameters.
        ''' </summary>
        ReadOnly Property A3_1Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_1ImpColumn), dtIVA_043.A3_1ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A3_1Iva follows the A3_1Imp pattern on its own column. The Imp and Iva columns are
        ''' independent fields, and nothing in this class keeps a pair in step.
        ''' </summary>
        Property A3_1Iva() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_1IvaColumn), dtIVA_043.A3_1IvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_1IvaColumn), Value, dtIVA_043.A3_1IvaColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_1Iva(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_1IvaColumn), dtIVA_043.A3_1IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_2Imp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_2ImpColumn), dtIVA_043.A3_2ImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_2ImpColumn), Value, dtIVA_043.A3_2ImpColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_2Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_2ImpColumn), dtIVA_043.A3_2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_2Iva() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_2IvaColumn), dtIVA_043.A3_2IvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_2IvaColumn), Value, dtIVA_043.A3_2IvaColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_2Iva(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_2IvaColumn), dtIVA_043.A3_2IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_3Imp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_3ImpColumn), dtIVA_043.A3_3ImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_3ImpColumn), Value, dtIVA_043.A3_3ImpColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_3Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_3ImpColumn), dtIVA_043.A3_3ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_3Iva() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_3IvaColumn), dtIVA_043.A3_3IvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_3IvaColumn), Value, dtIVA_043.A3_3IvaColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_3Iva(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_3IvaColumn), dtIVA_043.A3_3IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_4Imp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_4ImpColumn), dtIVA_043.A3_4ImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_4ImpColumn), Value, dtIVA_043.A3_4ImpColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_4Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_4ImpColumn), dtIVA_043.A3_4ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_4Iva() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_4IvaColumn), dtIVA_043.A3_4IvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_4IvaColumn), Value, dtIVA_043.A3_4IvaColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_4Iva(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_4IvaColumn), dtIVA_043.A3_4IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A3_5TotImp is stored, not derived. Setting A3_1Imp through A3_4Imp does not change it,
        ''' so any total it should hold must be assigned explicitly.
        ''' </summary>
        Property A3_5TotImp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_5TotImpColumn), dtIVA_043.A3_5TotImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_5TotImpColumn), Value, dtIVA_043.A3_5TotImpColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_5TotImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_5TotImpColumn), dtIVA_043.A3_5TotImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_5TotIva() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_5TotIvaColumn), dtIVA_043.A3_5TotIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_5TotIvaColumn), Value, dtIVA_043.A3_5TotIvaColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_5TotIva(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_5TotIvaColumn), dtIVA_043.A3_5TotIvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_6() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_6Column), dtIVA_043.A3_6Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_6Column), Value, dtIVA_043.A3_6Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_6Column), dtIVA_043.A3_6Column.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_7() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_7Column), dtIVA_043.A3_7Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_7Column), Value, dtIVA_043.A3_7Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_7Column), dtIVA_043.A3_7Column.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_8() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_8Column), dtIVA_043.A3_8Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_8Column), Value, dtIVA_043.A3_8Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_8Column), dtIVA_043.A3_8Column.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_9() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_9Column), dtIVA_043.A3_9Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_9Column), Value, dtIVA_043.A3_9Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_9(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_9Column), dtIVA_043.A3_9Column.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_10() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_10Column), dtIVA_043.A3_10Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_10Column), Value, dtIVA_043.A3_10Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_10Column), dtIVA_043.A3_10Column.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_11Column), dtIVA_043.A3_11Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_11Column), Value, dtIVA_043.A3_11Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_11Column), dtIVA_043.A3_11Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A3_11Ind sits beside A3_11 as a separate column. Reading or writing one never touches
        ''' the other, and the same holds for A3_24 and A3_24Ind.
        ''' </summary>
        Property A3_11Ind() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_11IndColumn), dtIVA_043.A3_11IndColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_11IndColumn), Value, dtIVA_043.A3_11IndColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_11Ind(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_11IndColumn), dtIVA_043.A3_11IndColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_12() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_12Column), dtIVA_043.A3_12Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_12Column), Value, dtIVA_043.A3_12Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_12Column), dtIVA_043.A3_12Column.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_13() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_13Column), dtIVA_043.A3_13Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_13Column), Value, dtIVA_043.A3_13Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_13Column), dtIVA_043.A3_13Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A3_13rip is its own Decimal column; this class copies no value from A3_13 into it, and
        ''' A3_26rip relates to A3_26 the same way.
        ''' </summary>
        Property A3_13rip() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_13ripColumn), dtIVA_043.A3_13ripColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_13ripColumn), Value, dtIVA_043.A3_13ripColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_13rip(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_13ripColumn), dtIVA_043.A3_13ripColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_14() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_14Column), dtIVA_043.A3_14Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_14Column), Value, dtIVA_043.A3_14Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_14Column), dtIVA_043.A3_14Column.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_15Imp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_15ImpColumn), dtIVA_043.A3_15ImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_15ImpColumn), Value, dtIVA_043.A3_15ImpColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_15Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_15ImpColumn), dtIVA_043.A3_15ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_15Iva() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_15IvaColumn), dtIVA_043.A3_15IvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_15IvaColumn), Value, dtIVA_043.A3_15IvaColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_15Iva(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_15IvaColumn), dtIVA_043.A3_15IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_16Imp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_16ImpColumn), dtIVA_043.A3_16ImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_16ImpColumn), Value, dtIVA_043.A3_16ImpColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_16Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_16ImpColumn), dtIVA_043.A3_16ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_16Iva() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_16IvaColumn), dtIVA_043.A3_16IvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_16IvaColumn), Value, dtIVA_043.A3_16IvaColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_16Iva(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_16IvaColumn), dtIVA_043.A3_16IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_17Imp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_17ImpColumn), dtIVA_043.A3_17ImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_17ImpColumn), Value, dtIVA_043.A3_17ImpColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_17Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_17ImpColumn), dtIVA_043.A3_17ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_17Iva() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_17IvaColumn), dtIVA_043.A3_17IvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_17IvaColumn), Value, dtIVA_043.A3_17IvaColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_17Iva(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_17IvaColumn), dtIVA_043.A3_17IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_18Imp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_18ImpColumn), dtIVA_043.A3_18ImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_18ImpColumn), Value, dtIVA_043.A3_18ImpColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_18Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_18ImpColumn), dtIVA_043.A3_18ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_18Iva() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_18IvaColumn), dtIVA_043.A3_18IvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_18IvaColumn), Value, dtIVA_043.A3_18IvaColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_18Iva(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_18IvaColumn), dtIVA_043.A3_18IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A3_19TotImp, like the A3_5 pair, has no Expression behind it, so it reflects the A3_15
        ''' to A3_18 values only if something writes it.
        ''' </summary>
        Property A3_19TotImp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_19TotImpColumn), dtIVA_043.A3_19TotImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_19TotImpColumn), Value, dtIVA_043.A3_19TotImpColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_19TotImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_19TotImpColumn), dtIVA_043.A3_19TotImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_19TotIva() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_19TotIvaColumn), dtIVA_043.A3_19TotIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_19TotIvaColumn), Value, dtIVA_043.A3_19TotIvaColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_19TotIva(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_19TotIvaColumn), dtIVA_043.A3_19TotIvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_20() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_20Column), dtIVA_043.A3_20Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_20Column), Value, dtIVA_043.A3_20Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_20Column), dtIVA_043.A3_20Column.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_21() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_21Column), dtIVA_043.A3_21Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_21Column), Value, dtIVA_043.A3_21Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_21Column), dtIVA_043.A3_21Column.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_22() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_22Column), dtIVA_043.A3_22Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_22Column), Value, dtIVA_043.A3_22Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_22Column), dtIVA_043.A3_22Column.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_23() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_23Column), dtIVA_043.A3_23Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_23Column), Value, dtIVA_043.A3_23Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_23Column), dtIVA_043.A3_23Column.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_24() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_24Column), dtIVA_043.A3_24Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_24Column), Value, dtIVA_043.A3_24Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_24Column), dtIVA_043.A3_24Column.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_24Ind() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_24IndColumn), dtIVA_043.A3_24IndColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_24IndColumn), Value, dtIVA_043.A3_24IndColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_24Ind(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_24IndColumn), dtIVA_043.A3_24IndColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_25() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_25Column), dtIVA_043.A3_25Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_25Column), Value, dtIVA_043.A3_25Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_25(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_25Column), dtIVA_043.A3_25Column.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_26() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_26Column), dtIVA_043.A3_26Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_26Column), Value, dtIVA_043.A3_26Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_26(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_26Column), dtIVA_043.A3_26Column.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_26rip() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_26ripColumn), dtIVA_043.A3_26ripColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_26ripColumn), Value, dtIVA_043.A3_26ripColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_26rip(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_26ripColumn), dtIVA_043.A3_26ripColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property A3_27() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_27Column), dtIVA_043.A3_27Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.A3_27Column), Value, dtIVA_043.A3_27Column.ColumnName)
            End Set
        End Property
        ReadOnly Property A3_27(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.A3_27Column), dtIVA_043.A3_27Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RiportoF keeps the same 0-or-1 rule as Calcolo. A value such as 5 brings up the message,
        ''' and the stored value stays as it was.
        ''' </summary>
        Property RiportoF() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dtIVA_043.RiportoFColumn), dtIVA_043.RiportoFColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RiportoF della tabella IVA_043", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(dtIVA_043.RiportoFColumn), Value, dtIVA_043.RiportoFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The F26 properties use the same get, set and bolNegative overload pattern as the A3
        ''' amounts, each bound to its own column.
        ''' </summary>
        Property F26AcqC1() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.F26AcqC1Column), dtIVA_043.F26AcqC1Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.F26AcqC1Column), Value, dtIVA_043.F26AcqC1Column.ColumnName)
            End Set
        End Property
        ReadOnly Property F26AcqC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.F26AcqC1Column), dtIVA_043.F26AcqC1Column.ColumnName, bolNegative)
            End Get
        End Property
        Property F26AcqC2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.F26AcqC2Column), dtIVA_043.F26AcqC2Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.F26AcqC2Column), Value, dtIVA_043.F26AcqC2Column.ColumnName)
            End Set
        End Property
        ReadOnly Property F26AcqC2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.F26AcqC2Column), dtIVA_043.F26AcqC2Column.ColumnName, bolNegative)
            End Get
        End Property
        Property F26ImpC1() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.F26ImpC1Column), dtIVA_043.F26ImpC1Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.F26ImpC1Column), Value, dtIVA_043.F26ImpC1Column.ColumnName)
            End Set
        End Property
        ReadOnly Property F26ImpC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.F26ImpC1Column), dtIVA_043.F26ImpC1Column.ColumnName, bolNegative)
            End Get
        End Property
        Property F26ImpC2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.F26ImpC2Column), dtIVA_043.F26ImpC2Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_043.F26ImpC2Column), Value, dtIVA_043.F26ImpC2Column.ColumnName)
            End Set
        End Property
        ReadOnly Property F26ImpC2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_043.F26ImpC2Column), dtIVA_043.F26ImpC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ForzaDati is written as given; its one-character column limit applies when the value
        ''' reaches the row.
        ''' </summary>
        Property ForzaDati() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_043.ForzaDatiColumn), dtIVA_043.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_043.ForzaDatiColumn), Value, dtIVA_043.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumArc is the third key part, so assigning it on an attached row re-checks the
        ''' primary key just as ChiavePadre does.
        ''' </summary>
        Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_043.Sys_NumArcColumn), dtIVA_043.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_043.Sys_NumArcColumn), Value, dtIVA_043.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity is numbered automatically when the row is added, so setting it only
        ''' overrides that number. The column is not part of the key and has no unique constraint,
        ''' so a repeated value is not blocked.
        ''' </summary>
        Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dtIVA_043.Sys_IdentityColumn), dtIVA_043.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dtIVA_043.Sys_IdentityColumn), Value, dtIVA_043.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumDic must be assigned before Add_IVA_043Row, because its column forbids null and
        ''' has no default or auto-number to fill it.
        ''' </summary>
        Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dtIVA_043.Sys_NumDicColumn), dtIVA_043.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dtIVA_043.Sys_NumDicColumn), Value, dtIVA_043.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class
#End Region

End Class
