' Defines a typed DataSet that holds a single table named IVA_164, built on the framework's
' DataSetBase and DataTableBase classes. The parameterless constructor builds a fresh table
' through InitClass. The serialization constructor instead rebuilds the table from an XML schema
' string, merges that schema in, and then restores the row data. In both cases the private field
' dtIVA_164, and the column fields inside the table class, are cached references that InitVars
' re-reads by name. InitVars must therefore run again whenever the table set is replaced, as in
' deserialization and Clone.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml
Imports System.IO
Imports System.Data.SqlTypes

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class dsIVA_164
    Inherits DataSetBase

#Region " TableAdapters "

#End Region

    ''' <summary>
    ''' Cached reference to the IVA_164 table, returned by the _IVA_164 property. It is set by
    ''' InitClass or InitVars, and stays Nothing when a deserialized schema has no table of that
    ''' name.
    ''' </summary>
    Private dtIVA_164 As _IVA_164DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the DataSet from serialized state. The "XmlSchema" entry decides between merging a
    ''' stored schema and building a fresh table. The row data is read only at the end, once the
    ''' tables exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' The schema is read into a throwaway DataSet, so only table and column definitions
            ' are obtained here, not rows.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If Not (ds.Tables("IVA_164") Is Nothing) Then
                ' The wrapper constructor takes only the table name and adds no columns. The
                ' columns reach this table through the Merge below, which adds missing schema.
                Tables.Add(New _IVA_164DataTable(ds.Tables("IVA_164")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies every column from the schema into the same-named
            ' typed table added above. Passing False for preserveChanges means incoming values are
            ' not kept behind existing ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge, because before it the typed table has no columns and every
            ' cached column field would resolve to Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' DataSet.GetSerializationData loads the serialized rows into the tables that now exist,
        ' so it has to come after either branch has created them.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the cached table and column references by name after the table set changes. The
    ''' CType throws InvalidCastException if a table named IVA_164 exists but is not the typed
    ''' class. The inner InitVars is skipped when no such table is present.
    ''' </summary>
    Friend Sub InitVars()
        dtIVA_164 = CType(Me.Tables("IVA_164"), _IVA_164DataTable)
        If Not (dtIVA_164 Is Nothing) Then
            dtIVA_164.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Sets up a new, empty instance: names the DataSet, turns constraint checking on, and
    ''' registers one freshly built typed table.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_164"
        Me.EnforceConstraints = True

        dtIVA_164 = New _IVA_164DataTable()
        Tables.Add(dtIVA_164)

    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations tells the component serializer not to
    ''' persist the Tables and Relations collections as properties.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in collection order and returns the first whose runtime type equals objtype
    ''' exactly; subclasses do not match. For example, GetType(_IVA_164DataTable) returns the
    ''' IVA_164 table, while GetType(DataTableBase) returns Nothing. It also returns Nothing when no
    ''' table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tb As Data.DataTable
        For Each tb In Tables
            If tb.GetType.Equals(objtype) Then
                ' The cast throws if objtype names a DataTable type that does not derive from
                ' DataTableBase.
                Return CType(tb, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Can be Nothing after deserializing a schema that has no IVA_164 table.
    ''' </summary>
    Public ReadOnly Property _IVA_164() As _IVA_164DataTable
        Get
            Return dtIVA_164
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies the schema into a new dsIVA_164. InitVars then re-points the cached
    ''' table and column fields at the clone's own table, so the property does not hand back a stale
    ''' reference.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As dsIVA_164 = CType(MyBase.Clone, dsIVA_164)
        cln.InitVars()
        Return cln
    End Function

#Region " Strongly Typed Collections "


#End Region

