' Defines a typed DataSet with six typed tables, each reachable through a read-only property and
' through a lookup by exact runtime type. An instance gets its tables in one of two ways. The
' default constructor builds them in InitClass. The serialization constructor rebuilds them from a
' schema string stored under "XmlSchema", merges that schema in, and then reads the serialized
' rows. On every path the private table fields must point at the tables actually held in Tables,
' which is why InitVars runs after the schema merge and again after Clone. The nested
' X801AnagraDataTable keeps one field per column and fills them by name in its own InitVars, which
' the dataset's InitVars calls for each table present.
Imports System.Runtime.Serialization
Imports System.ComponentModel
Imports System.Xml


<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class dsTmpTraIva
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' These cached references to the six tables are what the typed properties return, so they must
    ''' be reassigned whenever the Tables collection is rebuilt. Each one stays Nothing when a
    ''' deserialized schema had no table of that name.
    ''' </summary>
    Private dtX801Anagra As X801AnagraDataTable
    Private dtX802Dat As X802DatDataTable
    Private dtX803VB As X803VBDataTable
    Private dtX805AE As X805AEDataTable
    Private dtX806VL As X806VLDataTable
    Private dtX807VP As X807VPDataTable
    ''' <summary>
    ''' Builds an empty instance whose six tables come from InitClass; no schema or rows are read.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub


    ''' <summary>
    ''' Rebuilds the instance during deserialization, and the order of steps matters. Typed tables
    ''' are added first so that Merge fills them instead of creating plain DataTables of the same
    ''' names. InitVars then binds the fields to the merged columns. GetSerializationData reads the
    ''' rows last, so they land in the finished structure.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' GetValue throws SerializationException when there is no "XmlSchema" entry at all. A
        ' stored Nothing instead takes the Else branch and gets the default tables.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            ' This scratch DataSet only parses the schema, so its table names and structure can be
            ' inspected and merged; it never receives rows.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Each known table is added only if the schema names it, and the typed copy
            ' constructor takes just the name, so these tables start without the schema's columns.
            ' For example, a schema holding only X801Anagra and X802Dat yields two typed tables
            ' here, and the other four fields and properties stay Nothing.
            If Not (ds.Tables("X801Anagra") Is Nothing) Then
                Me.Tables.Add(New X801AnagraDataTable(ds.Tables("X801Anagra")))
            End If
            If Not (ds.Tables("X802Dat") Is Nothing) Then
                Me.Tables.Add(New X802DatDataTable(ds.Tables("X802Dat")))
            End If
            If Not (ds.Tables("X803VB") Is Nothing) Then
                Me.Tables.Add(New X803VBDataTable(ds.Tables("X803VB")))
            End If
            If Not (ds.Tables("X805AE") Is Nothing) Then
                Me.Tables.Add(New X805AEDataTable(ds.Tables("X805AE")))
            End If
            If Not (ds.Tables("X806VL") Is Nothing) Then
                Me.Tables.Add(New X806VLDataTable(ds.Tables("X806VL")))
            End If
            If Not (ds.Tables("X807VP") Is Nothing) Then
                Me.Tables.Add(New X807VPDataTable(ds.Tables("X807VP")))
            End If
            ' The name and constraint setting come from the schema rather than from the defaults
            ' InitClass would use, so the rebuilt instance matches the one that was serialized.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies the schema's
            ' columns and constraints into the same-named typed tables added above. Any schema
            ' table outside the six known names is added here as a plain DataTable that no
            ' property exposes.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must follow Merge, because each table's InitVars looks its columns up by name
            ' and would find none before the merge.
            Me.InitVars()
        Else
            ' With no schema, the six default tables are built exactly as in the parameterless
            ' constructor.
            Me.InitClass()
        End If
        ' Runs on both branches and reads the serialized row data into whatever tables now exist.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-points each field at the table of the matching name in Tables, then refreshes that
    ''' table's own column fields. Tables(name) returns Nothing for an absent name, so a missing
    ''' table leaves its field Nothing and its InitVars is skipped. A table with that name that is
    ''' not of the typed class makes CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.dtX801Anagra = CType(Me.Tables("X801Anagra"), X801AnagraDataTable)
        If Not Me.dtX801Anagra Is Nothing Then
            Me.dtX801Anagra.InitVars()
        End If
        Me.dtX802Dat = CType(Me.Tables("X802Dat"), X802DatDataTable)
        If Not Me.dtX802Dat Is Nothing Then
            Me.dtX802Dat.InitVars()
        End If
        Me.dtX803VB = CType(Me.Tables("X803VB"), X803VBDataTable)
        If Not Me.dtX803VB Is Nothing Then
            Me.dtX803VB.InitVars()
        End If
        Me.dtX805AE = CType(Me.Tables("X805AE"), X805AEDataTable)
        If Not Me.dtX805AE Is Nothing Then
            Me.dtX805AE.InitVars()
        End If
        Me.dtX806VL = CType(Me.Tables("X806VL"), X806VLDataTable)
        If Not Me.dtX806VL Is Nothing Then
            Me.dtX806VL.InitVars()
        End If
        Me.dtX807VP = CType(Me.Tables("X807VP"), X807VPDataTable)
        If Not Me.dtX807VP Is Nothing Then
            Me.dtX807VP.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Creates the six tables, registers them in a fixed order and assigns the fields directly, so
    ''' no InitVars call is needed afterwards. EnforceConstraints is switched on here, whereas the
    ''' serialization path copies the setting from the schema.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsTmpTraIva"
        Me.EnforceConstraints = True
        Me.dtX801Anagra = New X801AnagraDataTable()
        Me.Tables.Add(Me.dtX801Anagra)
        Me.dtX802Dat = New X802DatDataTable()
        Me.Tables.Add(Me.dtX802Dat)
        Me.dtX803VB = New X803VBDataTable()
        Me.Tables.Add(Me.dtX803VB)
        Me.dtX805AE = New X805AEDataTable()
        Me.Tables.Add(Me.dtX805AE)
        Me.dtX806VL = New X806VLDataTable()
        Me.Tables.Add(Me.dtX806VL)
        Me.dtX807VP = New X807VPDataTable()
        Me.Tables.Add(Me.dtX807VP)
    End Sub

    ''' <summary>
    ''' Returning False keeps DataSet property serialization from writing out the Tables collection,
    ''' because every instance recreates its own tables in InitClass or from the schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are excluded for the same reason; this class creates none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#Region " Gestione indice tabelle "

    ''' <summary>
    ''' Scans Tables in collection order and returns the first table whose runtime type is exactly
    ''' objtype; a subclass or base type does not match. For example, GetType(X801AnagraDataTable)
    ''' returns the same instance as the X801Anagra property once the fields are bound. Passing
    ''' GetType(DataTable), Nothing, or any type no table has returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            ' Inside this class, Equals with two arguments resolves to the shared Object.Equals,
            ' so a Nothing objtype simply compares False instead of throwing.
            If Equals(dt.GetType, objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

#End Region

    ''' <summary>
    ''' Returns the cached field instead of looking the name up in Tables, so the result is current
    ''' only after InitClass, InitVars or Clone has run. It is Nothing when the table was absent
    ''' from a deserialized schema. The five properties that follow behave the same way for their
    ''' own tables.
    ''' </summary>
    Public ReadOnly Property X801Anagra() As X801AnagraDataTable
        Get
            Return Me.dtX801Anagra
        End Get
    End Property

    Public ReadOnly Property X802Dat() As X802DatDataTable
        Get
            Return Me.dtX802Dat
        End Get
    End Property

    Public ReadOnly Property X803VB() As X803VBDataTable
        Get
            Return Me.dtX803VB
        End Get
    End Property

    Public ReadOnly Property X805AE() As X805AEDataTable
        Get
            Return Me.dtX805AE
        End Get
    End Property

    Public ReadOnly Property X806VL() As X806VLDataTable
        Get
            Return Me.dtX806VL
        End Get
    End Property

    Public ReadOnly Property X807VP() As X807VPDataTable
        Get
            Return Me.dtX807VP
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone returns a new DataSet of this same runtime type carrying the structure but no
    ''' rows, which is why the cast to dsTmpTraIva succeeds. InitVars then rebinds the copy's fields
    ''' by name, so the copy's typed properties return the tables that the copy itself holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsTmpTraIva = CType(MyBase.Clone, dsTmpTraIva)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' This property and the four after it each return a fixed literal on every call and read no
    ''' instance state. Editing a literal changes what every caller receives, with no compile-time
    ''' link between a caller and the value.
    ''' </summary>
    Public ReadOnly Property RetExtPropTipoCampoOrg As String
        Get
            Return "ExtTipoCampoOrg"
        End Get
    End Property

    Public ReadOnly Property RetExtPropLenCampoOrg As String
        Get
            Return "ExtLenCampoOrg"
        End Get
    End Property

    Public ReadOnly Property RetExtPropLenDec As String
        Get
            Return "ExtLenDec"
        End Get
    End Property

    Public ReadOnly Property RetExtPropTipoValidita As String
        Get
            Return "ExtTipoValidita"
        End Get
    End Property

    Public ReadOnly Property RetExtPropDescrizioneOrg As String
        Get
            Return "ExtDescrizioneOrg"
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X801AnagraDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' The table keeps one field per column, 173 in all. The fields hold nothing until InitVars
        ''' assigns them by column name, and any field whose name is not among the table's columns
        ''' stays Nothing.
        ''' </summary>
        Private dcX801_DBIVA2023TCO As DataColumn
        Private dcX801_FLAG As DataColumn
        Private dcX801_Chiave As DataColumn
        Private dcX801_CodFis As DataColumn
        Private dcX801_SubIns As DataColumn
        Private dcX801_TipoDich As DataColumn
        Private dcX801_Simulazione As DataColumn
        Private dcX801_FisDiv As DataColumn
        Private dcX801_Regime As DataColumn
        Private dcX801_SocFuse As DataColumn
        Private dcX801_ParIva As DataColumn
        Private dcX801_Artig As DataColumn
        Private dcX801_AmmStr As DataColumn
        Private dcX801_VarDataCes As DataColumn
        Private dcX801_DataCes As DataColumn
        Private dcX801_EMail As DataColumn
        Private dcX801_Filler01 As DataColumn
        Private dcX801_Filler02 As DataColumn
        Private dcX801_Filler03 As DataColumn
        Private dcX801_Filler04 As DataColumn
        Private dcX801_Cognome As DataColumn
        Private dcX801_Nome As DataColumn
        Private dcX801_DatNas As DataColumn
        Private dcX801_Sesso As DataColumn
        Private dcX801_CodComNas As DataColumn
        Private dcX801_ComNas As DataColumn
        Private dcX801_ProNas As DataColumn
        Private dcX801_VarFisF As DataColumn
        Private dcX801_CodComFisF As DataColumn
        Private dcX801_ComFisF As DataColumn
        Private dcX801_ProFisF As DataColumn
        Private dcX801_IndFisF As DataColumn
        Private dcX801_CapFisF As DataColumn
        Private dcX801_RagSoc As DataColumn
        Private dcX801_Natura As DataColumn
        Private dcX801_VarLeg As DataColumn
        Private dcX801_CodComFor As DataColumn
        Private dcX801_ComFor As DataColumn
        Private dcX801_ProFor As DataColumn
        Private dcX801_IndFor As DataColumn
        Private dcX801_CapFor As DataColumn
        Private dcX801_VarFis As DataColumn
        Private dcX801_CodComFis As DataColumn
        Private dcX801_ComFis As DataColumn
        Private dcX801_ProFis As DataColumn
        Private dcX801_IndFis As DataColumn
        Private dcX801_CapFis As DataColumn
        Private dcX801_VarNoRes As DataColumn
        Private dcX801_CodEst As DataColumn
        Private dcX801_DesEst As DataColumn
        Private dcX801_NumIdIva As DataColumn
        Private dcX801_VarDic As DataColumn
        Private dcX801_CodFisD As DataColumn
        Private dcX801_CodCar As DataColumn
        Private dcX801_CognomeD As DataColumn
        Private dcX801_NomeD As DataColumn
        Private dcX801_DatNasD As DataColumn
        Private dcX801_SessoD As DataColumn
        Private dcX801_CodComNasD As DataColumn
        Private dcX801_ComNasD As DataColumn
        Private dcX801_ProNasD As DataColumn
        Private dcX801_Art74b As DataColumn
        Private dcX801_DatNomina As DataColumn
        Private dcX801_DatIniProc As DataColumn
        Private dcX801_DatFinProc As DataColumn
        Private dcX801_NoTerm As DataColumn
        Private dcX801_CodFisSoc As DataColumn
        Private dcX801_DenSocDic As DataColumn
        Private dcX801_CodEstD As DataColumn
        Private dcX801_DesEstD As DataColumn
        Private dcX801_StatoFedD As DataColumn
        Private dcX801_LocResD As DataColumn
        Private dcX801_IndEstD As DataColumn
        Private dcX801_Filler05 As DataColumn
        Private dcX801_Filler06 As DataColumn
        ''' <summary>
        ''' The fields from here through Filler16 form five blocks of 17, each with the same stems
        ''' in the same order. The first block carries no suffix and the next four carry the
        ''' suffixes 2 to 5, so adding a stem means adding it to all five blocks and to InitVars.
        ''' </summary>
        Private dcX801_VarResI As DataColumn
        Private dcX801_CodFisInc As DataColumn
        Private dcX801_CognomeInc As DataColumn
        Private dcX801_NomeInc As DataColumn
        Private dcX801_SessoInc As DataColumn
        Private dcX801_DatNasInc As DataColumn
        Private dcX801_CodComNasInc As DataColumn
        Private dcX801_ComNasInc As DataColumn
        Private dcX801_ProNasInc As DataColumn
        Private dcX801_TipoSoggInc As DataColumn
        Private dcX801_CodComResInc As DataColumn
        Private dcX801_ComResInc As DataColumn
        Private dcX801_ProResInc As DataColumn
        Private dcX801_CapResInc As DataColumn
        Private dcX801_IndResInc As DataColumn
        Private dcX801_Filler07 As DataColumn
        Private dcX801_Filler08 As DataColumn
        Private dcX801_VarResI2 As DataColumn
        Private dcX801_CodFisInc2 As DataColumn
        Private dcX801_CognomeInc2 As DataColumn
        Private dcX801_NomeInc2 As DataColumn
        Private dcX801_SessoInc2 As DataColumn
        Private dcX801_DatNasInc2 As DataColumn
        Private dcX801_CodComNasInc2 As DataColumn
        Private dcX801_ComNasInc2 As DataColumn
        Private dcX801_ProNasInc2 As DataColumn
        Private dcX801_TipoSoggInc2 As DataColumn
        Private dcX801_CodComResInc2 As DataColumn
        Private dcX801_ComResInc2 As DataColumn
        Private dcX801_ProResInc2 As DataColumn
        Private dcX801_CapResInc2 As DataColumn
        Private dcX801_IndResInc2 As DataColumn
        Private dcX801_Filler09 As DataColumn
        Private dcX801_Filler10 As DataColumn
        Private dcX801_VarResI3 As DataColumn
        Private dcX801_CodFisInc3 As DataColumn
        Private dcX801_CognomeInc3 As DataColumn
        Private dcX801_NomeInc3 As DataColumn
        Private dcX801_SessoInc3 As DataColumn
        Private dcX801_DatNasInc3 As DataColumn
        Private dcX801_CodComNasInc3 As DataColumn
        Private dcX801_ComNasInc3 As DataColumn
        Private dcX801_ProNasInc3 As DataColumn
        Private dcX801_TipoSoggInc3 As DataColumn
        Private dcX801_CodComResInc3 As DataColumn
        Private dcX801_ComResInc3 As DataColumn
        Private dcX801_ProResInc3 As DataColumn
        Private dcX801_CapResInc3 As DataColumn
        Private dcX801_IndResInc3 As DataColumn
        Private dcX801_Filler11 As DataColumn
        Private dcX801_Filler12 As DataColumn
        Private dcX801_VarResI4 As DataColumn
        Private dcX801_CodFisInc4 As DataColumn
        Private dcX801_CognomeInc4 As DataColumn
        Private dcX801_NomeInc4 As DataColumn
        Private dcX801_SessoInc4 As DataColumn
        Private dcX801_DatNasInc4 As DataColumn
        Private dcX801_CodComNasInc4 As DataColumn
        Private dcX801_ComNasInc4 As DataColumn
        Private dcX801_ProNasInc4 As DataColumn
        Private dcX801_TipoSoggInc4 As DataColumn
        Private dcX801_CodComResInc4 As DataColumn
        Private dcX801_ComResInc4 As DataColumn
        Private dcX801_ProResInc4 As DataColumn
        Private dcX801_CapResInc4 As DataColumn
        Private dcX801_IndResInc4 As DataColumn
        Private dcX801_Filler13 As DataColumn
        Private dcX801_Filler14 As DataColumn
        Private dcX801_VarResI5 As DataColumn
        Private dcX801_CodFisInc5 As DataColumn
        Private dcX801_CognomeInc5 As DataColumn
        Private dcX801_NomeInc5 As DataColumn
        Private dcX801_SessoInc5 As DataColumn
        Private dcX801_DatNasInc5 As DataColumn
        Private dcX801_CodComNasInc5 As DataColumn
        Private dcX801_ComNasInc5 As DataColumn
        Private dcX801_ProNasInc5 As DataColumn
        Private dcX801_TipoSoggInc5 As DataColumn
        Private dcX801_CodComResInc5 As DataColumn
        Private dcX801_ComResInc5 As DataColumn
        Private dcX801_ProResInc5 As DataColumn
        Private dcX801_CapResInc5 As DataColumn
        Private dcX801_IndResInc5 As DataColumn
        Private dcX801_Filler15 As DataColumn
        Private dcX801_Filler16 As DataColumn
        Private dcX801_RipParVer As DataColumn
        Private dcX801_VersTrimMen As DataColumn
        Private dcX801_RipTipoSog As DataColumn
        Private dcX801_TipoPred As DataColumn
        Private dcX801_Telefono As DataColumn
        Private dcX801_Fax As DataColumn
        Private dcX801_TelefonoD As DataColumn
        ''' <summary>
        ''' These continue the same numbering as the five repeated blocks, with the unsuffixed name
        ''' first and then the suffixes 2 to 5.
        ''' </summary>
        Private dcX801_TelefonoInc As DataColumn
        Private dcX801_TelefonoInc2 As DataColumn
        Private dcX801_TelefonoInc3 As DataColumn
        Private dcX801_TelefonoInc4 As DataColumn
        Private dcX801_TelefonoInc5 As DataColumn
        Private dcX801_DatIniAtt As DataColumn

        ''' <summary>
        ''' Passes the fixed name "X801Anagra" to the base class. This name must match the string
        ''' that the dataset's InitVars and serialization constructor use with Tables(...), or the
        ''' typed property would stay Nothing. Both constructors set the same two base values, so a
        ''' table starts with them whichever way it was built.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X801Anagra")
            InitClass()
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Takes only the source table's TableName and adds no columns or rows of its own. The
        ''' dataset's serialization constructor depends on the later Merge to bring in the columns,
        ''' and on InitVars to bind them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Binds every column field by name through the base Columns collection, whose string
        ''' indexer returns Nothing for an unknown name rather than throwing. A column absent from
        ''' the schema therefore leaves only its own field Nothing. This must be called again
        ''' whenever the columns are replaced, as after a schema merge or a clone.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcX801_DBIVA2023TCO = MyBase.Columns("X801_DBIVA2023TCO")
            Me.dcX801_FLAG = MyBase.Columns("X801_FLAG")
            Me.dcX801_Chiave = MyBase.Columns("X801_Chiave")
            Me.dcX801_CodFis = MyBase.Columns("X801_CodFis")
            Me.dcX801_SubIns = MyBase.Columns("X801_SubIns")
            Me.dcX801_TipoDich = MyBase.Columns("X801_TipoDich")
            Me.dcX801_Simulazione = MyBase.Columns("X801_Simulazione")
            Me.dcX801_FisDiv = MyBase.Columns("X801_FisDiv")
            Me.dcX801_Regime = MyBase.Columns("X801_Regime")
            Me.dcX801_SocFuse = MyBase.Columns("X801_SocFuse")
            Me.dcX801_ParIva = MyBase.Columns("X801_ParIva")
            Me.dcX801_Artig = MyBase.Columns("X801_Artig")
            Me.dcX801_AmmStr = MyBase.Columns("X801_AmmStr")
            Me.dcX801_VarDataCes = MyBase.Columns("X801_VarDataCes")
            Me.dcX801_DataCes = MyBase.Columns("X801_DataCes")
            Me.dcX801_EMail = MyBase.Columns("X801_EMail")
            Me.dcX801_Filler01 = MyBase.Columns("X801_Filler01")
            Me.dcX801_Filler02 = MyBase.Columns("X801_Filler02")
            Me.dcX801_Filler03 = MyBase.Columns("X801_Filler03")
            Me.dcX801_Filler04 = MyBase.Columns("X801_Filler04")
            Me.dcX801_Cognome = MyBase.Columns("X801_Cognome")
            Me.dcX801_Nome = MyBase.Columns("X801_Nome")
            Me.dcX801_DatNas = MyBase.Columns("X801_DatNas")
            Me.dcX801_Sesso = MyBase.Columns("X801_Sesso")
            Me.dcX801_CodComNas = MyBase.Columns("X801_CodComNas")
            Me.dcX801_ComNas = MyBase.Columns("X801_ComNas")
            Me.dcX801_ProNas = MyBase.Columns("X801_ProNas")
            Me.dcX801_VarFisF = MyBase.Columns("X801_VarFisF")
            Me.dcX801_CodComFisF = MyBase.Columns("X801_CodComFisF")
            Me.dcX801_ComFisF = MyBase.Columns("X801_ComFisF")
            Me.dcX801_ProFisF = MyBase.Columns("X801_ProFisF")
            Me.dcX801_IndFisF = MyBase.Columns("X801_IndFisF")
            Me.dcX801_CapFisF = MyBase.Columns("X801_CapFisF")
            Me.dcX801_RagSoc = MyBase.Columns("X801_RagSoc")
            Me.dcX801_Natura = MyBase.Columns("X801_Natura")
            Me.dcX801_VarLeg = MyBase.Columns("X801_VarLeg")
            Me.dcX801_CodComFor = MyBase.Columns("X801_CodComFor")
            Me.dcX801_ComFor = MyBase.Columns("X801_ComFor")
            Me.dcX801_ProFor = MyBase.Columns("X801_ProFor")
            Me.dcX801_IndFor = MyBase.Columns("X801_IndFor")
            Me.dcX801_CapFor = MyBase.Columns("X801_CapFor")
            Me.dcX801_VarFis = MyBase.Columns("X801_VarFis")
            Me.dcX801_CodComFis = MyBase.Columns("X801_CodComFis")
            Me.dcX801_ComFis = MyBase.Columns("X801_ComFis")
            Me.dcX801_ProFis = MyBase.Columns("X801_ProFis")
            Me.dcX801_IndFis = MyBase.Columns("X801_IndFis")
            Me.dcX801_CapFis = MyBase.Columns("X801_CapFis")
            Me.dcX801_VarNoRes = MyBase.Columns("X801_VarNoRes")
            Me.dcX801_CodEst = MyBase.Columns("X801_CodEst")
            Me.dcX801_DesEst = MyBase.Columns("X801_DesEst")
            Me.dcX801_NumIdIva = MyBase.Columns("X801_NumIdIva")
            Me.dcX801_VarDic = MyBase.Columns("X801_VarDic")
            Me.dcX801_CodFisD = MyBase.Columns("X801_CodFisD")
            Me.dcX801_CodCar = MyBase.Columns("X801_CodCar")
            Me.dcX801_CognomeD = MyBase.Columns("X801_CognomeD")
            Me.dcX801_NomeD = MyBase.Columns("X801_NomeD")
            Me.dcX801_DatNasD = MyBase.Columns("X801_DatNasD")
            Me.dcX801_SessoD = MyBase.Columns("X801_SessoD")
            Me.dcX801_CodComNasD = MyBase.Columns("X801_CodComNasD")
            Me.dcX801_ComNasD = MyBase.Columns("X801_ComNasD")
            Me.dcX801_ProNasD = MyBase.Columns("X801_ProNasD")
            Me.dcX801_Art74b = MyBase.Columns("X801_Art74b")
            Me.dcX801_DatNomina = MyBase.Columns("X801_DatNomina")
            Me.dcX801_DatIniProc = MyBase.Columns("X801_DatIniProc")
            Me.dcX801_DatFinProc = MyBase.Columns("X801_DatFinProc")
            Me.dcX801_NoTerm = MyBase.Columns("X801_NoTerm")
            Me.dcX801_CodFisSoc = MyBase.Columns("X801_CodFisSoc")
            Me.dcX801_DenSocDic = MyBase.Columns("X801_DenSocDic")
            Me.dcX801_CodEstD = MyBase.Columns("X801_CodEstD")
            Me.dcX801_DesEstD = MyBase.Columns("X801_DesEstD")
            Me.dcX801_StatoFedD = MyBase.Columns("X801_StatoFedD")
            Me.dcX801_LocResD = MyBase.Columns("X801_LocResD")
            Me.dcX801_IndEstD = MyBase.Columns("X801_IndEstD")
            Me.dcX801_Filler05 = MyBase.Columns("X801_Filler05")
            Me.dcX801_Filler06 = MyBase.Columns("X801_Filler06")
            ' The lookups for the five repeated blocks follow in the same order as their field
            ' declarations. A misspelled name here binds nothing and fails only when the field is
            ' later used.
            Me.dcX801_VarResI = MyBase.Columns("X801_VarResI")
            Me.dcX801_CodFisInc = MyBase.Columns("X801_CodFisInc")
            Me.dcX801_CognomeInc = MyBase.Columns("X801_CognomeInc")
            Me.dcX801_NomeInc = MyBase.Columns("X801_NomeInc")
            Me.dcX801_SessoInc = MyBase.Columns("X801_SessoInc")
            Me.dcX801_DatNasInc = MyBase.Columns("X801_DatNasInc")
            Me.dcX801_CodComNasInc = MyBase.Columns("X801_CodComNasInc")
            Me.dcX801_ComNasInc = MyBase.Columns("X801_ComNasInc")
            Me.dcX801_ProNasInc = MyBase.Columns("X801_ProNasInc")
            Me.dcX801_TipoSoggInc = MyBase.Columns("X801_TipoSoggInc")
            Me.dcX801_CodComResInc = MyBase.Columns("X801_CodComResInc")
            Me.dcX801_ComResInc = MyBase.Columns("X801_ComResInc")
            Me.dcX801_ProResInc = MyBase.Columns("X801_ProResInc")
            Me.dcX801_CapResInc = MyBase.Columns("X801_CapResInc")
            Me.dcX801_IndResInc = MyBase.Columns("X801_IndResInc")
            Me.dcX801_Filler07 = MyBase.Columns("X801_Filler07")
            Me.dcX801_Filler08 = MyBase.Columns("X801_Filler08")
            Me.dcX801_VarResI2 = MyBase.Columns("X801_VarResI2")
            Me.dcX801_CodFisInc2 = MyBase.Columns("X801_CodFisInc2")
            Me.dcX801_CognomeInc2 = MyBase.Columns("X801_CognomeInc2")
            Me.dcX801_NomeInc2 = MyBase.Columns("X801_NomeInc2")
            Me.dcX801_SessoInc2 = MyBase.Columns("X801_SessoInc2")
            Me.dcX801_DatNasInc2 = MyBase.Columns("X801_DatNasInc2")
            Me.dcX801_CodComNasInc2 = MyBase.Columns("X801_CodComNasInc2")
            Me.dcX801_ComNasInc2 = MyBase.Columns("X801_ComNasInc2")
            Me.dcX801_ProNasInc2 = MyBase.Columns("X801_ProNasInc2")
            Me.dcX801_TipoSoggInc2 = MyBase.Columns("X801_TipoSoggInc2")
            Me.dcX801_CodComResInc2 = MyBase.Columns("X801_CodComResInc2")
            Me.dcX801_ComResInc2 = MyBase.Columns("X801_ComResInc2")
            Me.dcX801_ProResInc2 = MyBase.Columns("X801_ProResInc2")
            Me.dcX801_CapResInc2 = MyBase.Columns("X801_CapResInc2")
            Me.dcX801_IndResInc2 = MyBase.Columns("X801_IndResInc2")
            Me.dcX801_Filler09 = MyBase.Columns("X801_Filler09")
            Me.dcX801_Filler10 = MyBase.Columns("X801_Filler10")
            Me.dcX801_VarResI3 = MyBase.Columns("X801_VarResI3")
            Me.dcX801_CodFisInc3 = MyBase.Columns("X801_CodFisInc3")
            Me.dcX801_CognomeInc3 = MyBase.Columns("X801_CognomeInc3")
            Me.dcX801_NomeInc3 = MyBase.Columns("X801_NomeInc3")
            Me.dcX801_SessoInc3 = MyBase.Columns("X801_SessoInc3")
            Me.dcX801_DatNasInc3 = MyBase.Columns("X801_DatNasInc3")
            Me.dcX801_CodComNasInc3 = MyBase.Columns("X801_CodComNasInc3")
            Me.dcX801_ComNasInc3 = MyBase.Columns("X801_ComNasInc3")
            Me.dcX801_ProNasInc3 = MyBase.Columns("X801_ProNasInc3")
            Me.dcX801_TipoSoggInc3 = MyBase.Columns("X801_TipoSoggInc3")
            Me.dcX801_CodComResInc3 = MyBase.Columns("X801_CodComResInc3")
            Me.dcX801_ComResInc3 = MyBase.Columns("X801_ComResInc3")
            Me.dcX801_ProResInc3 = MyBase.Columns("X801_ProResInc3")
            Me.dcX801_CapResInc3 = MyBase.Columns("X801_CapResInc3")
            Me.dcX801_IndResInc3 = MyBase.Columns("X801_IndResInc3")
            Me.dcX801_Filler11 = MyBase.Columns("X801_Filler11")
            Me.dcX801_Filler12 = MyBase.Columns("X801_Filler12")
            Me.dcX801_VarResI4 = MyBase.Columns("X801_VarResI4")
            Me.dcX801_CodFisInc4 = MyBase.Columns("X801_CodFisInc4")
            Me.dcX801_CognomeInc4 = MyBase.Columns("X801_CognomeInc4")
            Me.dcX801_NomeInc4 = MyBase.Columns("X801_NomeInc4")
            Me.dcX801_SessoInc4 = MyBase.Columns("X801_SessoInc4")
            Me.dcX801_DatNasInc4 = MyBase.Columns("X801_DatNasInc4")
            Me.dcX801_CodComNasInc4 = MyBase.Columns("X801_CodComNasInc4")
            Me.dcX801_ComNasInc4 = MyBase.Columns("X801_ComNasInc4")
            Me.dcX801_ProNasInc4 = MyBase.Columns("X801_ProNasInc4")
            Me.dcX801_TipoSoggInc4 = MyBase.Columns("X801_TipoSoggInc4")
            Me.dcX801_CodComResInc4 = MyBase.Columns("X801_CodComResInc4")
            Me.dcX801_ComResInc4 = MyBase.Columns("X801_ComResInc4")
            Me.dcX801_ProResInc4 = MyBase.Columns("X801_ProResInc4")
            Me.dcX801_CapResInc4 = MyBase.Columns("X801_CapResInc4")
            Me.dcX801_IndResInc4 = MyBase.Columns("X801_IndResInc4")
            Me.dcX801_Filler13 = MyBase.Columns("X801_Filler13")
            Me.dcX801_Filler14 = MyBase.Columns("X801_Filler14")
            Me.dcX801_VarResI5 = MyBase.Columns("X801_VarResI5")
            Me.dcX801_CodFisInc5 = MyBase.Columns("X801_CodFisInc5")
            Me.dcX801_CognomeInc5 = MyBase.Columns("X801_CognomeInc5")
            Me.dcX801_NomeInc5 = MyBase.Columns("X801_NomeInc5")
            Me.dcX801_SessoInc5 = MyBase.Columns("X801_SessoInc5")
            Me.dcX801_DatNasInc5 = MyBase.Columns("X801_DatNasInc5")
            Me.dcX801_CodComNasInc5 = MyBase.Columns("X801_CodComNasInc5")
            Me.dcX801_ComNasInc5 = MyBase.Columns("X801_ComNasInc5")
            Me.dcX801_ProNasInc5 = MyBase.Columns("X801_ProNasInc5")
            Me.dcX801_TipoSoggInc5 = MyBase.Columns("X801_TipoSoggInc5")
            Me.dcX801_CodComResInc5 = MyBase.Columns("X801_CodComResInc5")
            Me.dcX801_ComResInc5 = MyBase.Columns("X801_ComResInc5")
            Me.dcX801_ProResInc5 = MyBase.Columns("X801_ProResInc5")
            Me.dcX801_CapResInc5 = MyBase.Columns("X801_CapResInc5")
            Me.dcX801_IndResInc5 = MyBase.Columns("X801_IndResInc5")
            Me.dcX801_Filler15 = MyBase.Columns("X801_Filler15")
            Me.dcX801_Filler16 = MyBase.Columns("X801_Filler16")
            Me.dcX801_RipParVer = MyBase.Columns("X801_RipParVer")
            Me.dcX801_VersTrimMen = MyBase.Columns("X801_VersTrimMen")
            Me.dcX801_RipTipoSog = MyBase.Columns("X801_RipTipoSog")
            Me.dcX801_TipoPred = MyBase.Columns("X801_TipoPred")
            Me.dcX801_Telefono = MyBase.Columns("X801_Telefono")
            Me.dcX801_Fax = MyBase.Columns("X801_Fax")
            Me.dcX801_TelefonoD = MyBase.Columns("X801_TelefonoD")
            Me.dcX801_TelefonoInc = MyBase.Columns("X801_TelefonoInc")
            Me.dcX801_TelefonoInc2 = MyBase.Columns("X801_TelefonoInc2")
            Me.dcX801_TelefonoInc3 = MyBase.Columns("X801_TelefonoInc3")
            Me.dcX801_TelefonoInc4 = MyBase.Columns("X801_TelefonoInc4")
            Me.dcX801_TelefonoInc5 = MyBase.Columns("X801_TelefonoInc5")
            Me.dcX801_DatIniAtt = MyBase.Columns("X801_DatIniAtt")
        End Sub

    End Class


End Class
