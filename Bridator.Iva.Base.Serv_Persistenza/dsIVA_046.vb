' Defines a typed DataSet that holds one table, IVA_046, with twelve columns, a five-column
' primary key and typed row accessors. The outer class owns the table and keeps a field that
' points at it. The nested table class owns the columns and keeps one field per column, and each
' row caches its table so it can reach those columns. The fields are filled in one of two ways:
' InitClass builds the schema in code, and InitVars looks up existing tables and columns by name
' after deserialization or cloning. Any path that brings in tables or columns without InitClass
' must call InitVars afterwards, or the fields stay Nothing.
Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Public Class dsIVA_046
    Inherits DataSetBase

    ' ======================================================================================================
    ' ===== CONTIENE DEFINIZIONE DELLE TABELLE, LA CLASSE VIENE RIGENERATA DA TOOL!!! 
    ' ===== ATTENZIONE: è VIETATA LA MODIFICA ES: non può essere cambiato il nome della classe e DEVE AVERE __ 
    ' ===== (doppio underscore nella definzione nome classe)
    ' ===== Il nome classe è il risultato di NomeDataBase_Tabella es. dsMithos13_Clienti in quanto Mithos13.Clienti sul db di riferimento, Se Schema presente si aggiunge in testaa
    ' ===== Gli attributi delle colonne contengono info NomeDatabase, Schema (proprietà sullo strumento di dsDefTool per abilitare la gestione a schema), 
    ' ===== ChiavePrimaria (per ora solo la prima chiave primaria), LunghezzaMassima della colonna stringa) 
    ' ======================================================================================================

    Private dtIVA_046 As _IVA_046DataTable
    ''' <summary>
    ''' Builds the whole schema in code through InitClass, so a new instance is usable at once.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitClass()

    End Sub

    'This section is used to implement serialization of the DataSet.
    'It is not modified by the Visual Studio .NET tools.         

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' On deserialization the schema arrives as an XML string under the key XmlSchema. When
        ' that value is Nothing, the schema is rebuilt from code instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not strSchema Is Nothing Then
            Dim dsSchema As New DataSet
            dsSchema.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is added empty, through the constructor that copies only the name.
            ' The Merge below then fills the columns of this typed table instead of adding a plain
            ' DataTable with the same name.
            If Not (dsSchema.Tables("IVA_046") Is Nothing) Then
                Me.Tables.Add(New _IVA_046DataTable(dsSchema.Tables("IVA_046")))
            End If

            ' The set name and the constraint setting are taken from the serialized schema, so
            ' they match what was sent.
            Me.DataSetName = dsSchema.DataSetName
            Me.EnforceConstraints = dsSchema.EnforceConstraints
            ' MissingSchemaAction.Add copies the columns and constraints of the schema into the
            ' matching table. The schema set holds no rows, so only structure is merged here.
            Me.Merge(dsSchema, False, System.Data.MissingSchemaAction.Add)
            ' After the merge the columns exist only by name, so the typed fields are bound here.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized row data last, once tables and columns exist to receive it.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the table field by name. If no table named IVA_046 exists, the field stays Nothing
    ''' and column binding is skipped. A table of that name that is not the typed class makes the
    ''' cast throw.
    ''' </summary>
    Friend Overloads Sub InitVars()
        dtIVA_046 = CType(MyBase.Tables("IVA_046"), _IVA_046DataTable)
        If Not (dtIVA_046 Is Nothing) Then dtIVA_046.InitVars()
    End Sub

    ''' <summary>
    ''' EnforceConstraints is switched on so the primary key declared on the table is checked when
    ''' rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "dsIVA_046"
        MyBase.EnforceConstraints = True

        dtIVA_046 = New _IVA_046DataTable
        MyBase.Tables.Add(dtIVA_046)
    End Sub

    ''' <summary>
    ''' Returning False tells DataSet serialization not to write the Tables collection itself,
    ''' because the typed class recreates its tables from the schema in the protected constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a subclass of objtype does not match. Returns the first
    ''' matching table, or Nothing when none matches. A matching table that does not derive from
    ''' DataTableBase makes the cast throw.
    ''' </summary>
    Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Equals(dt.GetType(), objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _IVA_046() As _IVA_046DataTable
        Get
            Return dtIVA_046
        End Get
    End Property


    ' ============================================================================================================
    ' DEFINIZIONI TIPIZZATE DELLE TABELLE E COLONNE SEGUONO, QUESTE SONO TASSATIVE E LA LOGICA A FIANCO E' AUTOMATICA 
    ' ============================================================================================================
    ' ============================================================================================================
    ' ===== DEFINIZIONE DATATABLE PER TABELLA DATABASE: SU DATABASE=BNSTUDIO-2025, TABELLA=IVA_046 
    ' ===== CREA DERIVAZIONE DI DUMMY CLASS TABELLA PER GESTIONE SERIALIZZAZIONE
    ' ===== DEFINIZIONE DI ROWCLASS TIPIZZATA DI TABELLA
    ' ============================================================================================================
    Public Overloads Overrides Function Clone() As DataSet
        ' InitVars binds the clone's field to the clone's own table by name, so the typed property
        ' of the copy never points at this instance's table.
        Dim cln As dsIVA_046 = CType(MyBase.Clone, dsIVA_046)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for IVA_046. It keeps one field per column, builds or rebinds those fields, and
    ''' produces an _IVA_046Row for every row it creates.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_046DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcParIva As DataColumn
        Private dcIntegrazioneDati As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' InitClass runs before the metadata assignments. The metadata values match those in the
        ''' other constructor, so both constructors must be edited together.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_046")

            InitClass()

            MyBase.NomeDatabase = "BNSTUDIO-2025"

            MyBase.YearForDbUnico = "2025"


            MyBase.Schema = ""

            MyBase.OrdineAggiornamento = 0

            MyBase.ProgramNs = "Iva"

        End Sub

        ''' <summary>
        ''' Used on deserialization. It takes only the name of the given table and adds no columns.
        ''' The columns arrive later through Merge and are bound by InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Looks up each column by name. A column missing from the table leaves its field Nothing,
        ''' and the matching typed row property then fails when used.
        ''' </summary>
        Friend Overloads Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcParIva = MyBase.Columns("ParIva")
            dcIntegrazioneDati = MyBase.Columns("IntegrazioneDati")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' MaxLength makes the DataColumn reject longer strings. For example, assigning a
            ' two-character value to FLAG throws ArgumentException.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            ' The PK extended property marks only the three Chiave columns. The primary key built
            ' at the end of this method also includes Sys_NumArc and Sys_Identity.
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 7
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcParIva = New DataColumn("ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIva.MaxLength = 11
            MyBase.Columns.Add(dcParIva)
            dcIntegrazioneDati = New DataColumn("IntegrazioneDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIntegrazioneDati.MaxLength = 1
            MyBase.Columns.Add(dcIntegrazioneDati)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' The autoincrement starts at 1 and steps by 1. In an empty table, the first row made
            ' by New_IVA_046Row gets 1 and the second gets 2. The value is assigned when the row
            ' is created, not when it is added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Because nulls are not allowed, adding a row without setting Sys_NumDic is rejected
            ' with NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)



            ' True makes this the table's primary key, with the columns in this order, and
            ' Rows.Find in FindByKey depends on it. Adding a row whose five key values match an
            ' existing row throws ConstraintException, and primary-key columns also refuse nulls.
            Me.Constraints.Add(New UniqueConstraint("UqcIVA_046", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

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

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ParIvaColumn() As DataColumn
            Get
                Return dcParIva
            End Get
        End Property

        Public ReadOnly Property IntegrazioneDatiColumn() As DataColumn
            Get
                Return dcIntegrazioneDati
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


        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder makes every row of this table an _IVA_046Row.
        ''' An index outside 0 to Count minus 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_046Row
            Get
                Return CType(MyBase.Rows(index), _IVA_046Row)
            End Get
        End Property

        ''' <summary>
        ''' Rebinds the column fields of the clone by name, so they point at the clone's columns and
        ''' not at this table's.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim cln As _IVA_046DataTable = CType(MyBase.Clone, _IVA_046DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row with default values and the next Sys_Identity value already
        ''' assigned. The row joins the table only through Add_IVA_046Row.
        ''' </summary>
        Public Function New_IVA_046Row() As _IVA_046Row
            Return CType(MyBase.NewRow, _IVA_046Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright, so no Deleted state is left
        ''' behind for change tracking.
        ''' </summary>
        Public Sub Remove_IVA_046Row(ByVal row As _IVA_046Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' On add, the column lengths, the null rules and the primary key are checked. A row that
        ''' fails any check is not added.
        ''' </summary>
        Public Sub Add_IVA_046Row(ByVal row As _IVA_046Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows directly, so For Each yields _IVA_046Row items typed as Object, with
        ''' deleted rows included.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Called by NewRow and by the other row-creating calls of DataTable. This override is what
        ''' makes every row in the table typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
            Return New _IVA_046Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row type to DataTable, so the row arrays it creates internally are of
        ''' _IVA_046Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_046Row)
        End Function


        ''' <summary>
        ''' The values must follow the key order set in InitClass: ChiavePadreDic,
        ''' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. Returns Nothing when no row
        ''' matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _IVA_046Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _IVA_046Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row. It caches its table when constructed, so each property reaches its column through
    ''' the table's column fields.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_046Row
        Inherits DataRowBase

        Private dtIVA_046 As _IVA_046DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder sets Table before this line runs, so the typed table can be cached once
            ' for each row.
            Me.dtIVA_046 = CType(Me.Table, _IVA_046DataTable)
        End Sub


        ''' <summary>
        ''' Each getter passes the raw value and the column name to GetFieldString in the base
        ''' class. Each setter passes the current value, the new value and the column name to
        ''' SetField in the base class.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_046.FLAGColumn), dtIVA_046.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_046.FLAGColumn), Value, dtIVA_046.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_046.DatVarColumn), dtIVA_046.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_046.DatVarColumn), Value, dtIVA_046.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_046.OraVarColumn), dtIVA_046.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_046.OraVarColumn), Value, dtIVA_046.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_046.FlagEditColumn), dtIVA_046.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_046.FlagEditColumn), Value, dtIVA_046.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_046.ChiavePadreDicColumn), dtIVA_046.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_046.ChiavePadreDicColumn), Value, dtIVA_046.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_046.ChiavePadreCustomColumn), dtIVA_046.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_046.ChiavePadreCustomColumn), Value, dtIVA_046.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_046.ChiaveCustomColumn), dtIVA_046.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_046.ChiaveCustomColumn), Value, dtIVA_046.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ParIva() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_046.ParIvaColumn), dtIVA_046.ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_046.ParIvaColumn), Value, dtIVA_046.ParIvaColumn.ColumnName)
            End Set
        End Property
        Public Property IntegrazioneDati() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_046.IntegrazioneDatiColumn), dtIVA_046.IntegrazioneDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_046.IntegrazioneDatiColumn), Value, dtIVA_046.IntegrazioneDatiColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_046.Sys_NumArcColumn), dtIVA_046.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_046.Sys_NumArcColumn), Value, dtIVA_046.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Integer columns go through GetFieldInt instead of GetFieldString. Sys_Identity is
        ''' normally filled by autoincrement, and a value set by hand must still keep the
        ''' five-column key unique.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dtIVA_046.Sys_IdentityColumn), dtIVA_046.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dtIVA_046.Sys_IdentityColumn), Value, dtIVA_046.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumDic has no default and refuses nulls, so it must be set before the row is added.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dtIVA_046.Sys_NumDicColumn), dtIVA_046.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dtIVA_046.Sys_NumDicColumn), Value, dtIVA_046.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
