' Wraps a single table, IVA_102, in a typed ADO.NET dataset, with a nested table class that
' defines its columns and unique key and a nested row class that exposes each column as a typed
' property. The dataset gets its table in one of two ways: InitClass builds it from scratch, or
' deserialization rebuilds it from a stored XML schema string and then merges that schema in. In
' both cases the dataset keeps a field pointing at the table. The table keeps one field per
' column, filled when InitClass creates the columns or rebound by name in InitVars when they
' already exist, and each row reads those fields through its cached owning table. Any path that
' replaces tables or columns, such as deserialization or Clone, has to finish with InitVars so the
' cached fields match what the dataset actually holds.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Diagnostics
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed dataset holding the single IVA_102 table. The debugger steps over its members.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class dsIVA_102
    Inherits DataSetBase

#Region "Variabili private TABELLE"
    ''' <summary>
    ''' Backing field for the _IVA_102 property. It is only correct while it refers to the instance
    ''' held in Tables, so it is reassigned whenever the tables are rebuilt.
    ''' </summary>
    Private dtIVA_102 As _IVA_102DataTable
#End Region

    ''' <summary>
    ''' Builds an empty dataset whose table and columns already exist when construction ends, so the
    ''' _IVA_102 property never returns Nothing on this path.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'init dei vari oggetti (datatables e datarelations)
        InitClass()
    End Sub


    ''' <summary>
    ''' Deserialization constructor: it sets up the structure first and only then loads the row
    ''' data, because the data has to land in tables that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws a SerializationException when the entry is absent, so
        ' the Else branch runs only when an entry is present but holds Nothing.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet
            Dim tr As New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema))
            ' Prohibiting DTDs and clearing the resolver means a DTD in the schema text raises an
            ' XmlException, and no external reference is fetched while the schema is read.
            tr.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            tr.XmlResolver = Nothing
            ' ReadXmlSchema loads only structure (tables, columns, constraints) into the temporary
            ' dataset, with no rows.
            ds.ReadXmlSchema(tr)
            ' settaggio di tutte le tabelle istanziate
            If Not (ds.Tables("IVA_102") Is Nothing) Then
                ' The typed table is added before the Merge so that the merge fills this
                ' _IVA_102DataTable rather than adding a plain DataTable of the same name. This
                ' constructor copies only the name, so its columns arrive through the Merge.
                MyBase.Tables.Add(New _IVA_102DataTable(ds.Tables("IVA_102")))
            End If

            ' The name and constraint setting are copied before the merge, so the merge runs under
            ' the stored EnforceConstraints value rather than the default.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False with MissingSchemaAction.Add adds any table or column present
            ' in the stored schema but missing here. The temporary dataset has no rows, so only
            ' structure is merged.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds the dataset's table field and, through it, the table's column fields to the
            ' objects that the merge left in place.
            Me.InitVars()
        Else
            ' With no stored schema, the default structure is built exactly as the public
            ' constructor builds it.
            Me.InitClass()
        End If

        ' Reads the serialized row data into the tables set up above, which is why it must come
        ' last.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name. If it is absent, the field becomes Nothing, the table's InitVars
    ''' is skipped, and the _IVA_102 property then returns Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dtIVA_102 = CType(MyBase.Tables("IVA_102"), _IVA_102DataTable)
        If Not dtIVA_102 Is Nothing Then dtIVA_102.InitVars()
    End Sub

    ''' <summary>
    ''' Creates the table with its columns through the table's own parameterless constructor. With
    ''' EnforceConstraints True, the unique key is checked on every row add or key change instead of
    ''' being deferred.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "dsIVA_102"
        MyBase.EnforceConstraints = True
        dtIVA_102 = New _IVA_102DataTable()
        MyBase.Tables.Add(dtIVA_102)
    End Sub

    ''' <summary>
    ''' Returning False tells designer and property serialization not to write out the Tables
    ''' collection, since it is rebuilt either by InitClass or from the stored schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as for Tables: relations are not written out as a property value.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    'torna la corrispondente tabella in base al tipo passato                                                    '
    'NB:torna Nothing se si richiede una tabella non appartenente al dataset   
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        ' Matching uses the exact runtime type, so a base type never matches a derived table. For
        ' example, GetType(_IVA_102DataTable) returns the IVA_102 table, while
        ' GetType(DataTableBase) returns Nothing. Under Option Strict Off the DataTable found is
        ' converted to DataTableBase implicitly when it is returned.
        For Each obj As DataTable In Me.Tables
            If objtype.Equals(obj.GetType) Then Return obj
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up in Tables, so it depends on
    ''' InitClass or InitVars having run.
    ''' </summary>
    Public ReadOnly Property _IVA_102() As _IVA_102DataTable
        Get
            Return dtIVA_102
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the structure into a new dsIVA_102 without copying rows. InitVars then
    ''' points the clone's field at the clone's own table instead of leaving the reference the base
    ''' clone produced.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_102 = CType(MyBase.Clone, dsIVA_102)
        cln.InitVars()
        Return cln
    End Function
