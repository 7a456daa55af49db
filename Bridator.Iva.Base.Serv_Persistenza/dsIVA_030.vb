Option Explicit On

Imports System
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents the strongly name dataset ".
'''</summary>
<Serializable(),
 System.Diagnostics.DebuggerStepThrough()>
Public Class dsIVA_030
    Inherits DataSetBase

    ''' <summary>
    ''' The one typed table of this dataset. InitClass sets it, or InitVars sets it after
    ''' deserialization. It stays Nothing when a deserialized schema has no IVA_030 table.
    ''' </summary>
    Private dtIVA_030 As _IVA_030DataTable

    ''' <summary>
    ''' Builds the default structure: one IVA_030 table with all its columns and the key constraint.
    ''' </summary>
    Public Sub New()
        ' InitClass assigns each column field as it creates the column, so the typed table and all
        ' its column properties can be used at once; no InitVars call is needed on this path.
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The structure comes from the "XmlSchema" entry and the rows are
    ''' read afterwards by GetSerializationData. The typed table and its columns must therefore
    ''' exist before that call.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        'carica lo Schema nel Dataset
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' When the stored schema is Nothing, the default structure is built instead, as in the
        ' parameterless constructor.
        If Not strSchema Is Nothing Then
            'carica la struttura dall'XmlSchema
            Dim ds As New DataSet
            ' The stored schema text is parsed into a temporary DataSet only so its tables,
            ' columns and constraints can be looked up and merged below. The reader works on the
            ' in-memory string through a StringReader, so no file or network source is involved.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))


            ' The typed table is added empty before the merge, so Merge fills it by name instead
            ' of adding a plain DataTable called IVA_030. A schema without this table leaves the
            ' typed table absent.
            If Not (ds.Tables("IVA_030")) Is Nothing Then
                ' This constructor takes only the table name and creates no columns.
                Me.Tables.Add(New _IVA_030DataTable(ds.Tables("IVA_030")))
            End If

            ' The name and the constraint flag come from the temporary schema dataset, not from
            ' InitClass. A deserialized instance therefore takes whatever the schema dataset
            ' holds, while a new instance always gets the fixed name and EnforceConstraints True.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' With MissingSchemaAction.Add the merge copies every column and constraint from the
            ' schema into the typed table, which has none of its own yet. The schema dataset holds
            ' no rows, so only structure is merged.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)

            ' Column fields can be bound only now that the merge has created the columns. Bound
            ' earlier, they would all be Nothing.
            Me.InitVars()

        Else
            ' Default structure for a stored schema of Nothing. InitClass binds the column fields
            ' itself, so GetSerializationData below finds a complete typed table here as well.
            InitClass()
        End If

        ' Reads the serialized rows into the tables set up above, so it has to stay last.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the typed table field, and through it every column field, to what Tables holds now.
    ''' Call it after any step that replaces the table or its columns; otherwise the typed
    ''' properties keep pointing at stale objects or Nothing.
    ''' </summary>
    Friend Sub InitVars()
        ' The table is looked up by name and cast to the typed class. A table named IVA_030 of any
        ' other class makes CType throw InvalidCastException, while a missing table gives Nothing,
        ' which the cast passes through unchanged.
        Me.dtIVA_030 = CType(MyBase.Tables("IVA_030"), _IVA_030DataTable)
        ' The guard covers a deserialized schema without an IVA_030 table. In that case dtIVA_030
        ' stays Nothing, the _IVA_030 property returns Nothing, and no column field is touched.
        If Not (Me.dtIVA_030 Is Nothing) Then
            Me.dtIVA_030.InitVars()
        End If

    End Sub
    ''' <summary>
    ''' Builds the default structure and runs only from the constructors. A second call on the same
    ''' instance would add a second table named IVA_030, which the Tables collection refuses with an
    ''' exception.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName is also the root element name when this dataset is written as XML, so
        ' changing it changes the saved document.
        MyBase.DataSetName = "dsIVA_030"

        ' With EnforceConstraints True, the unique key is checked on every row add and every key
        ' change.
        MyBase.EnforceConstraints = True

        ' The table constructor runs the table's own InitClass, so every column and the unique key
        ' already exist before the table joins the dataset.
        Me.dtIVA_030 = New _IVA_030DataTable()
        ' Adding through MyBase.Tables makes the table reachable by name, which InitVars and
        ' GetTabellaByType both depend on.
        MyBase.Tables.Add(Me.dtIVA_030)

    End Sub

    ''' <summary>
    ''' Returning False keeps Tables and Relations from being persisted as properties. The
    ''' deserialization constructor rebuilds the structure from the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same rule as ShouldSerializeTables. InitClass adds no relations, so nothing is lost by
    ''' leaving them out.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype; a subclass of objtype does
    ''' not match. Returns Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' Tables are visited in collection order, so when several tables share one runtime type,
        ' the one added first is returned. For example, GetType(_IVA_030DataTable) returns the
        ' IVA_030 table, while GetType(DataTableBase) returns Nothing because the exact-type test
        ' ignores base classes.
        For Each tab As DataTable In MyBase.Tables
            ' objtype is expected to derive from DataTableBase. A match on a table of any other
            ' class, such as a plain DataTable, makes the cast throw InvalidCastException instead
            ' of returning.
            If tab.GetType Is objtype Then Return CType(tab, DataTableBase)
        Next
        ' Also the result for an empty Tables collection or a type that no table has.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking in Tables each time. It is current only after
    ''' InitClass, InitVars or Clone has set it, and it is Nothing when a deserialized schema had no
    ''' IVA_030 table.
    ''' </summary>
    Public ReadOnly Property _IVA_030() As _IVA_030DataTable
        Get
            Return Me.dtIVA_030
        End Get
    End Property

    ''' <summary>
    ''' The base copy does not update the typed field, so InitVars rebinds it and the column fields
    ''' to the tables the copy holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The base Clone copies structure without rows and returns an instance of this runtime
        ' type, so the cast to dsIVA_030 holds.
        Dim dsCopy As dsIVA_030 = CType(MyBase.Clone, dsIVA_030)
        ' Without this call the copy's dtIVA_030 would not point at the copy's own table, and the
        ' typed properties would not match what the copy's Tables holds.
        dsCopy.InitVars()
        ' The copy has the same tables, columns and key constraint but no rows.
        Return dsCopy
    End Function

