' Defines a typed DataSet holding one table, IVA_113, together with its typed table and row
' classes. The structure is either built in code by InitClass (fifteen columns and a six-column
' primary key) or, when deserialized, rebuilt from an embedded XML schema and then bound by
' InitVars. Whichever path runs, it must end with InitClass or InitVars so that the dtIVA_113
' field and the table's cached column fields point at live objects. Rows are created through the
' table, which supplies _IVA_113Row instances. Each row reads and writes its columns through typed
' properties that use the column objects its table caches.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' DebuggerStepThrough makes the debugger step over the members of this class instead of entering
''' them.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class dsIVA_113
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed reference to the IVA_113 table. It is set by InitClass or InitVars, and it
    ''' stays Nothing if a deserialized schema has no IVA_113 table.
    ''' </summary>
    Private dtIVA_113 As _IVA_113DataTable

    ''' <summary>
    ''' A new instance gets its full schema at once from InitClass, with no data rows.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the payload carries an XmlSchema string, the schema is
    ''' rebuilt from it. Otherwise the schema is built in code, and GetSerializationData then fills
    ''' in the data.
    ''' </summary>
    Protected Sub New(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext)
        Dim xsdschema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not (xsdschema) Is Nothing) Then
            Dim dstemp As System.Data.DataSet = New System.Data.DataSet()

            dstemp.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(xsdschema)))
            ' The typed table is built with the copy constructor, which adds no columns, so it is
            ' empty at this point. Its columns arrive with the Merge below.
            If (Not (dstemp.Tables("IVA_113")) Is Nothing) Then
                Me.Tables.Add(New _IVA_113DataTable(dstemp.Tables("IVA_113")))
            End If

            Me.DataSetName = dstemp.DataSetName
            Me.EnforceConstraints = dstemp.EnforceConstraints
            ' MissingSchemaAction.Add copies the columns and constraints of the schema-only
            ' dataset into the matching tables here. After this step the typed table has its
            ' columns, so InitVars can only run after Merge.
            MyBase.Merge(dstemp, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized data into the structure just built, so the structure must exist
        ' before this call.
        MyBase.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds dtIVA_113 by table name, then lets the table rebind its own column fields. Use it
    ''' whenever tables were replaced instead of created by InitClass, as after deserialization or
    ''' Clone.
    ''' </summary>
    Friend Overloads Sub InitVars()
        dtIVA_113 = Me.Tables("IVA_113")
        If Not dtIVA_113 Is Nothing Then
            dtIVA_113.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Builds the schema in code: sets the dataset name, turns on constraint checking and adds a
    ''' freshly built IVA_113 table. EnforceConstraints = True makes the table's primary key be
    ''' checked on every add and change.
    ''' </summary>
    Private Overloads Sub InitClass()
        Me.DataSetName = "dsIVA_113"
        Me.EnforceConstraints = True

        dtIVA_113 = New _IVA_113DataTable()
        Me.Tables.Add(dtIVA_113)
    End Sub

    ''' <summary>
    ''' Returning False tells property-based serialization not to persist the Tables collection,
    ''' because the structure is rebuilt by InitClass or from the XmlSchema entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False

    End Function

    ''' <summary>
    ''' Returning False likewise keeps the Relations collection from being persisted. This dataset
    ''' defines no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False

    End Function

    ''' <summary>
    ''' Scans the tables in order and returns the first one whose runtime type equals objtype
    ''' exactly, so a base type such as DataTableBase matches nothing. With a single table here,
    ''' GetTabellaByType(GetType(_IVA_113DataTable)) returns that table, and any other type returns
    ''' Nothing.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim objtable As DataTable

        For Each objtable In MyBase.Tables
            If Object.Equals(objtable.GetType, objtype) Then
                Return objtable
            End If
        Next

        Return Nothing
    End Function

    Public ReadOnly Property _IVA_113() As _IVA_113DataTable
        Get
            Return dtIVA_113
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new dsIVA_113 instance. InitVars then points the
    ''' clone's cached fields at the clone's own tables and columns, looked up by name.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim ds As dsIVA_113 = CType(MyBase.Clone, dsIVA_113)
        ds.InitVars()
        Return ds
    End Function

    ''' <summary>
    ''' Typed table for IVA_113. It caches each DataColumn in a field so that row properties can
    ''' address columns by object rather than by name lookup.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _IVA_113DataTable
        Inherits DataTableBase
        Implements Collections.IEnumerable

        Private dcFLAG As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcCodDich As System.Data.DataColumn
        Private dcRagSoc As System.Data.DataColumn
        Private dcCodAnag As System.Data.DataColumn
        Private dcCodFis As System.Data.DataColumn
        Private dcRegime As System.Data.DataColumn
        Private dcImpCalcAcc As System.Data.DataColumn
        Private dcTotAcc As System.Data.DataColumn
        Private dcTotAccDaVers As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_ProcessId As System.Data.DataColumn
        Private dcSys_UserNumber As System.Data.DataColumn

        ''' <summary>
        ''' Builds the column set and key with InitClass, then sets the DataTableBase properties
        ''' used for this table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_113")
            InitClass()

            MyBase.NomeDatabase = "BNSTUDIO-2025"

            MyBase.YearForDbUnico = "2025"

            MyBase.Schema = ""

            MyBase.OrdineAggiornamento = 0

            MyBase.ProgramNs = "Iva"

        End Sub

        ''' <summary>
        ''' Used on the deserialization path. It takes only the name of the given table and sets the
        ''' same base properties, but it does not call InitClass. The table therefore has no columns
        ''' or primary key until a Merge supplies them and InitVars binds the fields.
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
        ''' Looks each column up by name. A column missing from a merged schema leaves its field
        ''' Nothing, and any row property that uses that field will then fail.
        ''' </summary>
        Friend Overloads Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCodDich = MyBase.Columns("CodDich")
            dcRagSoc = MyBase.Columns("RagSoc")
            dcCodAnag = MyBase.Columns("CodAnag")
            dcCodFis = MyBase.Columns("CodFis")
            dcRegime = MyBase.Columns("Regime")
            dcImpCalcAcc = MyBase.Columns("ImpCalcAcc")
            dcTotAcc = MyBase.Columns("TotAcc")
            dcTotAccDaVers = MyBase.Columns("TotAccDaVers")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Each string column gets a MaxLength, so assigning a longer value throws. For example, a
        ''' five-character ChiavePadre exceeds its limit of 4.
        ''' </summary>
        Private Overloads Sub InitClass()
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is metadata kept apart from the UniqueConstraint below.
            ' It marks ChiavePadre, ChiaveCustom, ChiaveMov, RagSoc and CodAnag, while the
            ' constraint's key columns are a different set.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            dcCodDich = New System.Data.DataColumn("CodDich", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodDich.MaxLength = 4
            MyBase.Columns.Add(dcCodDich)
            dcRagSoc = New System.Data.DataColumn("RagSoc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRagSoc.MaxLength = 40
            dcRagSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcRagSoc)
            dcCodAnag = New System.Data.DataColumn("CodAnag", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAnag.MaxLength = 12
            dcCodAnag.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodAnag)
            dcCodFis = New System.Data.DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            MyBase.Columns.Add(dcCodFis)
            dcRegime = New System.Data.DataColumn("Regime", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRegime)
            dcImpCalcAcc = New System.Data.DataColumn("ImpCalcAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpCalcAcc)
            dcTotAcc = New System.Data.DataColumn("TotAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotAcc)
            dcTotAccDaVers = New System.Data.DataColumn("TotAccDaVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotAccDaVers)
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity is non-nullable and auto-incremented from 1 in steps of 1. Rows created
            ' in this table receive 1, 2, 3 and so on, so row keys stay distinct even when the
            ' other key columns repeat.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)

            ' The True argument makes this the table's primary key over six columns, in the order
            ' FindByKey must pass its values. Adding a row that repeats all six values throws a
            ' ConstraintException while constraints are enforced.
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcIVA_113", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_Identity, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))

        End Sub

        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CodDichColumn() As System.Data.DataColumn
            Get
                Return dcCodDich
            End Get
        End Property

        Public ReadOnly Property RagSocColumn() As System.Data.DataColumn
            Get
                Return dcRagSoc
            End Get
        End Property

        Public ReadOnly Property CodAnagColumn() As System.Data.DataColumn
            Get
                Return dcCodAnag
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As System.Data.DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property RegimeColumn() As System.Data.DataColumn
            Get
                Return dcRegime
            End Get
        End Property

        Public ReadOnly Property ImpCalcAccColumn() As System.Data.DataColumn
            Get
                Return dcImpCalcAcc
            End Get
        End Property

        Public ReadOnly Property TotAccColumn() As System.Data.DataColumn
            Get
                Return dcTotAcc
            End Get
        End Property

        Public ReadOnly Property TotAccDaVersColumn() As System.Data.DataColumn
            Get
                Return dcTotAccDaVers
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As System.Data.DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As System.Data.DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Number of rows in the Rows collection, including rows marked deleted that have not yet
        ''' been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position to the typed row. An index outside 0 to Count - 1
        ''' throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_113Row
            Get
                Return CType(Me.Rows(index), _IVA_113Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the structure without data. InitVars then binds the clone's column
        ''' fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim dt As _IVA_113DataTable = CType(MyBase.Clone, _IVA_113DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' Returns a detached typed row built by NewRowFromBuilder, and its Sys_Identity is
        ''' assigned at this point. The row joins the table only when it is passed to
        ''' Add_IVA_113Row.
        ''' </summary>
        Public Function New_IVA_113Row() As _IVA_113Row
            Return CType(MyBase.NewRow(), _IVA_113Row)
        End Function

        Public Sub Remove_IVA_113Row(ByVal row As _IVA_113Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The row is checked against MaxLength, AllowDBNull and the primary key at this point, so
        ''' a duplicate key or a null Sys_Identity throws here.
        ''' </summary>
        Public Overloads Sub Add_IVA_113Row(ByVal row As _IVA_113Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection as untyped objects. Adding or removing rows during the
        ''' loop makes the enumerator throw.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Called by NewRow and during loading, so every row in this table is an _IVA_113Row and
        ''' the casts in Item and New_IVA_113Row hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _IVA_113Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_113Row)
        End Function

        ''' <summary>
        ''' Looks up a row by the six primary-key values, in constraint order, and returns Nothing
        ''' if none matches. If the table has no primary key, for example a copy-constructed table
        ''' whose schema never arrived, Rows.Find throws instead.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_Identity As Integer, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _IVA_113Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _IVA_113Row)
        End Function


    End Class

    ''' <summary>
    ''' Typed row. Each property passes the current cell value and the column name to the
    ''' DataRowBase get and set helpers.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _IVA_113Row
        Inherits DataRowBase

        Private dtIVA_113 As _IVA_113DataTable

        ''' <summary>
        ''' Caches the owning table at construction so that property access does not cast Me.Table
        ''' on every call. A row's table never changes afterwards.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            dtIVA_113 = CType(Me.Table, _IVA_113DataTable)

        End Sub

        ''' <summary>
        ''' String columns are read through GetFieldString. Setters pass the old value, the new
        ''' value and the column name to SetField, and the MaxLength of the column applies on write.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_113.FLAGColumn), dtIVA_113.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_113.FLAGColumn), Value, dtIVA_113.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_113.ChiavePadreColumn), dtIVA_113.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_113.ChiavePadreColumn), Value, dtIVA_113.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_113.ChiaveCustomColumn), dtIVA_113.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_113.ChiaveCustomColumn), Value, dtIVA_113.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_113.ChiaveMovColumn), dtIVA_113.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_113.ChiaveMovColumn), Value, dtIVA_113.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CodDich() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_113.CodDichColumn), dtIVA_113.CodDichColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_113.CodDichColumn), Value, dtIVA_113.CodDichColumn.ColumnName)
            End Set
        End Property

        Public Property RagSoc() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_113.RagSocColumn), dtIVA_113.RagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_113.RagSocColumn), Value, dtIVA_113.RagSocColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnag() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_113.CodAnagColumn), dtIVA_113.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_113.CodAnagColumn), Value, dtIVA_113.CodAnagColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_113.CodFisColumn), dtIVA_113.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_113.CodFisColumn), Value, dtIVA_113.CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Regime is a Short column, so it is read through GetFieldShort rather than the string or
        ''' decimal helpers.
        ''' </summary>
        Public Property Regime() As Short
            Get
                Return Me.GetFieldShort(Me(dtIVA_113.RegimeColumn), dtIVA_113.RegimeColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtIVA_113.RegimeColumn), Value, dtIVA_113.RegimeColumn.ColumnName)
            End Set
        End Property

        Public Property ImpCalcAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_113.ImpCalcAccColumn), dtIVA_113.ImpCalcAccColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dtIVA_113.ImpCalcAccColumn), Value, dtIVA_113.ImpCalcAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards bolNegative to GetFieldDec. It writes nothing, so
        ''' values are set only through the parameterless ImpCalcAcc.
        ''' </summary>
        Public ReadOnly Property ImpCalcAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_113.ImpCalcAccColumn), dtIVA_113.ImpCalcAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_113.TotAccColumn), dtIVA_113.TotAccColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dtIVA_113.TotAccColumn), Value, dtIVA_113.TotAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as ImpCalcAcc(bolNegative): the flag goes to GetFieldDec for TotAcc, and
        ''' writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property TotAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_113.TotAccColumn), dtIVA_113.TotAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_113.TotAccDaVersColumn), dtIVA_113.TotAccDaVersColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dtIVA_113.TotAccDaVersColumn), Value, dtIVA_113.TotAccDaVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for TotAccDaVers: a read-only overload that forwards the flag to
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property TotAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_113.TotAccDaVersColumn), dtIVA_113.TotAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is auto-assigned when the row is created. Setting it by hand changes a
        ''' primary-key column, so the new value must not clash with another row's key.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dtIVA_113.Sys_IdentityColumn), dtIVA_113.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dtIVA_113.Sys_IdentityColumn), Value, dtIVA_113.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_ProcessId is part of the primary key, so changing it on an attached row is checked
        ''' against the uniqueness of the six key columns.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
            Get
                Return Me.GetFieldInt(Me(dtIVA_113.Sys_ProcessIdColumn), dtIVA_113.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dtIVA_113.Sys_ProcessIdColumn), Value, dtIVA_113.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_UserNumber is the last of the six key columns and has the same uniqueness check on
        ''' change as Sys_ProcessId.
        ''' </summary>
        Public Property Sys_UserNumber() As Integer
            Get
                Return Me.GetFieldInt(Me(dtIVA_113.Sys_UserNumberColumn), dtIVA_113.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dtIVA_113.Sys_UserNumberColumn), Value, dtIVA_113.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
