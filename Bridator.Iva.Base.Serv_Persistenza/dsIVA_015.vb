' Defines a strongly typed, serializable DataSet with one table, IVA_015, plus its typed table
' class and typed row class. The dataset builds or rebuilds that table in its constructors and
' keeps a cached reference to it. InitVars must refresh that reference whenever the table object
' is replaced, as after deserialization or cloning. The table class declares each column with its
' type, length and nullability, adds a three-column primary key, and caches each DataColumn in a
' field that its own InitVars rebinds by name. Rows read and write through those cached columns
' and pass every value, with its column name, to helpers of the row base class.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.XPath
Imports Bridator.Framework.Base.Serv_DefBase
Imports Microsoft.VisualBasic

''' <summary>
''' Serializable lets the dataset go through runtime serialization, where the protected constructor
''' below restores it. DebuggerStepThrough makes the debugger step over its members.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_015
  Inherits DataSetBase
  ''' <summary>
  ''' Cached reference to the typed table, returned by the _IVA_015 property. It is valid only while
  ''' it points at the table actually held in Tables, so any path that replaces the table objects
  ''' must call InitVars afterwards.
  ''' </summary>
  Private dtIVA_015 As _IVA_015DataTable


#Region "Costruttori dataset - INIT del dataset e delle sue tabelle"

    ''' <summary>
    ''' Fresh instance: InitClass names the dataset, turns on constraint checking and creates the
    ''' empty IVA_015 table with all its columns and its key.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ' Constructor - supports deserialization.
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Under Option Strict Off the Object from GetValue converts to String implicitly. When the
        ' stored schema value is Nothing, the branch below falls back to InitClass.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ' The schema text is parsed into a scratch DataSet only to learn the table layout, the
            ' dataset name and the constraint setting. No rows come from this step.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is built from the scratch table through the constructor that reads
            ' only the table name, so at this point it has no columns; they arrive with the Merge
            ' below. If the schema has no IVA_015 table, nothing is added and the cached field
            ' stays Nothing.
            If (Not (ds.Tables("IVA_015")) Is Nothing) Then Tables.Add(New _IVA_015DataTable(ds.Tables("IVA_015")))
            ' Name and constraint setting come from the serialized schema rather than from
            ' InitClass's defaults, so a stream saved with EnforceConstraints False is restored
            ' that way.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the columns and constraints the typed
            ' table lacks from the scratch table, matched by table name. The scratch set holds no
            ' rows, so only schema moves here.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to come after the Merge. Before it, the table's column fields would be
            ' Nothing, because the columns did not yet exist when the typed table was created.
            InitVars()
        Else
            ' No schema in the stream: the standard layout is built exactly as the public
            ' constructor does.
            InitClass()
        End If
        ' Runs in both branches and only after the tables exist, so the serialized data is applied
        ' to a dataset whose schema is already complete.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Refreshes the cached table field by looking the table up by name, then lets the table rebind
    ''' its own column fields. When no IVA_015 table is present, the lookup yields Nothing and the
    ''' guard skips the table step, leaving the field Nothing.
    ''' </summary>
    Friend Overloads Sub InitVars()
        ' The cast assumes the table stored under that name is the typed class. A plain DataTable
        ' under that name would make CType throw InvalidCastException.
        dtIVA_015 = CType(Tables("IVA_015"), _IVA_015DataTable)
        If (Not (dtIVA_015) Is Nothing) Then dtIVA_015.InitVars()
    End Sub


    Private Overloads Sub InitClass()
        DataSetName = "dsIVA_015"
        ' With constraints enforced, the unique key added by the table's InitClass is checked
        ' whenever a row is added or a key value changes. A duplicate ChiavePadre, ChiaveCustom
        ' and Sys_NumArc triple then raises a ConstraintException.
        EnforceConstraints = True

        ' The table constructor runs its own InitClass, so the table already has its columns and
        ' key before it joins the collection.
        dtIVA_015 = New _IVA_015DataTable()
        ' Once added, the table belongs to this dataset, and the dataset's EnforceConstraints
        ' setting governs its key checks.
        Tables.Add(dtIVA_015)

    End Sub

#End Region

#Region "Nasconde le proprieta ereditate della classe DataSetBase, non utilizzate da questo tipo di dataset fortemente tipizzato"

    ''' <summary>
    ''' Returning False reports the inherited Tables property as not needing to be persisted by
    ''' property-based serializers. The typed table is created by the constructors rather than
    ''' restored from this property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same treatment for Relations. This dataset defines no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