#Region "Creazione DATATABLE"
    ''' <summary>
    ''' Typed table for IVA_030. The row key is the unique constraint on ChiavePadre, ChiaveCustom
    ''' and Sys_NumArc. Sys_Identity is an autoincrement counter outside the key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _IVA_030DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One field per column. InitClass fills them for a new table, and InitVars fills them
        ''' after Clone or deserialization. Every typed property of _IVA_030Row reaches its column
        ''' through these fields by way of the table's Column properties.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcW1 As DataColumn
        Private dcW2 As DataColumn
        Private dcW3 As DataColumn
        Private dcW4 As DataColumn
        Private dcW20 As DataColumn
        Private dcW21 As DataColumn
        Private dcW22 As DataColumn
        Private dcW23 As DataColumn
        Private dcW24 As DataColumn
        Private dcW25 As DataColumn
        Private dcW26 As DataColumn
        Private dcW26CreTrasf As DataColumn
        Private dcW27 As DataColumn
        Private dcW28 As DataColumn
        Private dcW28Gruppo As DataColumn
        Private dcW29 As DataColumn
        Private dcW30Dovuta As DataColumn
        Private dcW30Versata As DataColumn
        Private dcW30 As DataColumn
        Private dcTotaliDeb As DataColumn
        Private dcTotaliCre As DataColumn
        Private dcTotIvaCre As DataColumn
        Private dcW32 As DataColumn
        Private dcW33 As DataColumn
        Private dcW34 As DataColumn
        Private dcW36 As DataColumn
        Private dcW38 As DataColumn
        Private dcW39 As DataColumn
        Private dcW40 As DataColumn
        Private dcW41c1 As DataColumn
        Private dcW41c2 As DataColumn
        Private dcY1Iva As DataColumn
        Private dcY2DiCui As DataColumn
        Private dcY2 As DataColumn
        Private dcY3EccVers As DataColumn
        Private dcY4 As DataColumn
        Private dcY4DiCui As DataColumn
        Private dcY4GruppoIVA As DataColumn
        Private dcY5 As DataColumn
        Private dcY6CodFis As DataColumn
        Private dcY6 As DataColumn
        Private dcY3Calcolo As DataColumn
        Private dcY3ImpVers As DataColumn
        Private dcIntDati As DataColumn
        Private dcW30VersataIrrCart As DataColumn
        Private dcW31 As DataColumn
        Private dcW30IvaPerCartPag As DataColumn
        ''' <summary>
        ''' Third key column, after ChiavePadre and ChiaveCustom. FindByKey passes it last.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        ''' <summary>
        ''' Required Int32 column. It has no autoincrement and no default, so every row must be
        ''' given a value.
        ''' </summary>
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used for a new dataset; InitClass builds every column. The base properties set here must
        ''' match those in the other constructor.
        ''' </summary>
        Friend Sub New()
            ' The base constructor sets TableName to IVA_030. dsIVA_030.InitVars and the
            ' deserialization merge both find the table under this name.
            MyBase.New("IVA_030")
            ' Columns and the key constraint are built before the base settings below. InitClass
            ' reads none of those settings, so these calls do not depend on each other's order.
            Me.InitClass()
            ' These five base settings are fixed literals repeated in the other constructor. A
            ' change to one must be made in both places, or a table built during deserialization
            ' would differ from a new one.
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "Iva"

        End Sub

        ''' <summary>
        ''' Used during deserialization. Only the name is taken from table and no columns are built.
        ''' The columns arrive later through Merge, and InitVars must then bind the column fields.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' table is used only for its name. Its columns, rows and constraints are not copied,
            ' and passing Nothing throws a NullReferenceException when TableName is read.
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Binds each column field by name. A name missing from Columns leaves its field Nothing,
        ''' and the matching typed property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            ' InitVars only reads Columns and creates nothing. Running it more than once is
            ' harmless: it binds the same column objects again.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcW1 = MyBase.Columns("W1")
            Me.dcW2 = MyBase.Columns("W2")
            Me.dcW3 = MyBase.Columns("W3")
            Me.dcW4 = MyBase.Columns("W4")
            Me.dcW20 = MyBase.Columns("W20")
            Me.dcW21 = MyBase.Columns("W21")
            Me.dcW22 = MyBase.Columns("W22")
            Me.dcW23 = MyBase.Columns("W23")
            Me.dcW24 = MyBase.Columns("W24")
            Me.dcW25 = MyBase.Columns("W25")
            Me.dcW26 = MyBase.Columns("W26")
            Me.dcW26CreTrasf = MyBase.Columns("W26CreTrasf")
            Me.dcW27 = MyBase.Columns("W27")
            Me.dcW28 = MyBase.Columns("W28")
            Me.dcW28Gruppo = MyBase.Columns("W28Gruppo")
            Me.dcW29 = MyBase.Columns("W29")
            Me.dcW30Dovuta = MyBase.Columns("W30Dovuta")
            Me.dcW30Versata = MyBase.Columns("W30Versata")
            Me.dcW30 = MyBase.Columns("W30")
            Me.dcTotaliDeb = MyBase.Columns("TotaliDeb")
            Me.dcTotaliCre = MyBase.Columns("TotaliCre")
            Me.dcTotIvaCre = MyBase.Columns("TotIvaCre")
            Me.dcW32 = MyBase.Columns("W32")
            Me.dcW33 = MyBase.Columns("W33")
            Me.dcW34 = MyBase.Columns("W34")
            Me.dcW36 = MyBase.Columns("W36")
            Me.dcW38 = MyBase.Columns("W38")
            Me.dcW39 = MyBase.Columns("W39")
            Me.dcW40 = MyBase.Columns("W40")
            Me.dcW41c1 = MyBase.Columns("W41c1")
            Me.dcW41c2 = MyBase.Columns("W41c2")
            Me.dcY1Iva = MyBase.Columns("Y1Iva")
            Me.dcY2DiCui = MyBase.Columns("Y2DiCui")
            Me.dcY2 = MyBase.Columns("Y2")
            Me.dcY3EccVers = MyBase.Columns("Y3EccVers")
            Me.dcY4 = MyBase.Columns("Y4")
            Me.dcY4DiCui = MyBase.Columns("Y4DiCui")
            Me.dcY4GruppoIVA = MyBase.Columns("Y4GruppoIVA")
            Me.dcY5 = MyBase.Columns("Y5")
            Me.dcY6CodFis = MyBase.Columns("Y6CodFis")
            Me.dcY6 = MyBase.Columns("Y6")
            Me.dcY3Calcolo = MyBase.Columns("Y3Calcolo")
            Me.dcY3ImpVers = MyBase.Columns("Y3ImpVers")
            Me.dcIntDati = MyBase.Columns("IntDati")
            Me.dcW30VersataIrrCart = MyBase.Columns("W30VersataIrrCart")
            Me.dcW31 = MyBase.Columns("W31")
            Me.dcW30IvaPerCartPag = MyBase.Columns("W30IvaPerCartPag")
            ' The three key columns are bound like any other column. The unique constraint belongs
            ' to the table and already refers to these same column objects, so it needs no
            ' rebinding.
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            ' The field refers to the column object in Columns, so its autoincrement settings are
            ' whatever that column carries, whether InitClass created it or a merge added it.
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Runs only from the parameterless constructor. Each column is created, configured and
        ''' added before the next one, so the order below is also the order of column ordinals in
        ''' Columns.
        ''' </summary>
        Private Sub InitClass()
            ' The column names here must match the names InitVars looks up.
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on assignment, so a longer string is rejected with an
            ' exception. For example, Sys_NumArc allows 3 characters and Y6CodFis 11.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' DatVar allows 6 characters and OraVar 4. Both are plain strings: these settings
            ' check length only, not content or format.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            ' FlagEdit, like FLAG, holds at most one character.
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property marks this column. The key actually enforced is the
            ' constraint at the end of InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom allows 7 characters. Together with ChiavePadre's 4 and Sys_NumArc's 3,
            ' a full key spans at most 14 characters over three columns.
            dcChiaveCustom.MaxLength = 7
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Calcolo and Y3Calcolo are Int16. Their row setters accept only 0 to 1 and 0 to 2
            ' respectively.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' No DefaultValue is set, so a row fresh from New_IVA_030Row holds DBNull in Calcolo
            ' until something writes it.
            MyBase.Columns.Add(Me.dcCalcolo)
            ' W1 and the Long columns after it are Int64. They have no default and keep
            ' AllowDBNull at True, so DBNull is a valid stored value for each of them.
            Me.dcW1 = New DataColumn("W1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW1)
            Me.dcW2 = New DataColumn("W2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW2)
            Me.dcW3 = New DataColumn("W3", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW3)
            Me.dcW4 = New DataColumn("W4", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW4)
            ' The W columns jump from W4 to W20. This table has no columns between them, so no
            ' accessors exist for those numbers.
            Me.dcW20 = New DataColumn("W20", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW20)
            Me.dcW21 = New DataColumn("W21", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW21)
            Me.dcW22 = New DataColumn("W22", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW22)
            Me.dcW23 = New DataColumn("W23", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW23)
            Me.dcW24 = New DataColumn("W24", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW24)
            Me.dcW25 = New DataColumn("W25", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW25)
            Me.dcW26 = New DataColumn("W26", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW26)
            ' W26CreTrasf is a separate column from W26. Neither is derived from the other in this
            ' class.
            Me.dcW26CreTrasf = New DataColumn("W26CreTrasf", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW26CreTrasf)
            Me.dcW27 = New DataColumn("W27", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW27)
            Me.dcW28 = New DataColumn("W28", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW28)
            ' W28Gruppo is a separate Long column placed right after W28.
            Me.dcW28Gruppo = New DataColumn("W28Gruppo", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW28Gruppo)
            Me.dcW29 = New DataColumn("W29", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW29)
            ' W30Dovuta, W30Versata and W30 are three independent columns. No expression or setter
            ' in this class keeps them in step with one another.
            Me.dcW30Dovuta = New DataColumn("W30Dovuta", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW30Dovuta)
            Me.dcW30Versata = New DataColumn("W30Versata", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW30Versata)
            Me.dcW30 = New DataColumn("W30", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW30)
            ' TotaliDeb, TotaliCre and TotIvaCre are stored values, not expression columns.
            ' Nothing here computes them from the W fields.
            Me.dcTotaliDeb = New DataColumn("TotaliDeb", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotaliDeb)
            Me.dcTotaliCre = New DataColumn("TotaliCre", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotaliCre)
            Me.dcTotIvaCre = New DataColumn("TotIvaCre", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotIvaCre)
            ' W31 is not added here; it comes later, after W30VersataIrrCart. The column ordinals
            ' follow this order of code, not the order of the names.
            Me.dcW32 = New DataColumn("W32", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW32)
            Me.dcW33 = New DataColumn("W33", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW33)
            Me.dcW34 = New DataColumn("W34", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW34)
            ' The sequence goes W34, W36, W38. No W35 or W37 column exists in this table.
            Me.dcW36 = New DataColumn("W36", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW36)
            Me.dcW38 = New DataColumn("W38", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW38)
            Me.dcW39 = New DataColumn("W39", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW39)
            Me.dcW40 = New DataColumn("W40", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW40)
            ' W41c1 and W41c2 are two separate Long columns with their own accessor pairs.
            Me.dcW41c1 = New DataColumn("W41c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW41c1)
            Me.dcW41c2 = New DataColumn("W41c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW41c2)
            ' First of the Y columns. Y1Iva, Y2DiCui and Y2 are all Int64 with no default.
            Me.dcY1Iva = New DataColumn("Y1Iva", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcY1Iva)
            Me.dcY2DiCui = New DataColumn("Y2DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcY2DiCui)
            Me.dcY2 = New DataColumn("Y2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcY2)
            ' Y3EccVers is one of three Y3 columns, with Y3Calcolo and Y3ImpVers added further
            ' down. No column named just Y3 exists.
            Me.dcY3EccVers = New DataColumn("Y3EccVers", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcY3EccVers)
            Me.dcY4 = New DataColumn("Y4", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcY4)
            Me.dcY4DiCui = New DataColumn("Y4DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcY4DiCui)
            ' Y4GruppoIVA is a one-character string placed among the Long columns, so its row
            ' property has no bolNegative overload.
            Me.dcY4GruppoIVA = New DataColumn("Y4GruppoIVA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcY4GruppoIVA.MaxLength = 1
            MyBase.Columns.Add(Me.dcY4GruppoIVA)
            Me.dcY5 = New DataColumn("Y5", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcY5)
            ' Y6CodFis is the only string column allowed more than 7 characters. The column checks
            ' length only and does not validate content.
            Me.dcY6CodFis = New DataColumn("Y6CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcY6CodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcY6CodFis)
            Me.dcY6 = New DataColumn("Y6", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcY6)
            ' Y3Calcolo is the second Int16 column. Like Calcolo, it has no default and accepts
            ' DBNull at the column level.
            Me.dcY3Calcolo = New DataColumn("Y3Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcY3Calcolo)
            Me.dcY3ImpVers = New DataColumn("Y3ImpVers", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcY3ImpVers)
            ' IntDati is another one-character string column.
            Me.dcIntDati = New DataColumn("IntDati", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIntDati.MaxLength = 1
            MyBase.Columns.Add(Me.dcIntDati)
            ' W30VersataIrrCart, W31 and W30IvaPerCartPag come after the Y columns. Their ordinals
            ' follow Y3ImpVers even though their names group with the W columns.
            Me.dcW30VersataIrrCart = New DataColumn("W30VersataIrrCart", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW30VersataIrrCart)
            Me.dcW31 = New DataColumn("W31", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW31)
            Me.dcW30IvaPerCartPag = New DataColumn("W30IvaPerCartPag", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcW30IvaPerCartPag)
            ' The last key column is added here, well after the other two. The key constraint
            ' below refers to the column objects, so their positions do not matter to it.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is filled from the autoincrement counter: 1, 2, 3 and so on for rows
            ' created in this table. It is not part of the key, so FindByKey cannot use it.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False together with AutoIncrement is satisfied without caller action,
            ' because each row gets a counter value when it is created.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, the first row created gets 1 and the second 2. A row made by
            ' New_IVA_030Row and never added still uses up its value, so the values of added rows
            ' can have gaps, such as 1, 3, 4.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and no autoincrement. It must be set before the row is
            ' added, or Rows.Add throws.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The last argument True makes this the primary key. The three columns then reject
            ' null, a duplicate combination throws ConstraintException, and Rows.Find in FindByKey
            ' works. FindByKey passes its values in this column order.
            MyBase.Constraints.Add(New UniqueConstraint("UqcIVA_030", New DataColumn() _
                                                          {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' Each column property returns the cached field, not a fresh lookup in Columns. It matches
        ''' Columns only as of the last InitClass or InitVars call, and it is Nothing if that column
        ''' was missing at binding time.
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

        ''' <summary>
        ''' The key constraint holds this same column object. Settings changed through it, such as
        ''' MaxLength, apply to the key column directly.
        ''' </summary>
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

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property W1Column() As DataColumn
            Get
                Return Me.dcW1
            End Get
        End Property

        Public ReadOnly Property W2Column() As DataColumn
            Get
                Return Me.dcW2
            End Get
        End Property

        Public ReadOnly Property W3Column() As DataColumn
            Get
                Return Me.dcW3
            End Get
        End Property

        Public ReadOnly Property W4Column() As DataColumn
            Get
                Return Me.dcW4
            End Get
        End Property

        Public ReadOnly Property W20Column() As DataColumn
            Get
                Return Me.dcW20
            End Get
        End Property

        Public ReadOnly Property W21Column() As DataColumn
            Get
                Return Me.dcW21
            End Get
        End Property

        Public ReadOnly Property W22Column() As DataColumn
            Get
                Return Me.dcW22
            End Get
        End Property

        Public ReadOnly Property W23Column() As DataColumn
            Get
                Return Me.dcW23
            End Get
        End Property

        Public ReadOnly Property W24Column() As DataColumn
            Get
                Return Me.dcW24
            End Get
        End Property

        Public ReadOnly Property W25Column() As DataColumn
            Get
                Return Me.dcW25
            End Get
        End Property

        Public ReadOnly Property W26Column() As DataColumn
            Get
                Return Me.dcW26
            End Get
        End Property

        Public ReadOnly Property W26CreTrasfColumn() As DataColumn
            Get
                Return Me.dcW26CreTrasf
            End Get
        End Property

        Public ReadOnly Property W27Column() As DataColumn
            Get
                Return Me.dcW27
            End Get
        End Property

        Public ReadOnly Property W28Column() As DataColumn
            Get
                Return Me.dcW28
            End Get
        End Property

        Public ReadOnly Property W28GruppoColumn() As DataColumn
            Get
                Return Me.dcW28Gruppo
            End Get
        End Property

        Public ReadOnly Property W29Column() As DataColumn
            Get
                Return Me.dcW29
            End Get
        End Property

        Public ReadOnly Property W30DovutaColumn() As DataColumn
            Get
                Return Me.dcW30Dovuta
            End Get
        End Property

        Public ReadOnly Property W30VersataColumn() As DataColumn
            Get
                Return Me.dcW30Versata
            End Get
        End Property

        Public ReadOnly Property W30Column() As DataColumn
            Get
                Return Me.dcW30
            End Get
        End Property

        Public ReadOnly Property TotaliDebColumn() As DataColumn
            Get
                Return Me.dcTotaliDeb
            End Get
        End Property

        Public ReadOnly Property TotaliCreColumn() As DataColumn
            Get
                Return Me.dcTotaliCre
            End Get
        End Property

        Public ReadOnly Property TotIvaCreColumn() As DataColumn
            Get
                Return Me.dcTotIvaCre
            End Get
        End Property

        Public ReadOnly Property W32Column() As DataColumn
            Get
                Return Me.dcW32
            End Get
        End Property

        Public ReadOnly Property W33Column() As DataColumn
            Get
                Return Me.dcW33
            End Get
        End Property

        Public ReadOnly Property W34Column() As DataColumn
            Get
                Return Me.dcW34
            End Get
        End Property

        Public ReadOnly Property W36Column() As DataColumn
            Get
                Return Me.dcW36
            End Get
        End Property

        Public ReadOnly Property W38Column() As DataColumn
            Get
                Return Me.dcW38
            End Get
        End Property

        Public ReadOnly Property W39Column() As DataColumn
            Get
                Return Me.dcW39
            End Get
        End Property

        Public ReadOnly Property W40Column() As DataColumn
            Get
                Return Me.dcW40
            End Get
        End Property

        Public ReadOnly Property W41c1Column() As DataColumn
            Get
                Return Me.dcW41c1
            End Get
        End Property

        Public ReadOnly Property W41c2Column() As DataColumn
            Get
                Return Me.dcW41c2
            End Get
        End Property

        Public ReadOnly Property Y1IvaColumn() As DataColumn
            Get
                Return Me.dcY1Iva
            End Get
        End Property

        Public ReadOnly Property Y2DiCuiColumn() As DataColumn
            Get
                Return Me.dcY2DiCui
            End Get
        End Property

        Public ReadOnly Property Y2Column() As DataColumn
            Get
                Return Me.dcY2
            End Get
        End Property

        Public ReadOnly Property Y3EccVersColumn() As DataColumn
            Get
                Return Me.dcY3EccVers
            End Get
        End Property

        Public ReadOnly Property Y4Column() As DataColumn
            Get
                Return Me.dcY4
            End Get
        End Property

        Public ReadOnly Property Y4DiCuiColumn() As DataColumn
            Get
                Return Me.dcY4DiCui
            End Get
        End Property

        Public ReadOnly Property Y4GruppoIVAColumn() As DataColumn
            Get
                Return Me.dcY4GruppoIVA
            End Get
        End Property

        Public ReadOnly Property Y5Column() As DataColumn
            Get
                Return Me.dcY5
            End Get
        End Property

        Public ReadOnly Property Y6CodFisColumn() As DataColumn
            Get
                Return Me.dcY6CodFis
            End Get
        End Property

        Public ReadOnly Property Y6Column() As DataColumn
            Get
                Return Me.dcY6
            End Get
        End Property

        Public ReadOnly Property Y3CalcoloColumn() As DataColumn
            Get
                Return Me.dcY3Calcolo
            End Get
        End Property

        Public ReadOnly Property Y3ImpVersColumn() As DataColumn
            Get
                Return Me.dcY3ImpVers
            End Get
        End Property

        Public ReadOnly Property IntDatiColumn() As DataColumn
            Get
                Return Me.dcIntDati
            End Get
        End Property

        Public ReadOnly Property W30VersataIrrCartColumn() As DataColumn
            Get
                Return Me.dcW30VersataIrrCart
            End Get
        End Property

        Public ReadOnly Property W31Column() As DataColumn
            Get
                Return Me.dcW31
            End Get
        End Property

        Public ReadOnly Property W30IvaPerCartPagColumn() As DataColumn
            Get
                Return Me.dcW30IvaPerCartPag
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Exposes the autoincrement column. Its AutoIncrementSeed and AutoIncrementStep, 1 and 1
        ''' for a new table, decide the values given to rows created afterwards.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property


        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted and not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' index must be from 0 to Count - 1. The cast holds because NewRowFromBuilder makes every
        ''' row an _IVA_030Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_030Row
            Get
                ' An index outside the range makes the row collection throw
                ' IndexOutOfRangeException. Rows marked Deleted keep their positions and are
                ' counted as usual.
                Return CType(MyBase.Rows(index), _IVA_030Row)
            End Get
        End Property

        ''' <summary>
        ''' As in dsIVA_030.Clone, InitVars binds the column fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The base Clone returns an instance of this runtime type with the same columns and
            ' key constraint but no rows, which is why the cast holds.
            Dim newDataTable As _IVA_030DataTable = CType(MyBase.Clone, _IVA_030DataTable)
            newDataTable.InitVars()
            Return newDataTable
        End Function

        ''' <summary>
        ''' The new row is detached: it is not in Rows and is not checked against the key until
        ''' Add_IVA_030Row. Its Sys_Identity value is already taken from the counter.
        ''' </summary>
        Public Function New_IVA_030Row() As _IVA_030Row
            ' MyBase.NewRow creates the row through NewRowFromBuilder below, so the cast to
            ' _IVA_030Row holds. Columns without a default start as DBNull, and Sys_NumDic must
            ' still be set before the row is added.
            Return CType(MyBase.NewRow, _IVA_030Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out completely instead of marking it Deleted, so no delete is
        ''' kept among the pending changes.
        ''' </summary>
        Public Sub Remove_IVA_030Row(ByVal row As _IVA_030Row)
            ' The removed row ends up Detached. FindByKey and the enumerator no longer see it, and
            ' its key no longer blocks another row with the same combination.
            MyBase.Rows.Remove(row)
        End Sub


        ''' <summary>
        ''' Throws on a duplicate ChiavePadre, ChiaveCustom, Sys_NumArc combination, on a null in a
        ''' key column or in Sys_NumDic, or on a row that belongs to another table.
        ''' </summary>
        Public Sub Add_IVA_030Row(ByVal row As _IVA_030Row)
            ' Adding a row that is already in this table also throws, because it already belongs
            ' to the table. The key check runs here and not when the row is created.
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows as they stand, so rows marked Deleted are included. The items are
        ''' _IVA_030Row instances.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' For Each over this table goes through here. Reading a field of a row marked Deleted
            ' through its current version throws DeletedRowInaccessibleException, so loops that
            ' can meet such rows should check RowState first.
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Every row of this table is typed because of this override, and the row constructor
        ''' relies on its table being an _IVA_030DataTable.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base calls this for each row it creates for this table. The builder ties the new
            ' row to this table before the row constructor reads MyBase.Table.
            Return New _IVA_030Row(builder)
        End Function


        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base which row class this table holds. It must name the same class that
            ' NewRowFromBuilder creates.
            Return GetType(_IVA_030Row)
        End Function


        ''' <summary>
        ''' Arguments go in key column order: ChiavePadre, ChiaveCustom, Sys_NumArc. Returns Nothing
        ''' when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_030Row


            ' Rows.Find works only because the unique constraint was added as the primary key.
            ' Strings are compared according to the table's CaseSensitive setting. For example,
            ' with it off, a row keyed "ab" matches a search for "AB".
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_030Row)
        End Function


    End Class

#End Region

#Region "Creazione DATAROW"
    ''' <summary>
    ''' Typed row. Each Long field has two readers: the plain property passes False to GetFieldlong,
    ''' and the overload passes the caller's bolNegative. Setters write through SetField without
    ''' checks, except Calcolo and Y3Calcolo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _IVA_030Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, cached when the row is built. Every property reads its column objects
        ''' through this field instead of casting MyBase.Table on each access.
        ''' </summary>
        Private dtIVA_030 As _IVA_030DataTable


        ''' <summary>
        ''' Caches the owning table for column lookups. The cast holds only for rows created by
        ''' _IVA_030DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor ties the row to the table named by the builder, so MyBase.Table
            ' is already set when the next line reads it.
            MyBase.New(rb)
            Me.dtIVA_030 = CType(MyBase.Table, _IVA_030DataTable)
        End Sub


        ''' <summary>
        ''' String fields share one shape: the getter passes the row's current value and the column
        ''' name to GetFieldString, and the setter passes those two with the new value to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim Column As DataColumn = Me.dtIVA_030.FLAGColumn
                ' The column comes from the table once into Column and again for its name. Both
                ' reads go through the same cached field, so they always refer to the same column.
                Return Me.GetFieldString(MyBase.Item(Column), Me.dtIVA_030.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim Column As DataColumn = Me.dtIVA_030.FLAGColumn
                ' FLAG is limited to one character by its column's MaxLength, so no longer value
                ' can be stored in that column.
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim Column As DataColumn = Me.dtIVA_030.DatVarColumn
                ' No parsing or format check happens in these accessors. What DatVar holds is
                ' whatever string was stored, within its 6-character limit.
                Return Me.GetFieldString(MyBase.Item(Column), Me.dtIVA_030.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim Column As DataColumn = Me.dtIVA_030.DatVarColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim Column As DataColumn = Me.dtIVA_030.OraVarColumn
                ' OraVar has the same shape as DatVar, with a 4-character limit.
                Return Me.GetFieldString(MyBase.Item(Column), Me.dtIVA_030.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim Column As DataColumn = Me.dtIVA_030.OraVarColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim Column As DataColumn = Me.dtIVA_030.FlagEditColumn
                ' FlagEdit has no list of allowed values in this class, unlike Calcolo. Only the
                ' one-character limit applies.
                Return Me.GetFieldString(MyBase.Item(Column), Me.dtIVA_030.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim Column As DataColumn = Me.dtIVA_030.FlagEditColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the key: at most 4 characters and no null. A change that duplicates another
        ''' row's key throws.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Dim Column As DataColumn = Me.dtIVA_030.ChiavePadreColumn
                Return Me.GetFieldString(MyBase.Item(Column), Me.dtIVA_030.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' On a row not yet added, a key change is not checked until Add_IVA_030Row. On a
                ' row already in the table with EnforceConstraints True, the combined key is
                ' checked at the change.
                Dim Column As DataColumn = Me.dtIVA_030.ChiavePadreColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim Column As DataColumn = Me.dtIVA_030.ChiaveCustomColumn
                ' Middle key column, up to 7 characters. A row must have a value here before it is
                ' added, because key columns reject null.
                Return Me.GetFieldString(MyBase.Item(Column), Me.dtIVA_030.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim Column As DataColumn = Me.dtIVA_030.ChiaveCustomColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As System.Int16
            Get
                Dim Column As DataColumn = Me.dtIVA_030.CalcoloColumn
                ' GetFieldShort is the Int16 reader, alongside GetFieldString, GetFieldlong and
                ' GetFieldInt, which this row uses for the other column types.
                Return Me.GetFieldShort(MyBase.Item(Column), Me.dtIVA_030.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The test is a substring search on "0|1". The listed digits are never adjacent
                ' and a number's text never holds "|", so only 0 and 1 pass. For example, 10 gives
                ' "10", which is not a substring, so it is rejected.
                If Not ("0|1").Contains(Value.ToString) Then
                    ' A rejected value shows a modal message box and returns without raising,
                    ' leaving the stored Calcolo unchanged. Callers can detect the rejection only
                    ' by reading the value back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella IVA_030", Value.ToString))
                    Return
                End If

                Dim Column As DataColumn = Me.dtIVA_030.CalcoloColumn
                ' Only values that passed the check above reach this write. For example, 1 is
                ' written, while 10 stopped at the message box.
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property W1() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W1Column
                ' row.W1 with no argument resolves to this property, and row.W1(True) resolves to
                ' the read-only overload, because VB picks between them by the argument count.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W1Column
                ' Value is a Long and the column is Int64, so no conversion narrows the number on
                ' its way to SetField.
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as W1; only the flag passed to GetFieldlong differs. Every other
        ''' Long field follows this same pair pattern.
        ''' </summary>
        Public ReadOnly Property W1(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W1Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W2() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W2Column
                ' The plain getter passes False, the same value the overload passes when called
                ' with False, so row.W2 and row.W2(False) read the same result.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W2Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W2(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W2Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W3() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W3Column
                ' On a row marked Deleted, MyBase.Item reads the current version, which throws
                ' DeletedRowInaccessibleException before GetFieldlong runs.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W3Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W3(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W3Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W4() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W4Column
                ' On a row fresh from New_IVA_030Row, MyBase.Item gives DBNull here, because the
                ' column has no default. What is returned then is up to GetFieldlong.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W4Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W4(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W4Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W20() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W20Column
                ' First Long field after W4. No accessors exist between W4 and W20 because the
                ' table has no such columns.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W20Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W20(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W20Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W21() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W21Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W21Column
                ' Setters of Long fields apply no range or list check. Any Long value is passed
                ' straight to SetField.
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W21(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W21Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W22() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W22Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W22Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W22(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W22Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W23() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W23Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W23Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W23(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W23Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W24() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W24Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W24Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W24(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W24Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W25() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W25Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W25Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W25Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W25(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W25Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W26() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W26Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W26Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W26Column
                ' Writing W26 leaves W26CreTrasf unchanged, and the reverse holds too, since each
                ' setter addresses only its own column.
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W26(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W26Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W26CreTrasf() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W26CreTrasfColumn
                ' W26CreTrasf is read through its own column field, bound by name in InitVars like
                ' every other.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W26CreTrasfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W26CreTrasfColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W26CreTrasfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W26CreTrasf(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W26CreTrasfColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W26CreTrasfColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W27() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W27Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W27Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W27Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W27Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W27(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W27Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W27Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W28() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W28Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W28Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W28Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W28Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W28(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W28Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W28Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W28Gruppo() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W28GruppoColumn
                ' W28Gruppo and W28 are separate columns. Reading one never reads or changes the
                ' other.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W28GruppoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W28GruppoColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W28GruppoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W28Gruppo(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W28GruppoColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W28GruppoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W29() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W29Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W29Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W29(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W29Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W29Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W30Dovuta() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W30DovutaColumn
                ' W30Dovuta is set independently of W30Versata and W30. A caller that changes one
                ' of them must update the others itself if they have to agree.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W30DovutaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W30DovutaColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W30DovutaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W30Dovuta(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W30DovutaColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W30DovutaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W30Versata() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W30VersataColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W30VersataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W30VersataColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W30VersataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W30Versata(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W30VersataColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W30VersataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W30() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W30Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W30Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W30Column
                ' Writing W30 does not touch W30Dovuta, W30Versata, W30VersataIrrCart or
                ' W30IvaPerCartPag.
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W30Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W30(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W30Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W30Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotaliDeb() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.TotaliDebColumn
                ' TotaliDeb is stored, not derived. Changing the W fields leaves it as it was
                ' until a caller sets it.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.TotaliDebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.TotaliDebColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.TotaliDebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotaliDeb(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.TotaliDebColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.TotaliDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotaliCre() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.TotaliCreColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.TotaliCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.TotaliCreColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.TotaliCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotaliCre(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.TotaliCreColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.TotaliCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotIvaCre() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.TotIvaCreColumn
                ' TotIvaCre is a column of its own, separate from TotaliCre, with its own pair of
                ' accessors.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.TotIvaCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.TotIvaCreColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.TotIvaCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotIvaCre(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.TotIvaCreColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.TotIvaCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W32() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W32Column
                ' W32 follows TotIvaCre in the column order. W31's accessors come later, next to
                ' the other late-added columns.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W32Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W32Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W32Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W32(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W32Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W32Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W33() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W33Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W33Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W33Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W33Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W33(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W33Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W33Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W34() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W34Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W34Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W34Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W34Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W34(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W34Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W34Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W36() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W36Column
                ' No W35 accessors exist before this one, matching the columns built in InitClass.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W36Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W36Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W36Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W36(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W36Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W36Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W38() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W38Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W38Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W38Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W38Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W38(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W38Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W38Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W39() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W39Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W39Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W39Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W39Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W39(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W39Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W39Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W40() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W40Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W40Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W40Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W40Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W40(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W40Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W40Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W41c1() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W41c1Column
                ' W41c1 and W41c2 are separate columns, each with a read-write property and a
                ' bolNegative overload.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W41c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W41c1Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W41c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W41c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W41c1Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W41c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W41c2() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W41c2Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W41c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W41c2Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W41c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W41c2(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W41c2Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W41c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Y1Iva() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y1IvaColumn
                ' First of the Y fields. Each Long Y field has the same pair of accessors as the W
                ' fields.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y1IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.Y1IvaColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.Y1IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Y1Iva(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y1IvaColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y1IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Y2DiCui() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y2DiCuiColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y2DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.Y2DiCuiColumn
                ' Y2DiCui and Y2 are stored separately. Nothing in the row ties one value to the
                ' other.
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.Y2DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Y2DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y2DiCuiColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y2DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Y2() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y2Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.Y2Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.Y2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Y2(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y2Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Y3EccVers() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y3EccVersColumn
                ' Y3EccVers is one of three Y3 fields. The other two, Y3Calcolo and Y3ImpVers,
                ' have their accessors further down in column order.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y3EccVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.Y3EccVersColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.Y3EccVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Y3EccVers(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y3EccVersColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y3EccVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Y4() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y4Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.Y4Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.Y4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Y4(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y4Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Y4DiCui() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y4DiCuiColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y4DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.Y4DiCuiColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.Y4DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Y4DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y4DiCuiColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y4DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Y4GruppoIVA() As String
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y4GruppoIVAColumn
                ' String field with a one-character limit. Like every string field, it has no
                ' bolNegative overload.
                Return Me.GetFieldString(MyBase.Item(Column), Me.dtIVA_030.Y4GruppoIVAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim Column As DataColumn = Me.dtIVA_030.Y4GruppoIVAColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.Y4GruppoIVAColumn.ColumnName)
            End Set
        End Property

        Public Property Y5() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y5Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.Y5Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.Y5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Y5(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y5Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Y6CodFis() As String
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y6CodFisColumn
                ' Y6CodFis is read and written as plain text. The row checks neither its content
                ' nor its format, and only the 11-character column limit applies.
                Return Me.GetFieldString(MyBase.Item(Column), Me.dtIVA_030.Y6CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim Column As DataColumn = Me.dtIVA_030.Y6CodFisColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.Y6CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Y6() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y6Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.Y6Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.Y6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Y6(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y6Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Y3Calcolo() As System.Int16
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y3CalcoloColumn
                ' Read through GetFieldShort like Calcolo, since the column is Int16.
                Return Me.GetFieldShort(MyBase.Item(Column), Me.dtIVA_030.Y3CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Same substring test as Calcolo, over "0|1|2", so only 0, 1 and 2 pass. For
                ' example, 12 gives "12", which is not a substring of "0|1|2", so it is rejected.
                If Not ("0|1|2").Contains(Value.ToString) Then
                    ' As with Calcolo, a rejected value is reported in a message box and the
                    ' stored value stays as it was.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Y3Calcolo della tabella IVA_030", Value.ToString))
                    Return
                End If

                Dim Column As DataColumn = Me.dtIVA_030.Y3CalcoloColumn
                ' Reached only for 0, 1 or 2. For example, 2 is written, and the same setter on
                ' Calcolo would reject it.
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.Y3CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property Y3ImpVers() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y3ImpVersColumn
                ' Y3ImpVers is a Long column, unlike Y3Calcolo, so it has the bolNegative overload
                ' as well.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y3ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.Y3ImpVersColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.Y3ImpVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Y3ImpVers(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Y3ImpVersColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.Y3ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IntDati() As String
            Get
                Dim Column As DataColumn = Me.dtIVA_030.IntDatiColumn
                ' IntDati is a one-character string with no list of allowed values in this class.
                Return Me.GetFieldString(MyBase.Item(Column), Me.dtIVA_030.IntDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim Column As DataColumn = Me.dtIVA_030.IntDatiColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.IntDatiColumn.ColumnName)
            End Set
        End Property

        Public Property W30VersataIrrCart() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W30VersataIrrCartColumn
                ' One of the three columns added after the Y columns, so its position in Columns
                ' comes after Y3ImpVers.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W30VersataIrrCartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W30VersataIrrCartColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W30VersataIrrCartColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W30VersataIrrCart(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W30VersataIrrCartColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W30VersataIrrCartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W31() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W31Column
                ' W31 is the only W field in the range W20 to W41 whose column was added after the
                ' Y columns.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W31Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W31Column
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W31Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W31(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W31Column
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W31Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W30IvaPerCartPag() As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W30IvaPerCartPagColumn
                ' Last Long field. It is independent of W30 and the other W30 columns.
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W30IvaPerCartPagColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim Column As DataColumn = Me.dtIVA_030.W30IvaPerCartPagColumn
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.W30IvaPerCartPagColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W30IvaPerCartPag(ByVal bolNegative As Boolean) As Long
            Get
                Dim Column As DataColumn = Me.dtIVA_030.W30IvaPerCartPagColumn
                Return Me.GetFieldlong(MyBase.Item(Column), Me.dtIVA_030.W30IvaPerCartPagColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Part of the key and at most 3 characters. Changing it on a row already in the table is
        ''' checked against the unique constraint.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Sys_NumArcColumn
                ' Last of the three key columns. FindByKey needs its value together with
                ' ChiavePadre and ChiaveCustom to match a row.
                Return Me.GetFieldString(MyBase.Item(Column), Me.dtIVA_030.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim Column As DataColumn = Me.dtIVA_030.Sys_NumArcColumn
                ' On a detached row the key check waits for Add_IVA_030Row. Setting a value longer
                ' than 3 characters fails the column's MaxLength.
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing here replaces the autoincrement value the row received when it was created.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Sys_IdentityColumn
                ' Read through GetFieldInt because the column is Int32. It holds the value from
                ' the autoincrement counter unless a caller has overwritten it.
                Return Me.GetFieldInt(MyBase.Item(Column), Me.dtIVA_030.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Dim Column As DataColumn = Me.dtIVA_030.Sys_IdentityColumn
                ' No unique constraint covers Sys_Identity, so a value already used by another row
                ' is accepted. Only the column's ban on DBNull applies.
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column rejects null, so set this before Add_IVA_030Row.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Dim Column As DataColumn = Me.dtIVA_030.Sys_NumDicColumn
                ' Read through GetFieldInt like Sys_Identity. A row fresh from New_IVA_030Row
                ' holds DBNull here until the setter runs.
                Return Me.GetFieldInt(MyBase.Item(Column), Me.dtIVA_030.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Dim Column As DataColumn = Me.dtIVA_030.Sys_NumDicColumn
                ' This write is what lets Add_IVA_030Row succeed. Without it the column's ban on
                ' DBNull makes the add throw.
                Me.SetField(MyBase.Item(Column), Value, Me.dtIVA_030.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