#Region " Strongly Typed Tables "

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _IVA_164DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references, filled only by InitVars through lookups by name. After the
        ''' first seven columns come eighteen groups, N1 through N18, each holding the same five
        ''' columns: _Da, _A, _Perc, _Minimo and _Massimo.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcCodice As DataColumn
        Private dcDescrizione As DataColumn
        Private dcMaxImponibile As DataColumn
        Private dcN1_Da As DataColumn
        Private dcN1_A As DataColumn
        Private dcN1_Perc As DataColumn
        Private dcN1_Minimo As DataColumn
        Private dcN1_Massimo As DataColumn
        Private dcN2_Da As DataColumn
        Private dcN2_A As DataColumn
        Private dcN2_Perc As DataColumn
        Private dcN2_Minimo As DataColumn
        Private dcN2_Massimo As DataColumn
        Private dcN3_Da As DataColumn
        Private dcN3_A As DataColumn
        Private dcN3_Perc As DataColumn
        Private dcN3_Minimo As DataColumn
        Private dcN3_Massimo As DataColumn
        Private dcN4_Da As DataColumn
        Private dcN4_A As DataColumn
        Private dcN4_Perc As DataColumn
        Private dcN4_Minimo As DataColumn
        Private dcN4_Massimo As DataColumn
        Private dcN5_Da As DataColumn
        Private dcN5_A As DataColumn
        Private dcN5_Perc As DataColumn
        Private dcN5_Minimo As DataColumn
        Private dcN5_Massimo As DataColumn
        Private dcN6_Da As DataColumn
        Private dcN6_A As DataColumn
        Private dcN6_Perc As DataColumn
        Private dcN6_Minimo As DataColumn
        Private dcN6_Massimo As DataColumn
        Private dcN7_Da As DataColumn
        Private dcN7_A As DataColumn
        Private dcN7_Perc As DataColumn
        Private dcN7_Minimo As DataColumn
        Private dcN7_Massimo As DataColumn
        Private dcN8_Da As DataColumn
        Private dcN8_A As DataColumn
        Private dcN8_Perc As DataColumn
        Private dcN8_Minimo As DataColumn
        Private dcN8_Massimo As DataColumn
        Private dcN9_Da As DataColumn
        Private dcN9_A As DataColumn
        Private dcN9_Perc As DataColumn
        Private dcN9_Minimo As DataColumn
        Private dcN9_Massimo As DataColumn
        Private dcN10_Da As DataColumn
        Private dcN10_A As DataColumn
        Private dcN10_Perc As DataColumn
        Private dcN10_Minimo As DataColumn
        Private dcN10_Massimo As DataColumn
        Private dcN11_Da As DataColumn
        Private dcN11_A As DataColumn
        Private dcN11_Perc As DataColumn
        Private dcN11_Minimo As DataColumn
        Private dcN11_Massimo As DataColumn
        Private dcN12_Da As DataColumn
        Private dcN12_A As DataColumn
        Private dcN12_Perc As DataColumn
        Private dcN12_Minimo As DataColumn
        Private dcN12_Massimo As DataColumn
        Private dcN13_Da As DataColumn
        Private dcN13_A As DataColumn
        Private dcN13_Perc As DataColumn
        Private dcN13_Minimo As DataColumn
        Private dcN13_Massimo As DataColumn
        Private dcN14_Da As DataColumn
        Private dcN14_A As DataColumn
        Private dcN14_Perc As DataColumn
        Private dcN14_Minimo As DataColumn
        Private dcN14_Massimo As DataColumn
        Private dcN15_Da As DataColumn
        Private dcN15_A As DataColumn
        Private dcN15_Perc As DataColumn
        Private dcN15_Minimo As DataColumn
        Private dcN15_Massimo As DataColumn
        Private dcN16_Da As DataColumn
        Private dcN16_A As DataColumn
        Private dcN16_Perc As DataColumn
        Private dcN16_Minimo As DataColumn
        Private dcN16_Massimo As DataColumn
        Private dcN17_Da As DataColumn
        Private dcN17_A As DataColumn
        Private dcN17_Perc As DataColumn
        Private dcN17_Minimo As DataColumn
        Private dcN17_Massimo As DataColumn
        Private dcN18_Da As DataColumn
        Private dcN18_A As DataColumn
        Private dcN18_Perc As DataColumn
        Private dcN18_Minimo As DataColumn
        Private dcN18_Massimo As DataColumn
        ''' <summary>
        ''' Columns that follow the eighteen numbered groups. Several of them share the VF_ prefix,
        ''' while the rest stand alone.
        ''' </summary>
        Private dcVLVX As DataColumn
        Private dcVA As DataColumn
        Private dcVC As DataColumn
        Private dcVD As DataColumn
        Private dcVE As DataColumn
        Private dcVF As DataColumn
        Private dcVF_NoRegSpec As DataColumn
        Private dcVF_Viaggi As DataColumn
        Private dcVF_RegSpec As DataColumn
        Private dcVF_OpEsenti As DataColumn
        Private dcVF_Agriturismo As DataColumn
        Private dcVF_OpAgr As DataColumn
        Private dcVF_SpettViagg As DataColumn
        Private dcVF_AgrConnes As DataColumn
        Private dcVF_ImpAgr As DataColumn
        Private dcVF_ProspRett As DataColumn
        Private dcVF_Enoturismo As DataColumn
        Private dcVF_Oleoturismo As DataColumn
        Private dcVT As DataColumn
        Private dcVJ As DataColumn
        Private dcVH As DataColumn
        Private dcVM As DataColumn
        Private dcVK As DataColumn
        Private dcVN As DataColumn
        Private dcVO As DataColumn
        Private dcVG As DataColumn
        Private dcVP As DataColumn
        Private dcModAggIVA As DataColumn
        Private dcMOD26PR As DataColumn
        Private dcModIVA74Bis As DataColumn
        Private dcQuoFissaInd As DataColumn
        Private dcQuoFissaInvio As DataColumn
        Private dcVQ As DataColumn
        ''' <summary>
        ''' Last cached column. InitVars resolves it like every other, and it is Nothing if the
        ''' table has no column of this name.
        ''' </summary>
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Builds a new table named IVA_164. InitClass runs before the DataTableBase settings are
        ''' assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_164")
            Me.InitClass()
            ' The same five settings are repeated in the other constructor, so any change to them
            ' must be made in both places.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a deserialized schema. Only the source table's name is taken,
        ''' and no columns are created here, unlike the parameterless constructor. The columns
        ''' arrive through the DataSet's Merge, after which InitVars must run.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Binds every column field to the column of the same name. DataColumnCollection's string
        ''' indexer returns Nothing for an absent name, so a missing column leaves its field Nothing
        ''' instead of raising an error. Callers must run this after the columns exist, as both the
        ''' DataSet's InitVars and Clone do.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcCodice = MyBase.Columns("Codice")
            dcDescrizione = MyBase.Columns("Descrizione")
            dcMaxImponibile = MyBase.Columns("MaxImponibile")
            ' Each numbered group is looked up in the same fixed order of five suffixes, from N1
            ' through N18, so adding a group means adding both a field and a lookup line.
            dcN1_Da = MyBase.Columns("N1_Da")
            dcN1_A = MyBase.Columns("N1_A")
            dcN1_Perc = MyBase.Columns("N1_Perc")
            dcN1_Minimo = MyBase.Columns("N1_Minimo")
            dcN1_Massimo = MyBase.Columns("N1_Massimo")
            dcN2_Da = MyBase.Columns("N2_Da")
            dcN2_A = MyBase.Columns("N2_A")
            dcN2_Perc = MyBase.Columns("N2_Perc")
            dcN2_Minimo = MyBase.Columns("N2_Minimo")
            dcN2_Massimo = MyBase.Columns("N2_Massimo")
            dcN3_Da = MyBase.Columns("N3_Da")
            dcN3_A = MyBase.Columns("N3_A")
            dcN3_Perc = MyBase.Columns("N3_Perc")
            dcN3_Minimo = MyBase.Columns("N3_Minimo")
            dcN3_Massimo = MyBase.Columns("N3_Massimo")
            dcN4_Da = MyBase.Columns("N4_Da")
            dcN4_A = MyBase.Columns("N4_A")
            dcN4_Perc = MyBase.Columns("N4_Perc")
            dcN4_Minimo = MyBase.Columns("N4_Minimo")
            dcN4_Massimo = MyBase.Columns("N4_Massimo")
            dcN5_Da = MyBase.Columns("N5_Da")
            dcN5_A = MyBase.Columns("N5_A")
            dcN5_Perc = MyBase.Columns("N5_Perc")
            dcN5_Minimo = MyBase.Columns("N5_Minimo")
            dcN5_Massimo = MyBase.Columns("N5_Massimo")
            dcN6_Da = MyBase.Columns("N6_Da")
            dcN6_A = MyBase.Columns("N6_A")
            dcN6_Perc = MyBase.Columns("N6_Perc")
            dcN6_Minimo = MyBase.Columns("N6_Minimo")
            dcN6_Massimo = MyBase.Columns("N6_Massimo")
            dcN7_Da = MyBase.Columns("N7_Da")
            dcN7_A = MyBase.Columns("N7_A")
            dcN7_Perc = MyBase.Columns("N7_Perc")
            dcN7_Minimo = MyBase.Columns("N7_Minimo")
            dcN7_Massimo = MyBase.Columns("N7_Massimo")
            dcN8_Da = MyBase.Columns("N8_Da")
            dcN8_A = MyBase.Columns("N8_A")
            dcN8_Perc = MyBase.Columns("N8_Perc")
            dcN8_Minimo = MyBase.Columns("N8_Minimo")
            dcN8_Massimo = MyBase.Columns("N8_Massimo")
            dcN9_Da = MyBase.Columns("N9_Da")
            dcN9_A = MyBase.Columns("N9_A")
            dcN9_Perc = MyBase.Columns("N9_Perc")
            dcN9_Minimo = MyBase.Columns("N9_Minimo")
            dcN9_Massimo = MyBase.Columns("N9_Massimo")
            dcN10_Da = MyBase.Columns("N10_Da")
            dcN10_A = MyBase.Columns("N10_A")
            dcN10_Perc = MyBase.Columns("N10_Perc")
            dcN10_Minimo = MyBase.Columns("N10_Minimo")
            dcN10_Massimo = MyBase.Columns("N10_Massimo")
            dcN11_Da = MyBase.Columns("N11_Da")
            dcN11_A = MyBase.Columns("N11_A")
            dcN11_Perc = MyBase.Columns("N11_Perc")
            dcN11_Minimo = MyBase.Columns("N11_Minimo")
            dcN11_Massimo = MyBase.Columns("N11_Massimo")
            dcN12_Da = MyBase.Columns("N12_Da")
            dcN12_A = MyBase.Columns("N12_A")
            dcN12_Perc = MyBase.Columns("N12_Perc")
            dcN12_Minimo = MyBase.Columns("N12_Minimo")
            dcN12_Massimo = MyBase.Columns("N12_Massimo")
            dcN13_Da = MyBase.Columns("N13_Da")
            dcN13_A = MyBase.Columns("N13_A")
            dcN13_Perc = MyBase.Columns("N13_Perc")
            dcN13_Minimo = MyBase.Columns("N13_Minimo")
            dcN13_Massimo = MyBase.Columns("N13_Massimo")
            dcN14_Da = MyBase.Columns("N14_Da")
            dcN14_A = MyBase.Columns("N14_A")
            dcN14_Perc = MyBase.Columns("N14_Perc")
            dcN14_Minimo = MyBase.Columns("N14_Minimo")
            dcN14_Massimo = MyBase.Columns("N14_Massimo")
            dcN15_Da = MyBase.Columns("N15_Da")
            dcN15_A = MyBase.Columns("N15_A")
            dcN15_Perc = MyBase.Columns("N15_Perc")
            dcN15_Minimo = MyBase.Columns("N15_Minimo")
            dcN15_Massimo = MyBase.Columns("N15_Massimo")
            dcN16_Da = MyBase.Columns("N16_Da")
            dcN16_A = MyBase.Columns("N16_A")
            dcN16_Perc = MyBase.Columns("N16_Perc")
            dcN16_Minimo = MyBase.Columns("N16_Minimo")
            dcN16_Massimo = MyBase.Columns("N16_Massimo")
            dcN17_Da = MyBase.Columns("N17_Da")
            dcN17_A = MyBase.Columns("N17_A")
            dcN17_Perc = MyBase.Columns("N17_Perc")
            dcN17_Minimo = MyBase.Columns("N17_Minimo")
            dcN17_Massimo = MyBase.Columns("N17_Massimo")
            dcN18_Da = MyBase.Columns("N18_Da")
            dcN18_A = MyBase.Columns("N18_A")
            dcN18_Perc = MyBase.Columns("N18_Perc")
            dcN18_Minimo = MyBase.Columns("N18_Minimo")
            dcN18_Massimo = MyBase.Columns("N18_Massimo")
            ' Lookups for the standalone and VF_ columns follow the numbered groups, in the same
            ' order as the field declarations.
            dcVLVX = MyBase.Columns("VLVX")
            dcVA = MyBase.Columns("VA")
            dcVC = MyBase.Columns("VC")
            dcVD = MyBase.Columns("VD")
            dcVE = MyBase.Columns("VE")
            dcVF = MyBase.Columns("VF")
            dcVF_NoRegSpec = MyBase.Columns("VF_NoRegSpec")
            dcVF_Viaggi = MyBase.Columns("VF_Viaggi")
            dcVF_RegSpec = MyBase.Columns("VF_RegSpec")
            dcVF_OpEsenti = MyBase.Columns("VF_OpEsenti")
            dcVF_Agriturismo = MyBase.Columns("VF_Agriturismo")
            dcVF_OpAgr = MyBase.Columns("VF_OpAgr")
            dcVF_SpettViagg = MyBase.Columns("VF_SpettViagg")
            dcVF_AgrConnes = MyBase.Columns("VF_AgrConnes")
            dcVF_ImpAgr = MyBase.Columns("VF_ImpAgr")
            dcVF_ProspRett = MyBase.Columns("VF_ProspRett")
            dcVF_Enoturismo = MyBase.Columns("VF_Enoturismo")
            dcVF_Oleoturismo = MyBase.Columns("VF_Oleoturismo")
            dcVT = MyBase.Columns("VT")
            dcVJ = MyBase.Columns("VJ")
            dcVH = MyBase.Columns("VH")
            dcVM = MyBase.Columns("VM")
            dcVK = MyBase.Columns("VK")
            dcVN = MyBase.Columns("VN")
            dcVO = MyBase.Columns("VO")
            dcVG = MyBase.Columns("VG")
            dcVP = MyBase.Columns("VP")
            dcModAggIVA = MyBase.Columns("ModAggIVA")
            dcMOD26PR = MyBase.Columns("MOD26PR")
            dcModIVA74Bis = MyBase.Columns("ModIVA74Bis")
            dcQuoFissaInd = MyBase.Columns("QuoFissaInd")
            dcQuoFissaInvio = MyBase.Columns("QuoFissaInvio")
            dcVQ = MyBase.Columns("VQ")
            ' Sys_Identity is resolved last, the same way as the rest; nothing here makes it a key
            ' or read-only.
            dcSys_Identity = MyBase.Columns("Sys_Identity")

        End Sub

    End Class

#End Region


End Class