#Region "Tabella delle tabelle che appartengono al dataset"

    ''' <summary>
    ''' Looks up a table by its exact runtime type and returns it typed as DataTableBase, or Nothing
    ''' when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tbl As DataTable
        ' Tables is scanned in collection order and the first table of the requested type wins.
        ' With the single table here, the result is either that table or Nothing.
        For Each tbl In Tables
            ' Object.Equals on the two Type objects demands the exact type. A table whose class
            ' derives from objtype does not match a request for the base type.
            If [Object].Equals(tbl.GetType, objtype) Then
                ' tbl is declared as DataTable while the function returns DataTableBase. The
                ' narrowing conversion is implicit under Option Strict Off and succeeds when the
                ' matched table derives from DataTableBase, as _IVA_015DataTable does.
                Return tbl
            End If
        Next
        ' Reached when no table has exactly that type, including when Tables is empty.
        Return Nothing

    End Function

#End Region

#Region "Indexers delle tabelle dataset"

    ''' <summary>
    ''' Returns the cached field rather than searching Tables. It is Nothing if deserialization
    ''' found no IVA_015 table in the schema.
    ''' </summary>
    Public ReadOnly Property _IVA_015() As _IVA_015DataTable
        Get
            Return dtIVA_015
        End Get
    End Property
#End Region

#Region "Funzioni generali"

    ''' -----------------------------------------------------------------------------
    ''' <Descrizione>
    ''' Funzione che esegue una copia dei dati e dello schema del dataset
    ''' </Descrizione>
    ''' <Ritorna>
    ''' Il dataset clonato
    ''' </Ritorna>
    ''' -----------------------------------------------------------------------------
    Public Overrides Function Clone() As DataSet
        ' The copy comes from the base class's Clone and is cast back to this type, which requires
        ' the base to create a dsIVA_015 instance rather than a plain DataSet.
        Dim DtClone As dsIVA_015 = CType(MyBase.Clone, dsIVA_015)
        ' InitVars ties the copy's cached table field, and that table's column fields, to the
        ' table the copy actually holds, found by name, instead of whatever the field held after
        ' construction.
        DtClone.InitVars()
        Return DtClone
    End Function

#End Region

#Region "Definizione Strutture DB"

  ''' <summary>
  ''' Typed table for IVA_015. It defines the columns and the key, caches each column object in a
  ''' field for the row class, and makes every new row an _IVA_015Row. DebuggerStepThrough keeps the
  ''' debugger out of its members.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _IVA_015DataTable
    Inherits DataTableBase
    Implements IEnumerable

    ''' <summary>
    ''' One cached DataColumn per column, declared in the same order InitClass creates them. The row
    ''' class reaches each column through these fields via the public Column properties, so a field
    ''' left Nothing breaks the matching row property.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcForzaDati As DataColumn
    Private dcCalcolo As DataColumn
    ''' <summary>
    ''' T1 has six columns, c1 to c6, while each later group from T2 to T22 has only c1 and c2. All
    ''' of them are Int64.
    ''' </summary>
    Private dcT1c1 As DataColumn
    Private dcT1c2 As DataColumn
    Private dcT1c3 As DataColumn
    Private dcT1c4 As DataColumn
    Private dcT1c5 As DataColumn
    Private dcT1c6 As DataColumn
    Private dcT2c1 As DataColumn
    Private dcT2c2 As DataColumn
    Private dcT3c1 As DataColumn
    Private dcT3c2 As DataColumn
    Private dcT4c1 As DataColumn
    Private dcT4c2 As DataColumn
    Private dcT5c1 As DataColumn
    Private dcT5c2 As DataColumn
    Private dcT6c1 As DataColumn
    Private dcT6c2 As DataColumn
    Private dcT7c1 As DataColumn
    Private dcT7c2 As DataColumn
    Private dcT8c1 As DataColumn
    Private dcT8c2 As DataColumn
    Private dcT9c1 As DataColumn
    Private dcT9c2 As DataColumn
    Private dcT10c1 As DataColumn
    Private dcT10c2 As DataColumn
    Private dcT11c1 As DataColumn
    Private dcT11c2 As DataColumn
    Private dcT12c1 As DataColumn
    Private dcT12c2 As DataColumn
    Private dcT13c1 As DataColumn
    Private dcT13c2 As DataColumn
    Private dcT14c1 As DataColumn
    Private dcT14c2 As DataColumn
    Private dcT15c1 As DataColumn
    Private dcT15c2 As DataColumn
    Private dcT16c1 As DataColumn
    Private dcT16c2 As DataColumn
    Private dcT17c1 As DataColumn
    Private dcT17c2 As DataColumn
    Private dcT18c1 As DataColumn
    Private dcT18c2 As DataColumn
    Private dcT19c1 As DataColumn
    Private dcT19c2 As DataColumn
    Private dcT20c1 As DataColumn
    Private dcT20c2 As DataColumn
    Private dcT21c1 As DataColumn
    Private dcT21c2 As DataColumn
    Private dcT22c1 As DataColumn
    Private dcT22c2 As DataColumn
    ''' <summary>
    ''' The three Sys_ columns close the layout. Sys_NumArc is part of the primary key, Sys_Identity
    ''' is auto-numbered, and Sys_NumDic must be given a value before a row is added.
    ''' </summary>
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Builds the table from scratch. The base receives the fixed name IVA_015, which the dataset's
    ''' InitVars looks up, and InitClass adds every column and the key.
    ''' </summary>
    Friend Sub New()
      MyBase.New("IVA_015")
      InitClass()
      ' Both constructors assign the same five inherited settings, so a table rebuilt during
      ' deserialization carries the same values as one built here.
      NomeDatabase = "BNSTUDIO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "Iva"
    End Sub

    ''' <summary>
    ''' Used by the dataset's deserialization constructor. It skips InitClass and so leaves the
    ''' table without columns until the dataset merges the schema in and calls InitVars.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      ' Only TableName is read from the argument. Its columns, rows and constraints are not copied
      ' by this constructor.
      MyBase.New(table.TableName)
      NomeDatabase = "BNSTUDIO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "Iva"
    End Sub

    ''' <summary>
    ''' Rebinds every cached column field by name after the columns were created elsewhere, as by a
    ''' schema merge or a clone. A name missing from Columns gives Nothing for that field rather
    ''' than an error, and the failure surfaces later when a row property uses that column.
    ''' </summary>
    Friend Overloads Sub InitVars()
      dcFLAG = Columns("FLAG")
      dcDatVar = Columns("DatVar")
      dcOraVar = Columns("OraVar")
      dcFlagEdit = Columns("FlagEdit")
      dcChiavePadre = Columns("ChiavePadre")
      dcChiaveCustom = Columns("ChiaveCustom")
      dcForzaDati = Columns("ForzaDati")
      dcCalcolo = Columns("Calcolo")
      dcT1c1 = Columns("T1c1")
      dcT1c2 = Columns("T1c2")
      dcT1c3 = Columns("T1c3")
      dcT1c4 = Columns("T1c4")
      dcT1c5 = Columns("T1c5")
      dcT1c6 = Columns("T1c6")
      dcT2c1 = Columns("T2c1")
      dcT2c2 = Columns("T2c2")
      dcT3c1 = Columns("T3c1")
      dcT3c2 = Columns("T3c2")
      dcT4c1 = Columns("T4c1")
      dcT4c2 = Columns("T4c2")
      dcT5c1 = Columns("T5c1")
      dcT5c2 = Columns("T5c2")
      dcT6c1 = Columns("T6c1")
      dcT6c2 = Columns("T6c2")
      dcT7c1 = Columns("T7c1")
      dcT7c2 = Columns("T7c2")
      dcT8c1 = Columns("T8c1")
      dcT8c2 = Columns("T8c2")
      dcT9c1 = Columns("T9c1")
      dcT9c2 = Columns("T9c2")
      dcT10c1 = Columns("T10c1")
      dcT10c2 = Columns("T10c2")
      dcT11c1 = Columns("T11c1")
      dcT11c2 = Columns("T11c2")
      dcT12c1 = Columns("T12c1")
      dcT12c2 = Columns("T12c2")
      dcT13c1 = Columns("T13c1")
      dcT13c2 = Columns("T13c2")
      dcT14c1 = Columns("T14c1")
      dcT14c2 = Columns("T14c2")
      dcT15c1 = Columns("T15c1")
      dcT15c2 = Columns("T15c2")
      dcT16c1 = Columns("T16c1")
      dcT16c2 = Columns("T16c2")
      dcT17c1 = Columns("T17c1")
      dcT17c2 = Columns("T17c2")
      dcT18c1 = Columns("T18c1")
      dcT18c2 = Columns("T18c2")
      dcT19c1 = Columns("T19c1")
      dcT19c2 = Columns("T19c2")
      dcT20c1 = Columns("T20c1")
      dcT20c2 = Columns("T20c2")
      dcT21c1 = Columns("T21c1")
      dcT21c2 = Columns("T21c2")
      dcT22c1 = Columns("T22c1")
      dcT22c2 = Columns("T22c2")
      dcSys_NumArc = Columns("Sys_NumArc")
      dcSys_Identity = Columns("Sys_Identity")
      dcSys_NumDic = Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' Builds all columns in a fixed order and then the key. Each column uses MappingType.Element,
    ''' so in XML every value is written as a child element of its row. String columns get
    ''' MaxLength, and assigning a longer string to a cell raises an ArgumentException.
    ''' </summary>
    Private Overloads Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' Example: FLAG takes at most one character, so "A" is stored while "AB" is rejected. The
      ' same rule gives FlagEdit and ForzaDati one character each.
      dcFLAG.MaxLength = 1
      Columns.Add(dcFLAG)
      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' DatVar accepts at most six characters and, below, OraVar at most four.
      dcDatVar.MaxLength = 6
      Columns.Add(dcDatVar)
      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      Columns.Add(dcOraVar)
      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      Columns.Add(dcFlagEdit)
      dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadre.MaxLength = 4
      ' The PK extended property is metadata for code that reads column ExtendedProperties; by
      ' itself it creates no key. It is set on ChiavePadre and ChiaveCustom, while the key built
      ' at the end also includes Sys_NumArc.
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadre)
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' ChiaveCustom accepts at most seven characters, and ChiavePadre above at most four.
      dcChiaveCustom.MaxLength = 7
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveCustom)
      dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcForzaDati.MaxLength = 1
      Columns.Add(dcForzaDati)
      ' Calcolo is Int16 with no range limit at the column level. The row's Calcolo setter is what
      ' restricts it to 0 or 1, so writing through the column directly skips that check.
      dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCalcolo)
      ' Every T column is Int64, nullable and without a default, so a new row holds DBNull in each
      ' until it is set. What the row getter returns for DBNull is decided by the base class's
      ' GetFieldlong.
      dcT1c1 = New DataColumn("T1c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT1c1)
      dcT1c2 = New DataColumn("T1c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT1c2)
      dcT1c3 = New DataColumn("T1c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT1c3)
      dcT1c4 = New DataColumn("T1c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT1c4)
      dcT1c5 = New DataColumn("T1c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT1c5)
      dcT1c6 = New DataColumn("T1c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT1c6)
      dcT2c1 = New DataColumn("T2c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT2c1)
      dcT2c2 = New DataColumn("T2c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT2c2)
      dcT3c1 = New DataColumn("T3c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT3c1)
      dcT3c2 = New DataColumn("T3c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT3c2)
      dcT4c1 = New DataColumn("T4c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT4c1)
      dcT4c2 = New DataColumn("T4c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT4c2)
      dcT5c1 = New DataColumn("T5c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT5c1)
      dcT5c2 = New DataColumn("T5c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT5c2)
      dcT6c1 = New DataColumn("T6c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT6c1)
      dcT6c2 = New DataColumn("T6c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT6c2)
      dcT7c1 = New DataColumn("T7c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT7c1)
      dcT7c2 = New DataColumn("T7c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT7c2)
      dcT8c1 = New DataColumn("T8c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT8c1)
      dcT8c2 = New DataColumn("T8c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT8c2)
      dcT9c1 = New DataColumn("T9c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT9c1)
      dcT9c2 = New DataColumn("T9c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT9c2)
      dcT10c1 = New DataColumn("T10c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT10c1)
      dcT10c2 = New DataColumn("T10c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT10c2)
      dcT11c1 = New DataColumn("T11c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT11c1)
      dcT11c2 = New DataColumn("T11c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT11c2)
      dcT12c1 = New DataColumn("T12c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT12c1)
      dcT12c2 = New DataColumn("T12c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT12c2)
      dcT13c1 = New DataColumn("T13c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT13c1)
      dcT13c2 = New DataColumn("T13c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT13c2)
      dcT14c1 = New DataColumn("T14c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT14c1)
      dcT14c2 = New DataColumn("T14c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT14c2)
      dcT15c1 = New DataColumn("T15c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT15c1)
      dcT15c2 = New DataColumn("T15c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT15c2)
      dcT16c1 = New DataColumn("T16c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT16c1)
      dcT16c2 = New DataColumn("T16c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT16c2)
      dcT17c1 = New DataColumn("T17c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT17c1)
      dcT17c2 = New DataColumn("T17c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT17c2)
      dcT18c1 = New DataColumn("T18c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT18c1)
      dcT18c2 = New DataColumn("T18c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT18c2)
      dcT19c1 = New DataColumn("T19c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT19c1)
      dcT19c2 = New DataColumn("T19c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT19c2)
      dcT20c1 = New DataColumn("T20c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT20c1)
      dcT20c2 = New DataColumn("T20c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT20c2)
      dcT21c1 = New DataColumn("T21c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT21c1)
      dcT21c2 = New DataColumn("T21c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT21c2)
      dcT22c1 = New DataColumn("T22c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT22c1)
      dcT22c2 = New DataColumn("T22c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcT22c2)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' Sys_NumArc accepts up to three characters, e.g. "001" fits and "0001" does not. Being part
      ' of the key, it is compared as an exact string.
      dcSys_NumArc.MaxLength = 3
      Columns.Add(dcSys_NumArc)
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Sys_Identity refuses DBNull but is auto-numbered, so rows still get a value without the
      ' caller setting one. Example: in a table built here the first NewRow receives 1, the next
      ' 2, and so on, with seed 1 and step 1.
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Sys_NumDic refuses DBNull and has neither an auto-number nor a default. With constraints
      ' enforced, adding a row whose Sys_NumDic was never set fails with a NoNullAllowedException.
      dcSys_NumDic.AllowDBNull = False
      Columns.Add(dcSys_NumDic)

      ' The third argument True makes this unique constraint the table's primary key over
      ' ChiavePadre, ChiaveCustom and Sys_NumArc, in that order; FindByKey relies on it. Example:
      ' rows ("A","B","001") and ("A","B","002") may coexist, but a second ("A","B","001") is
      ' rejected.
      Constraints.Add(New UniqueConstraint("UqcIVA_015", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
    End Sub

    ''' <summary>
    ''' The Column properties expose the cached fields so the row class and callers can address
    ''' columns without a name lookup. Each returns Nothing if InitVars could not find its column.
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

    ''' <summary>
    ''' The T Column properties follow the field layout: six for T1, then a c1 and c2 pair for each
    ''' group up to T22.
    ''' </summary>
    Public ReadOnly Property T1c1Column() As DataColumn
      Get
        Return dcT1c1
      End Get
    End Property

    Public ReadOnly Property T1c2Column() As DataColumn
      Get
        Return dcT1c2
      End Get
    End Property

    Public ReadOnly Property T1c3Column() As DataColumn
      Get
        Return dcT1c3
      End Get
    End Property

    Public ReadOnly Property T1c4Column() As DataColumn
      Get
        Return dcT1c4
      End Get
    End Property

    Public ReadOnly Property T1c5Column() As DataColumn
      Get
        Return dcT1c5
      End Get
    End Property

    Public ReadOnly Property T1c6Column() As DataColumn
      Get
        Return dcT1c6
      End Get
    End Property

    Public ReadOnly Property T2c1Column() As DataColumn
      Get
        Return dcT2c1
      End Get
    End Property

    Public ReadOnly Property T2c2Column() As DataColumn
      Get
        Return dcT2c2
      End Get
    End Property

    Public ReadOnly Property T3c1Column() As DataColumn
      Get
        Return dcT3c1
      End Get
    End Property

    Public ReadOnly Property T3c2Column() As DataColumn
      Get
        Return dcT3c2
      End Get
    End Property

    Public ReadOnly Property T4c1Column() As DataColumn
      Get
        Return dcT4c1
      End Get
    End Property

    Public ReadOnly Property T4c2Column() As DataColumn
      Get
        Return dcT4c2
      End Get
    End Property

    Public ReadOnly Property T5c1Column() As DataColumn
      Get
        Return dcT5c1
      End Get
    End Property

    Public ReadOnly Property T5c2Column() As DataColumn
      Get
        Return dcT5c2
      End Get
    End Property

    Public ReadOnly Property T6c1Column() As DataColumn
      Get
        Return dcT6c1
      End Get
    End Property

    Public ReadOnly Property T6c2Column() As DataColumn
      Get
        Return dcT6c2
      End Get
    End Property

    Public ReadOnly Property T7c1Column() As DataColumn
      Get
        Return dcT7c1
      End Get
    End Property

    Public ReadOnly Property T7c2Column() As DataColumn
      Get
        Return dcT7c2
      End Get
    End Property

    Public ReadOnly Property T8c1Column() As DataColumn
      Get
        Return dcT8c1
      End Get
    End Property

    Public ReadOnly Property T8c2Column() As DataColumn
      Get
        Return dcT8c2
      End Get
    End Property

    Public ReadOnly Property T9c1Column() As DataColumn
      Get
        Return dcT9c1
      End Get
    End Property

    Public ReadOnly Property T9c2Column() As DataColumn
      Get
        Return dcT9c2
      End Get
    End Property

    Public ReadOnly Property T10c1Column() As DataColumn
      Get
        Return dcT10c1
      End Get
    End Property

    Public ReadOnly Property T10c2Column() As DataColumn
      Get
        Return dcT10c2
      End Get
    End Property

    Public ReadOnly Property T11c1Column() As DataColumn
      Get
        Return dcT11c1
      End Get
    End Property

    Public ReadOnly Property T11c2Column() As DataColumn
      Get
        Return dcT11c2
      End Get
    End Property

    Public ReadOnly Property T12c1Column() As DataColumn
      Get
        Return dcT12c1
      End Get
    End Property

    Public ReadOnly Property T12c2Column() As DataColumn
      Get
        Return dcT12c2
      End Get
    End Property

    Public ReadOnly Property T13c1Column() As DataColumn
      Get
        Return dcT13c1
      End Get
    End Property

    Public ReadOnly Property T13c2Column() As DataColumn
      Get
        Return dcT13c2
      End Get
    End Property

    Public ReadOnly Property T14c1Column() As DataColumn
      Get
        Return dcT14c1
      End Get
    End Property

    Public ReadOnly Property T14c2Column() As DataColumn
      Get
        Return dcT14c2
      End Get
    End Property

    Public ReadOnly Property T15c1Column() As DataColumn
      Get
        Return dcT15c1
      End Get
    End Property

    Public ReadOnly Property T15c2Column() As DataColumn
      Get
        Return dcT15c2
      End Get
    End Property

    Public ReadOnly Property T16c1Column() As DataColumn
      Get
        Return dcT16c1
      End Get
    End Property

    Public ReadOnly Property T16c2Column() As DataColumn
      Get
        Return dcT16c2
      End Get
    End Property

    Public ReadOnly Property T17c1Column() As DataColumn
      Get
        Return dcT17c1
      End Get
    End Property

    Public ReadOnly Property T17c2Column() As DataColumn
      Get
        Return dcT17c2
      End Get
    End Property

    Public ReadOnly Property T18c1Column() As DataColumn
      Get
        Return dcT18c1
      End Get
    End Property

    Public ReadOnly Property T18c2Column() As DataColumn
      Get
        Return dcT18c2
      End Get
    End Property

    Public ReadOnly Property T19c1Column() As DataColumn
      Get
        Return dcT19c1
      End Get
    End Property

    Public ReadOnly Property T19c2Column() As DataColumn
      Get
        Return dcT19c2
      End Get
    End Property

    Public ReadOnly Property T20c1Column() As DataColumn
      Get
        Return dcT20c1
      End Get
    End Property

    Public ReadOnly Property T20c2Column() As DataColumn
      Get
        Return dcT20c2
      End Get
    End Property

    Public ReadOnly Property T21c1Column() As DataColumn
      Get
        Return dcT21c1
      End Get
    End Property

    Public ReadOnly Property T21c2Column() As DataColumn
      Get
        Return dcT21c2
      End Get
    End Property

    Public ReadOnly Property T22c1Column() As DataColumn
      Get
        Return dcT22c1
      End Get
    End Property

    Public ReadOnly Property T22c2Column() As DataColumn
      Get
        Return dcT22c2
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

#Region "Funzioni generali"

    ''' <summary>
    ''' Counts every entry in Rows. That includes rows marked Deleted whose deletion has not been
    ''' accepted yet, since the collection keeps them until AcceptChanges.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Zero-based index into Rows; an index outside 0 to Count - 1 makes the collection throw. The
    ''' cast holds because NewRowFromBuilder creates every row of this table as _IVA_015Row.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_015Row
      Get
        Return CType(Rows(index), _IVA_015Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      ' The base Clone produces the structure in a new instance of this class, which the cast
      ' requires.
      Dim DtClone As _IVA_015DataTable = CType(MyBase.Clone, _IVA_015DataTable)
      ' Points the copy's column fields at its own columns, found by name, so row properties on
      ' rows of the copy read the copy's columns rather than this table's.
      DtClone.InitVars()
      Return DtClone
    End Function

    Public Function New_IVA_015Row() As _IVA_015Row
      ' NewRow creates a detached row through NewRowFromBuilder, already carrying the next
      ' Sys_Identity value. It is not part of the table until it is passed to Add_IVA_015Row.
      Return CType(NewRow(), _IVA_015Row)
    End Function

    Public Sub Remove_IVA_015Row(ByVal row As _IVA_015Row)
      ' Rows.Remove takes the row out of the collection at once instead of marking it Deleted. The
      ' removal is therefore not left as a pending change for GetChanges or a later update.
      Rows.Remove(row)
    End Sub

    Public Sub Add_IVA_015Row(ByVal row As _IVA_015Row)
      ' Adding runs the checks set up in InitClass: MaxLength, the non-null Sys_NumDic and the
      ' unique key. A row that already belongs to a table is refused with an exception.
      Rows.Add(row)
    End Sub

#End Region


    ''' <summary>
    ''' Enumerates Rows directly, so For Each over the table yields each row as Object. A loop
    ''' variable typed _IVA_015Row works because every row of this table is of that class.
    ''' </summary>
    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
      Return Rows.GetEnumerator()
    End Function

    ''' <summary>
    ''' Hook used by NewRow and by DataTable's loading paths to build each row. Returning
    ''' _IVA_015Row here is what makes every cast to that type in this file valid.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _IVA_015Row(builder)
    End Function

    ''' <summary>
    ''' Reports the row class to DataTable and must stay consistent with NewRowFromBuilder.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_IVA_015Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_015Row
      ' Rows.Find searches the primary key set by InitClass, matching the array to ChiavePadre,
      ' ChiaveCustom and Sys_NumArc by position, and returns Nothing when no row matches. Example:
      ' FindByKey("A", "B", "001") finds the row with exactly those three values, while swapping
      ' the first two arguments looks up a different key.
      Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_015Row)
    End Function
  End Class

  ''' <summary>
  ''' Typed row. Each property pairs a column of the owning table with a base-class helper, reading
  ''' the current cell through Me(column) and passing it, together with the column name, to a
  ''' GetField or SetField method.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _IVA_015Row
    Inherits DataRowBase
    ''' <summary>
    ''' The owning table, cast once at construction, so every property reaches its column objects
    ''' through the table's cached fields.
    ''' </summary>
    Private dtIVA_015 As _IVA_015DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' Me.Table is usable here because the DataRowBuilder has already tied the row to its table.
      ' The row stays bound to that table even while detached, so properties work on a new row
      ' before it is added.
      dtIVA_015 = CType(Me.Table, _IVA_015DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        ' The raw cell value, DBNull included, is passed along with the column name, and the
        ' conversion to String is done by GetFieldString in the base class.
        Return Me.GetFieldString(Me(Me.dtIVA_015.FLAGColumn), Me.dtIVA_015.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' The setter hands the current cell value, the new value and the column name to SetField,
        ' which decides how the cell is written.
        Me.SetField(Me(Me.dtIVA_015.FLAGColumn), Value, Me.dtIVA_015.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_015.DatVarColumn), Me.dtIVA_015.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_015.DatVarColumn), Value, Me.dtIVA_015.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_015.OraVarColumn), Me.dtIVA_015.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_015.OraVarColumn), Value, Me.dtIVA_015.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_015.FlagEditColumn), Me.dtIVA_015.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_015.FlagEditColumn), Value, Me.dtIVA_015.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadre() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_015.ChiavePadreColumn), Me.dtIVA_015.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' If the write reaches the cell of a row already in the table, the primary key is checked
        ' again, and a value that duplicates another row's key triple raises a ConstraintException
        ' while constraints are enforced.
        Me.SetField(Me(Me.dtIVA_015.ChiavePadreColumn), Value, Me.dtIVA_015.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_015.ChiaveCustomColumn), Me.dtIVA_015.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_015.ChiaveCustomColumn), Value, Me.dtIVA_015.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ForzaDati() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_015.ForzaDatiColumn), Me.dtIVA_015.ForzaDatiColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_015.ForzaDatiColumn), Value, Me.dtIVA_015.ForzaDatiColumn.ColumnName)
      End Set
    End Property

    Public Property Calcolo() As Short
      Get
        ' Reads through GetFieldShort, matching the Int16 type of the Calcolo column.
        Return Me.GetFieldShort(Me(Me.dtIVA_015.CalcoloColumn), Me.dtIVA_015.CalcoloColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Const COMBO_CALCOLO = "0|1"
        ' Contains is a substring test on "0|1". 0 becomes "0" and 1 becomes "1", both found; 2
        ' gives "2", -1 gives "-1" and 10 gives "10", none of which occur, so only 0 and 1 pass.
        If Not COMBO_CALCOLO.Contains(Value.ToString) Then
          ' MsgBox shows a modal message and the setter returns without touching the cell. The
          ' previous Calcolo value stays and the caller receives no exception.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella IVA_015", Value.ToString))
        Else
          ' Accepted values go through SetField like every other column.
          Me.SetField(Me(Me.dtIVA_015.CalcoloColumn), Value, Me.dtIVA_015.CalcoloColumn.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' The parameterless form reads with bolNegative set to False. The read-only overload below
    ''' passes the caller's flag instead, and what the flag changes is decided by GetFieldlong.
    ''' </summary>
    Public Property T1c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T1c1Column), Me.dtIVA_015.T1c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Long in Visual Basic is Int64, the column's type, so the value needs no type conversion
        ' between property and column.
        Me.SetField(Me(Me.dtIVA_015.T1c1Column), Value, Me.dtIVA_015.T1c1Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Same column as the property above. Visual Basic picks this overload when an argument is
    ''' supplied, e.g. row.T1c1(True); it has no setter, so writes go through the parameterless
    ''' form.
    ''' </summary>
    Public ReadOnly Property T1c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T1c1Column), Me.dtIVA_015.T1c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T1c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T1c2Column), Me.dtIVA_015.T1c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T1c2Column), Value, Me.dtIVA_015.T1c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T1c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T1c2Column), Me.dtIVA_015.T1c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T1c3() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T1c3Column), Me.dtIVA_015.T1c3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T1c3Column), Value, Me.dtIVA_015.T1c3Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T1c3(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T1c3Column), Me.dtIVA_015.T1c3Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T1c4() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T1c4Column), Me.dtIVA_015.T1c4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T1c4Column), Value, Me.dtIVA_015.T1c4Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T1c4(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T1c4Column), Me.dtIVA_015.T1c4Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T1c5() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T1c5Column), Me.dtIVA_015.T1c5Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T1c5Column), Value, Me.dtIVA_015.T1c5Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T1c5(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T1c5Column), Me.dtIVA_015.T1c5Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T1c6() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T1c6Column), Me.dtIVA_015.T1c6Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T1c6Column), Value, Me.dtIVA_015.T1c6Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T1c6(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T1c6Column), Me.dtIVA_015.T1c6Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' From T2 onward each group has just c1 and c2, and each column has the same pair of accessors
    ''' as the T1 columns.
    ''' </summary>
    Public Property T2c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T2c1Column), Me.dtIVA_015.T2c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T2c1Column), Value, Me.dtIVA_015.T2c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T2c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T2c1Column), Me.dtIVA_015.T2c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T2c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T2c2Column), Me.dtIVA_015.T2c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T2c2Column), Value, Me.dtIVA_015.T2c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T2c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T2c2Column), Me.dtIVA_015.T2c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T3c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T3c1Column), Me.dtIVA_015.T3c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T3c1Column), Value, Me.dtIVA_015.T3c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T3c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T3c1Column), Me.dtIVA_015.T3c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T3c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T3c2Column), Me.dtIVA_015.T3c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T3c2Column), Value, Me.dtIVA_015.T3c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T3c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T3c2Column), Me.dtIVA_015.T3c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T4c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T4c1Column), Me.dtIVA_015.T4c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T4c1Column), Value, Me.dtIVA_015.T4c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T4c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T4c1Column), Me.dtIVA_015.T4c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T4c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T4c2Column), Me.dtIVA_015.T4c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T4c2Column), Value, Me.dtIVA_015.T4c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T4c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T4c2Column), Me.dtIVA_015.T4c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T5c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T5c1Column), Me.dtIVA_015.T5c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T5c1Column), Value, Me.dtIVA_015.T5c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T5c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T5c1Column), Me.dtIVA_015.T5c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T5c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T5c2Column), Me.dtIVA_015.T5c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T5c2Column), Value, Me.dtIVA_015.T5c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T5c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T5c2Column), Me.dtIVA_015.T5c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T6c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T6c1Column), Me.dtIVA_015.T6c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T6c1Column), Value, Me.dtIVA_015.T6c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T6c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T6c1Column), Me.dtIVA_015.T6c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T6c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T6c2Column), Me.dtIVA_015.T6c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T6c2Column), Value, Me.dtIVA_015.T6c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T6c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T6c2Column), Me.dtIVA_015.T6c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T7c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T7c1Column), Me.dtIVA_015.T7c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T7c1Column), Value, Me.dtIVA_015.T7c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T7c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T7c1Column), Me.dtIVA_015.T7c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T7c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T7c2Column), Me.dtIVA_015.T7c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T7c2Column), Value, Me.dtIVA_015.T7c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T7c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T7c2Column), Me.dtIVA_015.T7c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T8c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T8c1Column), Me.dtIVA_015.T8c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T8c1Column), Value, Me.dtIVA_015.T8c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T8c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T8c1Column), Me.dtIVA_015.T8c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T8c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T8c2Column), Me.dtIVA_015.T8c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T8c2Column), Value, Me.dtIVA_015.T8c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T8c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T8c2Column), Me.dtIVA_015.T8c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T9c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T9c1Column), Me.dtIVA_015.T9c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T9c1Column), Value, Me.dtIVA_015.T9c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T9c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T9c1Column), Me.dtIVA_015.T9c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T9c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T9c2Column), Me.dtIVA_015.T9c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T9c2Column), Value, Me.dtIVA_015.T9c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T9c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T9c2Column), Me.dtIVA_015.T9c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T10c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T10c1Column), Me.dtIVA_015.T10c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T10c1Column), Value, Me.dtIVA_015.T10c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T10c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T10c1Column), Me.dtIVA_015.T10c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T10c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T10c2Column), Me.dtIVA_015.T10c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T10c2Column), Value, Me.dtIVA_015.T10c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T10c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T10c2Column), Me.dtIVA_015.T10c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T11c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T11c1Column), Me.dtIVA_015.T11c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T11c1Column), Value, Me.dtIVA_015.T11c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T11c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T11c1Column), Me.dtIVA_015.T11c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T11c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T11c2Column), Me.dtIVA_015.T11c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T11c2Column), Value, Me.dtIVA_015.T11c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T11c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T11c2Column), Me.dtIVA_015.T11c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T12c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T12c1Column), Me.dtIVA_015.T12c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T12c1Column), Value, Me.dtIVA_015.T12c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T12c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T12c1Column), Me.dtIVA_015.T12c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T12c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T12c2Column), Me.dtIVA_015.T12c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T12c2Column), Value, Me.dtIVA_015.T12c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T12c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T12c2Column), Me.dtIVA_015.T12c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T13c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T13c1Column), Me.dtIVA_015.T13c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T13c1Column), Value, Me.dtIVA_015.T13c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T13c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T13c1Column), Me.dtIVA_015.T13c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T13c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T13c2Column), Me.dtIVA_015.T13c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T13c2Column), Value, Me.dtIVA_015.T13c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T13c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T13c2Column), Me.dtIVA_015.T13c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T14c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T14c1Column), Me.dtIVA_015.T14c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T14c1Column), Value, Me.dtIVA_015.T14c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T14c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T14c1Column), Me.dtIVA_015.T14c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T14c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T14c2Column), Me.dtIVA_015.T14c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T14c2Column), Value, Me.dtIVA_015.T14c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T14c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T14c2Column), Me.dtIVA_015.T14c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T15c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T15c1Column), Me.dtIVA_015.T15c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T15c1Column), Value, Me.dtIVA_015.T15c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T15c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T15c1Column), Me.dtIVA_015.T15c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T15c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T15c2Column), Me.dtIVA_015.T15c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T15c2Column), Value, Me.dtIVA_015.T15c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T15c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T15c2Column), Me.dtIVA_015.T15c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T16c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T16c1Column), Me.dtIVA_015.T16c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T16c1Column), Value, Me.dtIVA_015.T16c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T16c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T16c1Column), Me.dtIVA_015.T16c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T16c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T16c2Column), Me.dtIVA_015.T16c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T16c2Column), Value, Me.dtIVA_015.T16c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T16c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T16c2Column), Me.dtIVA_015.T16c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T17c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T17c1Column), Me.dtIVA_015.T17c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T17c1Column), Value, Me.dtIVA_015.T17c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T17c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T17c1Column), Me.dtIVA_015.T17c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T17c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T17c2Column), Me.dtIVA_015.T17c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T17c2Column), Value, Me.dtIVA_015.T17c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T17c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T17c2Column), Me.dtIVA_015.T17c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T18c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T18c1Column), Me.dtIVA_015.T18c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T18c1Column), Value, Me.dtIVA_015.T18c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T18c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T18c1Column), Me.dtIVA_015.T18c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T18c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T18c2Column), Me.dtIVA_015.T18c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T18c2Column), Value, Me.dtIVA_015.T18c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T18c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T18c2Column), Me.dtIVA_015.T18c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T19c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T19c1Column), Me.dtIVA_015.T19c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T19c1Column), Value, Me.dtIVA_015.T19c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T19c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T19c1Column), Me.dtIVA_015.T19c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T19c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T19c2Column), Me.dtIVA_015.T19c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T19c2Column), Value, Me.dtIVA_015.T19c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T19c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T19c2Column), Me.dtIVA_015.T19c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T20c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T20c1Column), Me.dtIVA_015.T20c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T20c1Column), Value, Me.dtIVA_015.T20c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T20c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T20c1Column), Me.dtIVA_015.T20c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T20c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T20c2Column), Me.dtIVA_015.T20c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T20c2Column), Value, Me.dtIVA_015.T20c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T20c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T20c2Column), Me.dtIVA_015.T20c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T21c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T21c1Column), Me.dtIVA_015.T21c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T21c1Column), Value, Me.dtIVA_015.T21c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T21c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T21c1Column), Me.dtIVA_015.T21c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T21c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T21c2Column), Me.dtIVA_015.T21c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T21c2Column), Value, Me.dtIVA_015.T21c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T21c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T21c2Column), Me.dtIVA_015.T21c2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' T22c1 and T22c2 are the last Int64 columns. Adding a column takes a field, a line in
    ''' InitVars, a definition in InitClass, a Column property and a pair of row accessors, all
    ''' spelled alike, because InitVars finds columns by the exact name.
    ''' </summary>
    Public Property T22c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T22c1Column), Me.dtIVA_015.T22c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T22c1Column), Value, Me.dtIVA_015.T22c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T22c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T22c1Column), Me.dtIVA_015.T22c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property T22c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T22c2Column), Me.dtIVA_015.T22c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIVA_015.T22c2Column), Value, Me.dtIVA_015.T22c2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property T22c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_015.T22c2Column), Me.dtIVA_015.T22c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Sys_NumArc() As String
      Get
        ' Third key column. Through the primary key, a changed Sys_NumArc gives the row a
        ' different key, and MaxLength 3 limits what it can hold.
        Return Me.GetFieldString(Me(Me.dtIVA_015.Sys_NumArcColumn), Me.dtIVA_015.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_015.Sys_NumArcColumn), Value, Me.dtIVA_015.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity() As Integer
      Get
        ' Read through GetFieldInt, matching the Int32 column. A new row already holds the
        ' auto-number assigned by NewRow.
        Return Me.GetFieldInt(Me(Me.dtIVA_015.Sys_IdentityColumn), Me.dtIVA_015.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        ' The setter can overwrite the auto-number. Sys_Identity is not part of the key, so the
        ' table does not reject two rows holding the same Sys_Identity.
        Me.SetField(Me(Me.dtIVA_015.Sys_IdentityColumn), Value, Me.dtIVA_015.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumDic() As Integer
      Get
        ' Sys_NumDic has to be set on a new row before Add_IVA_015Row, because the column refuses
        ' DBNull and has no default.
        Return Me.GetFieldInt(Me(Me.dtIVA_015.Sys_NumDicColumn), Me.dtIVA_015.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me(Me.dtIVA_015.Sys_NumDicColumn), Value, Me.dtIVA_015.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

#End Region

End Class
