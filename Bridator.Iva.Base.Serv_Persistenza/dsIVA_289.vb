' Defines a typed DataSet with one table, IVA_289, and a row class that reads and writes its four
' columns through typed properties. The default constructor builds the table and its columns in
' code. The deserialization constructor instead rebuilds the structure from a serialized XML
' schema, merges it into a typed table, and then calls InitVars so the cached table and column
' fields point at the objects that now exist. Clone follows the same rule: whenever tables or
' columns are created by copying rather than by InitClass, InitVars must run afterwards or the
' cached fields stay stale.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
'''A strongly-typed DataSet class.
''' </summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_289
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the IVA_289 table. It is set by InitClass or InitVars, and stays Nothing
    ''' if a deserialized schema has no table of that name.
    ''' </summary>
    Private dtIVA_289 As _IVA_289DataTable

    Public Sub New()
        MyBase.New()

        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: the stored "XmlSchema" string decides the structure, and the data is
    ''' loaded afterwards.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        'Ottengo lo schema relativo alla struttura fisica della classe
        'Devo creare la classe esclusivamente da tale schema altrimenti
        'ottengo una struttura dell'oggetto che non funziona!!!
        Dim s As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        ' Without a stored schema the structure falls back to the one built in code.
        If s IsNot Nothing Then
            Dim ds As DataSet

            ds = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(s)))

            If ds.Tables("IVA_289") IsNot Nothing Then
                ' The typed constructor here copies only the table name and creates no columns.
                ' The table is added before Merge so that Merge, matching by name, fills this
                ' typed instance rather than adding a plain DataTable.
                MyBase.Tables.Add(New _IVA_289DataTable(ds.Tables("IVA_289")))
            End If

            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add the schema's columns and constraints to
            ' the still-empty typed table.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Runs only after the merge, because the columns InitVars looks up by name exist only
            ' from that point.
            InitVars()
        Else
            InitClass()
        End If

        ' Loads the serialized rows into the structure prepared above.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table and its column fields by name. Callers use it after any step that
    ''' replaces tables or columns.
    ''' </summary>
    Friend Sub InitVars()

        dtIVA_289 = CType(MyBase.Tables("IVA_289"), _IVA_289DataTable)
        If dtIVA_289 IsNot Nothing Then
            dtIVA_289.InitVars()
        End If
    End Sub


    ''' <summary>
    ''' Builds the structure from scratch for a new, empty dataset.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "dsIVA_289"
        EnforceConstraints = True

        dtIVA_289 = New _IVA_289DataTable
        MyBase.Tables.Add(dtIVA_289)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being serialized as a property. The
    ''' structure travels through the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>Funzione polimorfa che restituisce l'istanza di tabella il cui
    ''' tipo è passato per argomento</summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        ' Compares exact runtime types, so a subclass of the requested type does not match.
        ' Nothing is returned when no table matches.
        For Each dt As DataTable In MyBase.Tables
            If dt.[GetType]() = objtype Then
                Return dt
            End If
        Next

        Return Nothing
    End Function


#Region "Accessi a Tabelle"

    Public ReadOnly Property _IVA_289() As _IVA_289DataTable
        Get
            Return dtIVA_289
        End Get
    End Property


#End Region

    ''' <summary>
    ''' The base clone puts the copied structure into a new instance, so its cached table field is
    ''' re-read by name before returning.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_289 = CType(MyBase.Clone, dsIVA_289)
        cln.InitVars()
        Return cln
    End Function


    ''' <summary>
    '''Represents the strongly named DataTable class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_289DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached columns, set by InitClass for a new table or looked up by name in InitVars.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcCodice As DataColumn
        Private dcDescr As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' New table: the columns are built first, then the base-class settings that the second
        ''' constructor also sets.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_289")

            InitClass()

            Me.NomeDatabase = "ARCHIVIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Only the name of the passed table is used. Columns arrive later through the dataset's
        ''' Merge and are bound by InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "ARCHIVIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        Friend Sub InitVars()
            ' A missing column name leaves its field Nothing instead of raising an error.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcCodice = MyBase.Columns("Codice")
            Me.dcDescr = MyBase.Columns("Descr")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Length limits here are 1, 3 and 100 characters, so assigning "ABCD" to Codice fails
            ' once the column is in a table.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodice.MaxLength = 3
            ' The "PK" extended property is only metadata. Codice and Descr both carry it, but
            ' only Codice enters the constraint below.
            Me.dcCodice.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCodice)
            Me.dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescr.MaxLength = 100
            Me.dcDescr.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcDescr)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 and so on, so a value
            ' exists even when none is assigned.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' The True flag makes Codice the table's primary key, which Rows.Find in FindByKey
            ' depends on. Duplicate codes are rejected.
            Me.Constraints.Add(New UniqueConstraint("UqcIVA_289", New DataColumn() {Me.dcCodice}, True))
        End Sub

        ''' <summary>Accesso alla colonna FLAG</summary>
        ''' <remarks>
        ''' Valori ammessi: S-Sel;N-Non Sel(Default)
        ''' </remarks>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property


        ''' <summary>Accesso alla colonna Codice</summary>
        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return Me.dcCodice
            End Get
        End Property


        ''' <summary>Accesso alla colonna Descr</summary>
        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                Return Me.dcDescr
            End Get
        End Property


        ''' <summary>Accesso alla colonna Sys_Identity</summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property


#Region "Accessi a Colonne e Proprietà"

        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted but not yet
                ' accepted.
                Return MyBase.Rows.Count
            End Get
        End Property


        Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_289Row
            Get
                ' An index outside 0 to Count-1 raises the row collection's out-of-range error.
                Return CType(MyBase.Rows(index), _IVA_289Row)
            End Get
        End Property


#End Region

        Public Overloads Overrides Function Clone() As DataTable
            ' Like the dataset's Clone, it rebinds the column fields on the copy.
            Dim cln As _IVA_289DataTable = CType(MyBase.Clone(), _IVA_289DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Overloads Function New_IVA_289Row() As _IVA_289Row
            ' NewRow goes through NewRowFromBuilder, so the cast succeeds. The row stays detached
            ' until Add_IVA_289Row is called.
            Return CType(MyBase.NewRow(), _IVA_289Row)
        End Function

        Public Sub Remove_IVA_289Row(ByVal row As _IVA_289Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_IVA_289Row(ByVal row As _IVA_289Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows as DataRow objects, each of which is an _IVA_289Row.
            Return MyBase.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Makes every row the table creates typed, which the casts in Item, New_IVA_289Row and
            ' FindByKey rely on.
            Return New _IVA_289Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_289Row)
        End Function

        Public Overloads Function FindByKey(ByVal Codice As System.String) As _IVA_289Row
            ' Returns Nothing when no row has that code. Raises an error if the table has no
            ' primary key, for example when a deserialized schema lacks one.
            Return CType(MyBase.Rows.Find(New Object() {Codice}), _IVA_289Row)
        End Function
    End Class

    ''' <summary>
    '''Represents strongly named DataRow class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_289Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, cached so that each property can reach its column object.
        ''' </summary>
        Private dtIVA_289 As _IVA_289DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            dtIVA_289 = CType(Me.Table, _IVA_289DataTable)
        End Sub

        ''' <summary>
        ''' Valor:FLAG-Obbl:-LungMax:1
        ''' Valori ammessi: S-Sel;N-Non Sel(Default)
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                '(in INTTipoColonna.Flag-STYPE-String()
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_289.FLAGColumn), dtIVA_289.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                '(in INTTipoColonna.Flag-STYPE-String()
                MyBase.SetField(MyBase.Item(dtIVA_289.FLAGColumn), Value, dtIVA_289.FLAGColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Valor:Codice-Obbl:-LungMax:3
        ''' </summary>
        Public Property Codice() As System.String
            Get
                '(in INTTipoColonna.Codice-STYPE-String()
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_289.CodiceColumn), dtIVA_289.CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                '(in INTTipoColonna.Codice-STYPE-String()
                MyBase.SetField(MyBase.Item(dtIVA_289.CodiceColumn), Value, dtIVA_289.CodiceColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Valor:Descr-Obbl:-LungMax:100
        ''' </summary>
        Public Property Descr() As System.String
            Get
                '(in INTTipoColonna.STdesc-STYPE-String()
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_289.DescrColumn), dtIVA_289.DescrColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                '(in INTTipoColonna.STdesc-STYPE-String()
                MyBase.SetField(MyBase.Item(dtIVA_289.DescrColumn), Value, dtIVA_289.DescrColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Valor:Sys_Identity-Obbl:*-LungMax:4
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                '(in INTTipoColonna.ID-STYPE-Integer()
                Return MyBase.GetFieldInt(MyBase.Item(dtIVA_289.Sys_IdentityColumn), dtIVA_289.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                '(in INTTipoColonna.ID-STYPE-Integer()
                MyBase.SetField(MyBase.Item(dtIVA_289.Sys_IdentityColumn), Value, dtIVA_289.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
