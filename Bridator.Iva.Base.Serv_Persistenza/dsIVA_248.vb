' Defines a typed, serializable data set that holds one table, IVA_248, and a row class that
' exposes each column as a typed property. When built in code, the table gets fifteen columns and
' a unique key on KeyPrg plus Sys_NumArc. A deserialized instance instead rebuilds its schema from
' the "XmlSchema" entry, merges it in and then binds the cached column fields. Row properties read
' columns through the table's column properties, so those fields must be bound by the table's
' InitClass or InitVars before any row property is used.
Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
<System.Serializable(), _
DebuggerStepThrough()> _
Public Class dsIVA_248
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the single table. It is set by InitClass for new instances and by
    ''' InitVars after deserialization or cloning, and it stays Nothing if no table named IVA_248
    ''' exists.
    ''' </summary>
    Private dtIVA_248 As _IVA_248DataTable

    ''' <summary>
    ''' Builds the schema in code through InitClass, so a new instance always starts with an empty
    ''' IVA_248 table and its key constraint in place.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: rebuild the schema first, then load the serialized data into it.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        'read the schema...
        Dim schema As String
        schema = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        ' Without a schema string, this falls back to the code-built schema, exactly as the
        ' parameterless constructor does.
        If (Not (schema) Is Nothing) Then
            Dim ds As DataSet
            ds = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(schema)))
            If (Not (ds.Tables("IVA_248")) Is Nothing) Then
                ' The table-copy constructor copies only the name and adds no columns. The columns
                ' arrive through the Merge below, which is why InitVars runs only after Merge.
                Me.Tables.Add(New _IVA_248DataTable(ds.Tables("IVA_248")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the merge copies the columns and constraints of the
            ' schema-only data set into this one.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            InitClass()
        End If
        ' Reads the serialized rows into the tables prepared above, so the schema must already
        ' exist at this point.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Binds the typed field to the table named IVA_248. A table under that name must be an
    ''' _IVA_248DataTable, otherwise the cast throws. Once bound, the table's own column fields are
    ''' rebound as well.
    ''' </summary>
    Friend Sub InitVars()
        dtIVA_248 = CType(Tables("IVA_248"), _IVA_248DataTable)
        If dtIVA_248 IsNot Nothing Then
            dtIVA_248.InitVars()
        End If

    End Sub

    Private Sub InitClass()
        DataSetName = "dsIVA_248"
        ' With constraints enforced, the unique key on KeyPrg plus Sys_NumArc is checked on every
        ' row add or key change.
        EnforceConstraints = True
        dtIVA_248 = New _IVA_248DataTable()

        Me.Tables.Add(dtIVA_248)
    End Sub


    ''' <summary>
    ''' Returning False for Tables and for Relations keeps both collections out of DataSet's
    ''' property serialization, since this class recreates its table itself.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Performs a linear search on exact runtime types, so a subclass of objtype does not match.
    ''' Returns Nothing when no table matches; for example, GetType(_IVA_248DataTable) returns the
    ''' single table held here.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each obj As DataTable In Me.Tables
            If System.Type.Equals(obj.GetType, objtype) Then
                Return CType(obj, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _IVA_248() As _IVA_248DataTable
        Get
            Return Me.dtIVA_248
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies the schema only. InitVars then points the clone's typed field at the
    ''' clone's own table rather than leaving it unset.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_248 = CType(MyBase.Clone, dsIVA_248)
        cln.InitVars()
        Return cln
    End Function

#Region "DataTable _IVA_248"

    ''' <summary>
    ''' Typed table whose column fields are cached so that row properties avoid repeated name
    ''' lookups.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_248DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcKeyPrg As DataColumn
        Private dcDescr As DataColumn
        Private dcDataProd As DataColumn
        Private dcDiretta As DataColumn
        Private dcConDir As DataColumn
        Private dcKEYCAF As DataColumn
        Private dcSocOrd As DataColumn
        Private dcCodSoc As DataColumn
        Private dcOrdinam As DataColumn
        Private dcAccolta As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Creates the columns and the key. It then sets fixed DataTableBase properties (database
        ''' name, year, empty schema, update order 0, program namespace), which are identical in
        ''' both constructors.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_248")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Unlike the parameterless constructor, this one does not call InitClass. Columns must be
        ''' added afterwards, as the data set's deserialization constructor does through Merge,
        ''' followed by InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Looks up each column by name. A column missing from the table leaves its field Nothing,
        ''' and the row property that uses that field then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcKeyPrg = MyBase.Columns("KeyPrg")
            dcDescr = MyBase.Columns("Descr")
            dcDataProd = MyBase.Columns("DataProd")
            dcDiretta = MyBase.Columns("Diretta")
            dcConDir = MyBase.Columns("ConDir")
            dcKEYCAF = MyBase.Columns("KEYCAF")
            dcSocOrd = MyBase.Columns("SocOrd")
            dcCodSoc = MyBase.Columns("CodSoc")
            dcOrdinam = MyBase.Columns("Ordinam")
            dcAccolta = MyBase.Columns("Accolta")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")

        End Sub


        ''' <summary>
        ''' MaxLength bounds each string column. For example, Descr accepts up to 40 characters, and
        ''' assigning a 41-character value raises an ArgumentException.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String))
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String))
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String))
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcKeyPrg = New DataColumn("KeyPrg", GetType(String))
            dcKeyPrg.MaxLength = 3
            ' The "PK" extended property is only metadata on KeyPrg. The actual key comes from the
            ' constraint added at the end of this method.
            dcKeyPrg.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyPrg)
            dcDescr = New DataColumn("Descr", GetType(String))
            dcDescr.MaxLength = 40
            MyBase.Columns.Add(dcDescr)
            dcDataProd = New DataColumn("DataProd", GetType(String))
            dcDataProd.MaxLength = 8
            MyBase.Columns.Add(dcDataProd)
            dcDiretta = New DataColumn("Diretta", GetType(String))
            dcDiretta.MaxLength = 1
            MyBase.Columns.Add(dcDiretta)
            dcConDir = New DataColumn("ConDir", GetType(String))
            dcConDir.MaxLength = 4
            MyBase.Columns.Add(dcConDir)
            dcKEYCAF = New DataColumn("KEYCAF", GetType(String))
            dcKEYCAF.MaxLength = 3
            MyBase.Columns.Add(dcKEYCAF)
            dcSocOrd = New DataColumn("SocOrd", GetType(String))
            dcSocOrd.MaxLength = 1
            MyBase.Columns.Add(dcSocOrd)
            dcCodSoc = New DataColumn("CodSoc", GetType(String))
            dcCodSoc.MaxLength = 3
            MyBase.Columns.Add(dcCodSoc)
            ' Ordinam is the only Int16 column and has no MaxLength. Its allowed values are
            ' checked by the row setter instead.
            dcOrdinam = New DataColumn("Ordinam", GetType(System.Int16))
            MyBase.Columns.Add(dcOrdinam)
            dcAccolta = New DataColumn("Accolta", GetType(String))
            dcAccolta.MaxLength = 1
            MyBase.Columns.Add(dcAccolta)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String))
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Non-nullable auto-increment column starting at 1 with step 1. The first row created
            ' gets 1 and the next gets 2, regardless of their key values.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer))
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)


            Dim uk As UniqueConstraint
            ' Passing True makes KeyPrg plus Sys_NumArc the table's PrimaryKey, which also
            ' disallows nulls in both columns. FindByKey depends on this key. For example, a
            ' second row with the same pair ("001","X") is rejected, while ("001","Y") is
            ' accepted.
            uk = New UniqueConstraint("UqcIVA_248", New DataColumn() {dcKeyPrg, dcSys_NumArc}, True)
            MyBase.Constraints.Add(uk)


        End Sub

        ''' <summary>
        ''' Each column accessor returns its cached field, so it is Nothing until InitClass or
        ''' InitVars has run.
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

        Public ReadOnly Property KeyPrgColumn() As DataColumn
            Get
                Return dcKeyPrg
            End Get
        End Property

        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                Return dcDescr
            End Get
        End Property

        Public ReadOnly Property DataProdColumn() As DataColumn
            Get
                Return dcDataProd
            End Get
        End Property

        Public ReadOnly Property DirettaColumn() As DataColumn
            Get
                Return dcDiretta
            End Get
        End Property

        Public ReadOnly Property ConDirColumn() As DataColumn
            Get
                Return dcConDir
            End Get
        End Property

        Public ReadOnly Property KEYCAFColumn() As DataColumn
            Get
                Return dcKEYCAF
            End Get
        End Property

        Public ReadOnly Property SocOrdColumn() As DataColumn
            Get
                Return dcSocOrd
            End Get
        End Property

        Public ReadOnly Property CodSocColumn() As DataColumn
            Get
                Return dcCodSoc
            End Get
        End Property

        Public ReadOnly Property OrdinamColumn() As DataColumn
            Get
                Return dcOrdinam
            End Get
        End Property

        Public ReadOnly Property AccoltaColumn() As DataColumn
            Get
                Return dcAccolta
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Rows(index) throws when the index is out of range. The cast succeeds because
        ''' NewRowFromBuilder makes every row an _IVA_248Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_248Row
            Get
                Return CType(Me.Rows(index), _IVA_248Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the data set, the base clone copies the schema only, and InitVars rebinds the
        ''' column fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_248DataTable = CType(MyBase.Clone, _IVA_248DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row gets its Sys_Identity value here but is not part of the table until
        ''' Add_IVA_248Row is called.
        ''' </summary>
        Public Function New_IVA_248Row() As _IVA_248Row
            Return CType(Me.NewRow, _IVA_248Row)
        End Function

        Public Sub Remove_IVA_248Row(ByVal row As _IVA_248Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_IVA_248Row(ByVal row As _IVA_248Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection. Items come out typed as Object, but each one is an
        ''' _IVA_248Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This override is why every row, including those loaded by Merge or deserialization, is
        ''' an _IVA_248Row. The casts in Item, New_IVA_248Row and FindByKey depend on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_248Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_248Row)
        End Function

        ''' <summary>
        ''' Rows.Find uses the primary key values in column order, KeyPrg then Sys_NumArc. It
        ''' returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal KeyPrg As String, ByVal Sys_NumArc As String) As _IVA_248Row
            Return CType(Rows.Find(New Object() {KeyPrg, Sys_NumArc}), _IVA_248Row)
        End Function


    End Class

    ''' <summary>
    ''' Typed row whose properties read and write fields through helpers on DataRowBase, passing the
    ''' column name along with the value.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_248Row
        Inherits DataRowBase

        Private dtIVA_248 As _IVA_248DataTable

        ''' <summary>
        ''' Caches the owning table once, so every property can reach the column objects without
        ''' casting Me.Table again.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_248 = CType(Me.Table, _IVA_248DataTable)
        End Sub

        ''' <summary>
        ''' Every getter reads through GetFieldString, GetFieldShort or GetFieldInt, and every
        ''' setter writes through SetField, always with the matching column name. The remaining
        ''' properties follow the same pattern.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dtIVA_248.FLAGColumn), dtIVA_248.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_248.FLAGColumn), Value, dtIVA_248.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dtIVA_248.DatVarColumn), dtIVA_248.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_248.DatVarColumn), Value, dtIVA_248.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dtIVA_248.OraVarColumn), dtIVA_248.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_248.OraVarColumn), Value, dtIVA_248.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property KeyPrg() As String
            Get
                Return GetFieldString(Me(dtIVA_248.KeyPrgColumn), dtIVA_248.KeyPrgColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_248.KeyPrgColumn), Value, dtIVA_248.KeyPrgColumn.ColumnName)
            End Set
        End Property

        Public Property Descr() As String
            Get
                Return GetFieldString(Me(dtIVA_248.DescrColumn), dtIVA_248.DescrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_248.DescrColumn), Value, dtIVA_248.DescrColumn.ColumnName)
            End Set
        End Property

        Public Property DataProd() As String
            Get
                Return GetFieldString(Me(dtIVA_248.DataProdColumn), dtIVA_248.DataProdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_248.DataProdColumn), Value, dtIVA_248.DataProdColumn.ColumnName)
            End Set
        End Property

        Public Property Diretta() As String
            Get
                Return GetFieldString(Me(dtIVA_248.DirettaColumn), dtIVA_248.DirettaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_248.DirettaColumn), Value, dtIVA_248.DirettaColumn.ColumnName)
            End Set
        End Property

        Public Property ConDir() As String
            Get
                Return GetFieldString(Me(dtIVA_248.ConDirColumn), dtIVA_248.ConDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_248.ConDirColumn), Value, dtIVA_248.ConDirColumn.ColumnName)
            End Set
        End Property

        Public Property KEYCAF() As String
            Get
                Return GetFieldString(Me(dtIVA_248.KEYCAFColumn), dtIVA_248.KEYCAFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_248.KEYCAFColumn), Value, dtIVA_248.KEYCAFColumn.ColumnName)
            End Set
        End Property

        Public Property SocOrd() As String
            Get
                Return GetFieldString(Me(dtIVA_248.SocOrdColumn), dtIVA_248.SocOrdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_248.SocOrdColumn), Value, dtIVA_248.SocOrdColumn.ColumnName)
            End Set
        End Property

        Public Property CodSoc() As String
            Get
                Return GetFieldString(Me(dtIVA_248.CodSocColumn), dtIVA_248.CodSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_248.CodSocColumn), Value, dtIVA_248.CodSocColumn.ColumnName)
            End Set
        End Property

        Public Property Ordinam() As System.Int16
            Get
                Return GetFieldShort(Me(dtIVA_248.OrdinamColumn), dtIVA_248.OrdinamColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Contains performs a substring test on "0|1|2", so only 0, 1 and 2 pass. A value
                ' such as 5 or 12 shows a message box and leaves the field unchanged, without
                ' throwing.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Ordinam della tabella IVA_248", Value.ToString))
                Else
                    SetField(Me(dtIVA_248.OrdinamColumn), Value, dtIVA_248.OrdinamColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Accolta() As String
            Get
                Return GetFieldString(Me(dtIVA_248.AccoltaColumn), dtIVA_248.AccoltaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_248.AccoltaColumn), Value, dtIVA_248.AccoltaColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dtIVA_248.Sys_NumArcColumn), dtIVA_248.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_248.Sys_NumArcColumn), Value, dtIVA_248.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing this property replaces the auto-increment value. Since the column disallows
        ''' nulls, a row always carries some integer here.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dtIVA_248.Sys_IdentityColumn), dtIVA_248.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dtIVA_248.Sys_IdentityColumn), Value, dtIVA_248.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


    End Class

#End Region

End Class