#Region "_IVA_102 DataTable definition"
    ''' <summary>
    ''' Typed table class. Implementing IEnumerable lets For Each walk the table's rows directly,
    ''' without going through Rows.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_102DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region "_IVA_102 variabili DataColumn"
        ''' <summary>
        ''' One field per column. InitClass assigns them when it creates the columns, and InitVars
        ''' assigns them by name when the columns came from elsewhere. Until one of the two runs,
        ''' each field is Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcCodAnag As DataColumn
        Private dcPronSta As DataColumn
        Private dcRegime As DataColumn
        Private dcDichPrinc As DataColumn
        Private dcNumInterc As DataColumn
        Private dcStaRimb As DataColumn
        Private dcTipoDich As DataColumn
        Private dcMessaggi As DataColumn
        Private dcPrgTipoDichRed As DataColumn
        Private dcSimulazione As DataColumn
        Private dcIvaMini As DataColumn
        Private dcControllata As DataColumn
        Private dcStampata As DataColumn
        Private dcScaricata As DataColumn
        Private dcCheck_Messaggi As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn
#End Region

#Region "_IVA_102 New"

        ''' <summary>
        ''' Builds the full column set and the unique key through InitClass, then sets the same
        ''' fixed base settings that the other constructor sets.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_102")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' InitClass is not called here, so every column field stays Nothing until InitVars runs.
        ''' The dataset's InitVars does that after its merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub
#End Region

        ''' <summary>
        ''' Rebinds the column fields by name. A column missing from the table leaves its field
        ''' Nothing, and the matching row property would then fail when used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcKeyDic = MyBase.Columns("KeyDic")
            dcKeyRagSoc = MyBase.Columns("KeyRagSoc")
            dcKeyCodFis = MyBase.Columns("KeyCodFis")
            dcCodAnag = MyBase.Columns("CodAnag")
            dcPronSta = MyBase.Columns("PronSta")
            dcRegime = MyBase.Columns("Regime")
            dcDichPrinc = MyBase.Columns("DichPrinc")
            dcNumInterc = MyBase.Columns("NumInterc")
            dcStaRimb = MyBase.Columns("StaRimb")
            dcTipoDich = MyBase.Columns("TipoDich")
            dcMessaggi = MyBase.Columns("Messaggi")
            dcPrgTipoDichRed = MyBase.Columns("PrgTipoDichRed")
            dcSimulazione = MyBase.Columns("Simulazione")
            dcIvaMini = MyBase.Columns("IvaMini")
            dcControllata = MyBase.Columns("Controllata")
            dcStampata = MyBase.Columns("Stampata")
            dcScaricata = MyBase.Columns("Scaricata")
            dcCheck_Messaggi = MyBase.Columns("Check_Messaggi")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        Private Sub InitClass()
            ' Every string column gets a MaxLength. Assigning a longer string raises an
            ' ArgumentException, so a two-character value fails on FLAG, which allows one
            ' character.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar accepts up to 6 characters and OraVar up to 4. A 7-character DatVar is
            ' refused when it is assigned, not later.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyDic.MaxLength = 4
            ' The "PK" entry is stored only as extended-property metadata. DataTable does not
            ' enforce it, and the enforced unique key is the constraint added at the end of this
            ' method.
            dcKeyDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyDic)
            dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyRagSoc.MaxLength = 40
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyRagSoc)
            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 17
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyCodFis)
            dcCodAnag = New DataColumn("CodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAnag.MaxLength = 12
            dcCodAnag.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodAnag)
            dcPronSta = New DataColumn("PronSta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPronSta.MaxLength = 1
            MyBase.Columns.Add(dcPronSta)
            ' Int16 columns hold values from -32768 to 32767, so a larger value cannot be stored
            ' in Regime, NumInterc, TipoDich, Messaggi or PrgTipoDichRed.
            dcRegime = New DataColumn("Regime", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRegime)
            dcDichPrinc = New DataColumn("DichPrinc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDichPrinc.MaxLength = 1
            MyBase.Columns.Add(dcDichPrinc)
            dcNumInterc = New DataColumn("NumInterc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumInterc)
            dcStaRimb = New DataColumn("StaRimb", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcStaRimb.MaxLength = 1
            MyBase.Columns.Add(dcStaRimb)
            dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoDich)
            dcMessaggi = New DataColumn("Messaggi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMessaggi)
            dcPrgTipoDichRed = New DataColumn("PrgTipoDichRed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPrgTipoDichRed)
            dcSimulazione = New DataColumn("Simulazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSimulazione.MaxLength = 1
            MyBase.Columns.Add(dcSimulazione)
            dcIvaMini = New DataColumn("IvaMini", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIvaMini.MaxLength = 1
            MyBase.Columns.Add(dcIvaMini)
            dcControllata = New DataColumn("Controllata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcControllata.MaxLength = 1
            MyBase.Columns.Add(dcControllata)
            dcStampata = New DataColumn("Stampata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcStampata.MaxLength = 1
            MyBase.Columns.Add(dcStampata)
            dcScaricata = New DataColumn("Scaricata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcScaricata.MaxLength = 1
            MyBase.Columns.Add(dcScaricata)
            dcCheck_Messaggi = New DataColumn("Check_Messaggi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCheck_Messaggi.MaxLength = 1
            MyBase.Columns.Add(dcCheck_Messaggi)
            ' Sys_Identity refuses nulls and numbers new rows from 1 in steps of 1 within this
            ' table: the first three rows created get 1, 2 and 3.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)
            ' With True as the last argument, this constraint becomes the table's PrimaryKey.
            ' Its four columns then refuse nulls, and adding a row whose four values repeat
            ' an existing row raises a ConstraintException while EnforceConstraints is True.
            ' FindByKey must pass its values in this same column order.
            MyBase.Constraints.Add(New UniqueConstraint("UqcIVA_102", New DataColumn() {dcKeyDic, dcSys_Identity, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub

#Region "_IVA_102Columns property"
        ''' <summary>
        ''' The column properties expose the cached fields. The row properties read through them, so
        ''' they return Nothing until the fields are bound.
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
        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                Return dcKeyDic
            End Get
        End Property
        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                Return dcKeyRagSoc
            End Get
        End Property
        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property
        Public ReadOnly Property CodAnagColumn() As DataColumn
            Get
                Return dcCodAnag
            End Get
        End Property
        Public ReadOnly Property PronStaColumn() As DataColumn
            Get
                Return dcPronSta
            End Get
        End Property
        Public ReadOnly Property RegimeColumn() As DataColumn
            Get
                Return dcRegime
            End Get
        End Property
        Public ReadOnly Property DichPrincColumn() As DataColumn
            Get
                Return dcDichPrinc
            End Get
        End Property
        Public ReadOnly Property NumIntercColumn() As DataColumn
            Get
                Return dcNumInterc
            End Get
        End Property
        Public ReadOnly Property StaRimbColumn() As DataColumn
            Get
                Return dcStaRimb
            End Get
        End Property
        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return dcTipoDich
            End Get
        End Property
        Public ReadOnly Property MessaggiColumn() As DataColumn
            Get
                Return dcMessaggi
            End Get
        End Property
        Public ReadOnly Property PrgTipoDichRedColumn() As DataColumn
            Get
                Return dcPrgTipoDichRed
            End Get
        End Property
        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return dcSimulazione
            End Get
        End Property
        Public ReadOnly Property IvaMiniColumn() As DataColumn
            Get
                Return dcIvaMini
            End Get
        End Property
        Public ReadOnly Property ControllataColumn() As DataColumn
            Get
                Return dcControllata
            End Get
        End Property
        Public ReadOnly Property StampataColumn() As DataColumn
            Get
                Return dcStampata
            End Get
        End Property
        Public ReadOnly Property ScaricataColumn() As DataColumn
            Get
                Return dcScaricata
            End Get
        End Property
        Public ReadOnly Property Check_MessaggiColumn() As DataColumn
            Get
                Return dcCheck_Messaggi
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property
#End Region

        ''' <summary>
        ''' Counts every row in the collection, including rows whose RowState is Deleted, because
        ''' Rows still holds them until changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the indexed DataRow to the typed row. An index outside 0 to Count - 1 raises an
        ''' IndexOutOfRangeException from the row collection.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As _IVA_102Row
            Get
                Return CType(Rows(index), _IVA_102Row)
            End Get
        End Property

        ''' <summary>
        ''' Rebinds the column fields of the cloned table to its own columns after the base Clone
        ''' copies the structure.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_102DataTable = CType(MyBase.Clone, _IVA_102DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, which is why this cast succeeds. The row stays
        ''' detached until Add_IVA_102Row adds it.
        ''' </summary>
        Public Function New_IVA_102Row() As _IVA_102Row
            Return CType(Me.NewRow, _IVA_102Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once rather than marking it Deleted,
        ''' so no deletion is left for a later update to see.
        ''' </summary>
        Public Sub Remove_IVA_102Row(ByVal row As _IVA_102Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The unique key is checked here, and a row that already belongs to a table is refused
        ''' with an ArgumentException.
        ''' </summary>
        Public Sub Add_IVA_102Row(ByVal row As _IVA_102Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields rows typed as DataRow, and each one can be cast to _IVA_102Row.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Overriding the row factory makes every row this table creates an _IVA_102Row, which the
        ''' casts in Item, New_IVA_102Row and FindByKey rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_102Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class so DataTable creates arrays of the right element type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_102Row)
        End Function

        ''' <summary>
        ''' Rows.Find searches on the primary key set by the unique constraint, with values in its
        ''' column order. For example, FindByKey("A1", 3, 0, 0) matches only a row with KeyDic "A1",
        ''' Sys_Identity 3 and both other Sys columns 0. A miss returns Nothing, and the cast keeps
        ''' it Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As String, ByVal Sys_Identity As Int32, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _IVA_102Row
            Return CType(Rows.Find(New Object() {KeyDic, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _IVA_102Row)
        End Function

    End Class


    ''' <summary>
    ''' Typed row class. Each property reads or writes one column through the owning table's column
    ''' fields.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_102Row
        Inherits DataRowBase

#Region "_IVA_102 variabili DataTable"
        ''' <summary>
        ''' The owning typed table, cached once so that each property access skips the cast from
        ''' Table.
        ''' </summary>
        Private dtIVA_102 As _IVA_102DataTable
#End Region

#Region "_IVA_102 New"
        ''' <summary>
        ''' The owning table is cached at construction, and every property below reads its
        ''' column objects through it.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already the creating table when the builder constructs the row, so the
            ' cast holds for every row made through NewRowFromBuilder.
            Me.dtIVA_102 = CType(Me.Table, _IVA_102DataTable)
        End Sub
#End Region

        ''' <summary>
        ''' Each string property passes the current cell value and the column name to the base
        ''' GetFieldString and SetField helpers, so any conversion or null handling happens there.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dtIVA_102.FLAGColumn), dtIVA_102.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.FLAGColumn), Value, dtIVA_102.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dtIVA_102.DatVarColumn), dtIVA_102.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.DatVarColumn), Value, dtIVA_102.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dtIVA_102.OraVarColumn), dtIVA_102.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.OraVarColumn), Value, dtIVA_102.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dtIVA_102.FlagEditColumn), dtIVA_102.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.FlagEditColumn), Value, dtIVA_102.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property KeyDic() As String
            Get
                Return GetFieldString(Me(dtIVA_102.KeyDicColumn), dtIVA_102.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.KeyDicColumn), Value, dtIVA_102.KeyDicColumn.ColumnName)
            End Set
        End Property

        Public Property KeyRagSoc() As String
            Get
                Return GetFieldString(Me(dtIVA_102.KeyRagSocColumn), dtIVA_102.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.KeyRagSocColumn), Value, dtIVA_102.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return GetFieldString(Me(dtIVA_102.KeyCodFisColumn), dtIVA_102.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.KeyCodFisColumn), Value, dtIVA_102.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnag() As String
            Get
                Return GetFieldString(Me(dtIVA_102.CodAnagColumn), dtIVA_102.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.CodAnagColumn), Value, dtIVA_102.CodAnagColumn.ColumnName)
            End Set
        End Property

        Public Property PronSta() As String
            Get
                Return GetFieldString(Me(dtIVA_102.PronStaColumn), dtIVA_102.PronStaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.PronStaColumn), Value, dtIVA_102.PronStaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Int16 properties follow the same pattern as the string ones, using GetFieldShort for
        ''' reading.
        ''' </summary>
        Public Property Regime() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_102.RegimeColumn), dtIVA_102.RegimeColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dtIVA_102.RegimeColumn), Value, dtIVA_102.RegimeColumn.ColumnName)
            End Set
        End Property

        Public Property DichPrinc() As String
            Get
                Return GetFieldString(Me(dtIVA_102.DichPrincColumn), dtIVA_102.DichPrincColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.DichPrincColumn), Value, dtIVA_102.DichPrincColumn.ColumnName)
            End Set
        End Property

        Public Property NumInterc() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_102.NumIntercColumn), dtIVA_102.NumIntercColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dtIVA_102.NumIntercColumn), Value, dtIVA_102.NumIntercColumn.ColumnName)
            End Set
        End Property

        Public Property StaRimb() As String
            Get
                Return GetFieldString(Me(dtIVA_102.StaRimbColumn), dtIVA_102.StaRimbColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.StaRimbColumn), Value, dtIVA_102.StaRimbColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDich() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_102.TipoDichColumn), dtIVA_102.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dtIVA_102.TipoDichColumn), Value, dtIVA_102.TipoDichColumn.ColumnName)
            End Set
        End Property

        Public Property Messaggi() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_102.MessaggiColumn), dtIVA_102.MessaggiColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dtIVA_102.MessaggiColumn), Value, dtIVA_102.MessaggiColumn.ColumnName)
            End Set
        End Property

        Public Property PrgTipoDichRed() As Int16
            Get
                Return GetFieldShort(Me(dtIVA_102.PrgTipoDichRedColumn), dtIVA_102.PrgTipoDichRedColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dtIVA_102.PrgTipoDichRedColumn), Value, dtIVA_102.PrgTipoDichRedColumn.ColumnName)
            End Set
        End Property

        Public Property Simulazione() As String
            Get
                Return GetFieldString(Me(dtIVA_102.SimulazioneColumn), dtIVA_102.SimulazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.SimulazioneColumn), Value, dtIVA_102.SimulazioneColumn.ColumnName)
            End Set
        End Property

        Public Property IvaMini() As String
            Get
                Return GetFieldString(Me(dtIVA_102.IvaMiniColumn), dtIVA_102.IvaMiniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.IvaMiniColumn), Value, dtIVA_102.IvaMiniColumn.ColumnName)
            End Set
        End Property

        Public Property Controllata() As String
            Get
                Return GetFieldString(Me(dtIVA_102.ControllataColumn), dtIVA_102.ControllataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.ControllataColumn), Value, dtIVA_102.ControllataColumn.ColumnName)
            End Set
        End Property

        Public Property Stampata() As String
            Get
                Return GetFieldString(Me(dtIVA_102.StampataColumn), dtIVA_102.StampataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.StampataColumn), Value, dtIVA_102.StampataColumn.ColumnName)
            End Set
        End Property

        Public Property Scaricata() As String
            Get
                Return GetFieldString(Me(dtIVA_102.ScaricataColumn), dtIVA_102.ScaricataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.ScaricataColumn), Value, dtIVA_102.ScaricataColumn.ColumnName)
            End Set
        End Property

        Public Property Check_Messaggi() As String
            Get
                Return GetFieldString(Me(dtIVA_102.Check_MessaggiColumn), dtIVA_102.Check_MessaggiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_102.Check_MessaggiColumn), Value, dtIVA_102.Check_MessaggiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is auto-incremented, but the setter still lets the value be assigned.
        ''' Because it is part of the unique key, a value already used with the same KeyDic and
        ''' other Sys values raises a ConstraintException while constraints are enforced.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dtIVA_102.Sys_IdentityColumn), dtIVA_102.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dtIVA_102.Sys_IdentityColumn), Value, dtIVA_102.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As Int32
            Get
                Return GetFieldInt(Me(dtIVA_102.Sys_ProcessIdColumn), dtIVA_102.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dtIVA_102.Sys_ProcessIdColumn), Value, dtIVA_102.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_UserNumber and Sys_ProcessId are also part of the unique key, so changing either one
        ''' on an attached row triggers the same duplicate check.
        ''' </summary>
        Public Property Sys_UserNumber() As Int32
            Get
                Return GetFieldInt(Me(dtIVA_102.Sys_UserNumberColumn), dtIVA_102.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dtIVA_102.Sys_UserNumberColumn), Value, dtIVA_102.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class
#End Region

End Class
