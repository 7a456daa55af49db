' Defines a typed DataSet that holds one table, IVA_163, together with its typed table and row
' classes, so callers can read and write the table's 37 columns through named, typed members. The
' table's columns are created in code by InitClass, or rebuilt from a serialized XML schema
' through Merge. In both cases the cached column fields must be bound, by InitClass or by
' InitVars, before any row property runs. Rows go NewRow, then NewRowFromBuilder, then
' Add_IVA_163Row, and FindByKey finds them again through a five-column primary key.
Option Explicit On 

Imports System.Xml
Imports System.IO
Imports System.Data.Common
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Serializable lets the set pass through the runtime formatters, and the protected constructor
''' below is the matching deserialization entry point. DebuggerStepThrough makes the debugger pass
''' over these members when stepping.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_163
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table held in Tables. It is set by InitClass or InitVars and
    ''' returned by the _IVA_163 property. Anything that replaces the Tables contents must call
    ''' InitVars again, or the property keeps returning the old reference.
    ''' </summary>
    Private dtIVA_163 As _IVA_163DataTable

    ''' <summary>
    ''' Builds the whole schema from code. No rows are created.
    ''' </summary>
    Public Sub New()
        Me.InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization path. When the payload carries an XML schema, the schema is rebuilt from it
    ''' rather than by InitClass, so a schema without IVA_163 yields a set whose _IVA_163 property
    ''' is Nothing. Row data is read last, after the tables and their column fields exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        ' SerializationInfo.GetValue throws when there is no entry named XmlSchema, so the Else
        ' branch covers a stored null schema, not a missing entry.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not (strSchema Is Nothing)) Then
            ' Temporary set that serves only to parse the schema. It ends up with tables and
            ' constraints but no rows.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is built with the constructor that copies only the table name and
            ' adds no columns. Its columns arrive through the Merge below.
            If (Not (ds.Tables("IVA_163")) Is Nothing) Then
                Me.Tables.Add(New _IVA_163DataTable(ds.Tables("IVA_163")))
            End If
            ' On this path InitClass never runs, so the set's name and constraint enforcement come
            ' from the serialized schema instead of the values coded in InitClass.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies into this set every column and constraint
            ' it lacks, which here means all of them, unique key included. preserveChanges False
            ' has no effect on data because the source holds no rows.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must come after the Merge. Before it the typed table has no columns, and InitVars
            ' would bind every column field to Nothing.
            Me.InitVars()
        Else
            ' No schema in the payload, so the schema is built from code as in the public
            ' constructor.
            Me.InitClass()
        End If
        ' The DataSet's own GetSerializationData loads the serialized row data into the tables
        ' built above, which is why it comes after both branches.
        Me.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Rebinds the cached table after something other than InitClass has filled Tables, such as
    ''' deserialization or Clone. A table named IVA_163 that is not an _IVA_163DataTable makes the
    ''' CType throw InvalidCastException. An absent table leaves the field Nothing and skips the
    ''' column rebinding.
    ''' </summary>
    Friend Sub InitVars()
        Me.dtIVA_163 = CType(Me.Tables("IVA_163"), _IVA_163DataTable)
        If (Not (Me.dtIVA_163) Is Nothing) Then
            Me.dtIVA_163.InitVars()
        End If
    End Sub
    ''' <summary>
    ''' Only the code-built path runs this. EnforceConstraints True makes the unique key, added by
    ''' the table's InitClass, reject any Add or key change that would duplicate an existing key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_163"
        ' Turning this off would let duplicate keys in until it is turned back on, and at that
        ' point the DataSet throws ConstraintException.
        Me.EnforceConstraints = True
        Me.dtIVA_163 = New _IVA_163DataTable()
        Me.Tables.Add(Me.dtIVA_163)
    End Sub
    ''' <summary>
    ''' Returning False keeps the Tables collection out of design-time serialization, because
    ''' InitClass rebuilds the schema in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Same reason for Relations. This set defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear scan that returns the first table whose runtime type equals objtype exactly. A base
    ''' type such as DataTableBase matches nothing, so the result is Nothing.
    ''' GetType(_IVA_163DataTable) returns the IVA_163 table. A matching type that does not derive
    ''' from DataTableBase makes DirectCast throw InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        For Each tabella As DataTable In Tables
            If Equals(tabella.[GetType](), objtype) Then
                Return DirectCast(tabella, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed access to the single table. It is Nothing when a deserialized schema lacked IVA_163.
    ''' </summary>
    Public ReadOnly Property _IVA_163() As _IVA_163DataTable
        Get
            Return Me.dtIVA_163
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone returns a new instance of this type with the schema copied and no rows.
    ''' InitVars then rebinds the cached table field, and that table's column fields, to the clone's
    ''' own table so the clone's typed members describe the clone.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_163 = CType(MyBase.Clone, dsIVA_163)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table. Row properties reach their columns only through the fields below, so every
    ''' construction path must end with InitClass, which creates the columns, or with InitVars,
    ''' which looks them up by name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_163DataTable
        Inherits Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references filled by InitClass or InitVars. Each stays Nothing until then, and a
        ''' row property that uses a Nothing column fails instead of returning a value.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcProvenienza As DataColumn
        Private dcDataInizio As DataColumn
        Private dcDataFine As DataColumn
        Private dcc1_Beni As DataColumn
        Private dcc1_Imm As DataColumn
        Private dcc1_ImmA10 As DataColumn
        Private dcc1_ImmAb As DataColumn
        Private dcc1_Altre As DataColumn
        Private dcc1_Comuni As DataColumn
        Private dcc1_IncRim As DataColumn
        Private dcc1_GG As DataColumn
        Private dcc1_Ricavi As DataColumn
        Private dcc1_Prov As DataColumn
        Private dcc2_Beni As DataColumn
        Private dcc2_Imm As DataColumn
        Private dcc2_ImmA10 As DataColumn
        Private dcc2_ImmAb As DataColumn
        Private dcc2_Altre As DataColumn
        Private dcc2_Comuni As DataColumn
        Private dcc2_IncRim As DataColumn
        Private dcc2_GG As DataColumn
        Private dcc2_Ricavi As DataColumn
        Private dcc2_Prov As DataColumn
        Private dcSoggOp As DataColumn
        Private dcRicaviPresunti As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Table built in code. InitClass creates all columns and the unique key, and then the
        ''' settings kept by DataTableBase are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_163")
            Me.InitClass()
            ' These five assignments are the same literals as in the other constructor, so a
            ' change to one has to be made in both.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub
        ''' <summary>
        ''' Takes only the name from the given table and copies no columns, constraints or rows. The
        ''' deserialization constructor relies on the Merge and InitVars that follow to supply the
        ''' columns and bind them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub
        ''' <summary>
        ''' Looks each column up by name. The DataColumnCollection indexer returns Nothing for an
        ''' absent name, so a schema missing a column raises no error here, and the failure surfaces
        ''' at the first access through that column's row property.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcDataInizio = MyBase.Columns("DataInizio")
            Me.dcDataFine = MyBase.Columns("DataFine")
            Me.dcc1_Beni = MyBase.Columns("c1_Beni")
            Me.dcc1_Imm = MyBase.Columns("c1_Imm")
            Me.dcc1_ImmA10 = MyBase.Columns("c1_ImmA10")
            Me.dcc1_ImmAb = MyBase.Columns("c1_ImmAb")
            Me.dcc1_Altre = MyBase.Columns("c1_Altre")
            Me.dcc1_Comuni = MyBase.Columns("c1_Comuni")
            Me.dcc1_IncRim = MyBase.Columns("c1_IncRim")
            Me.dcc1_GG = MyBase.Columns("c1_GG")
            Me.dcc1_Ricavi = MyBase.Columns("c1_Ricavi")
            Me.dcc1_Prov = MyBase.Columns("c1_Prov")
            Me.dcc2_Beni = MyBase.Columns("c2_Beni")
            Me.dcc2_Imm = MyBase.Columns("c2_Imm")
            Me.dcc2_ImmA10 = MyBase.Columns("c2_ImmA10")
            Me.dcc2_ImmAb = MyBase.Columns("c2_ImmAb")
            Me.dcc2_Altre = MyBase.Columns("c2_Altre")
            Me.dcc2_Comuni = MyBase.Columns("c2_Comuni")
            Me.dcc2_IncRim = MyBase.Columns("c2_IncRim")
            Me.dcc2_GG = MyBase.Columns("c2_GG")
            Me.dcc2_Ricavi = MyBase.Columns("c2_Ricavi")
            Me.dcc2_Prov = MyBase.Columns("c2_Prov")
            Me.dcSoggOp = MyBase.Columns("SoggOp")
            Me.dcRicaviPresunti = MyBase.Columns("RicaviPresunti")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        ''' <summary>
        ''' Creates the columns in a fixed order, which becomes their ordinal order in the table.
        ''' String columns carry a MaxLength that DataRow assignment enforces. For example, a
        ''' seven-character string in DatVar, whose limit is 6, throws ArgumentException. The GG,
        ''' Calcolo and Provenienza columns are Int16, and the other numeric columns, except the two
        ''' Sys_ integers, are Int64.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The PK entry in ExtendedProperties is metadata only and DataColumn ignores it.
            ' Uniqueness comes solely from the constraint added at the end of this method.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 7
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            ' Calcolo and Provenienza have no default value, so a new row holds DBNull in them
            ' until they are set. What the getter returns for DBNull is decided by GetFieldShort.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvenienza)
            Me.dcDataInizio = New DataColumn("DataInizio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataInizio.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataInizio)
            Me.dcDataFine = New DataColumn("DataFine", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataFine.MaxLength = 8
            ' As with the other PK marks, this entry changes no DataColumn behaviour. DataFine is
            ' not among the columns of the unique constraint below.
            Me.dcDataFine.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcDataFine)
            ' The numeric columns have no default or null rule, so a fresh row leaves them DBNull,
            ' and only the typed getters decide what a caller sees for that.
            Me.dcc1_Beni = New DataColumn("c1_Beni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc1_Beni)
            Me.dcc1_Imm = New DataColumn("c1_Imm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc1_Imm)
            Me.dcc1_ImmA10 = New DataColumn("c1_ImmA10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc1_ImmA10)
            Me.dcc1_ImmAb = New DataColumn("c1_ImmAb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc1_ImmAb)
            Me.dcc1_Altre = New DataColumn("c1_Altre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc1_Altre)
            Me.dcc1_Comuni = New DataColumn("c1_Comuni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc1_Comuni)
            Me.dcc1_IncRim = New DataColumn("c1_IncRim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc1_IncRim)
            Me.dcc1_GG = New DataColumn("c1_GG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc1_GG)
            Me.dcc1_Ricavi = New DataColumn("c1_Ricavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc1_Ricavi)
            Me.dcc1_Prov = New DataColumn("c1_Prov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc1_Prov)
            Me.dcc2_Beni = New DataColumn("c2_Beni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc2_Beni)
            Me.dcc2_Imm = New DataColumn("c2_Imm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc2_Imm)
            Me.dcc2_ImmA10 = New DataColumn("c2_ImmA10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc2_ImmA10)
            Me.dcc2_ImmAb = New DataColumn("c2_ImmAb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc2_ImmAb)
            Me.dcc2_Altre = New DataColumn("c2_Altre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc2_Altre)
            Me.dcc2_Comuni = New DataColumn("c2_Comuni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc2_Comuni)
            Me.dcc2_IncRim = New DataColumn("c2_IncRim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc2_IncRim)
            Me.dcc2_GG = New DataColumn("c2_GG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc2_GG)
            Me.dcc2_Ricavi = New DataColumn("c2_Ricavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc2_Ricavi)
            Me.dcc2_Prov = New DataColumn("c2_Prov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcc2_Prov)
            Me.dcSoggOp = New DataColumn("SoggOp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSoggOp.MaxLength = 1
            MyBase.Columns.Add(Me.dcSoggOp)
            Me.dcRicaviPresunti = New DataColumn("RicaviPresunti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRicaviPresunti)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is filled automatically when NewRow runs. With seed 1 and step 1, the
            ' first new row of a fresh table gets 1 and the next gets 2. This is why AllowDBNull
            ' False never forces the caller to set it.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has neither a default nor auto-increment. A caller must set it before
            ' Add_IVA_163Row, or adding the row throws NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' Key columns in this exact order: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
            ' ChiaveMov, Sys_NumArc. FindByKey passes its arguments in the same order, so
            ' reordering this array changes which argument is compared with which column.
            Dim arrdcUkCols As DataColumn() = {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}
            ' isPrimaryKey True makes these five columns the table's PrimaryKey. That sets
            ' AllowDBNull False on each of them and enables Rows.Find. A second row with the same
            ' five values throws ConstraintException on Add, and a row with any of the five left
            ' null throws NoNullAllowedException.
            Me.Constraints.Add(New UniqueConstraint("UqcIVA_163", arrdcUkCols, True))

        End Sub
        ''' <summary>
        ''' Each column accessor returns its cached field, so it is Nothing until InitClass or
        ''' InitVars has run.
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
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        Public ReadOnly Property DataInizioColumn() As DataColumn
            Get
                Return Me.dcDataInizio
            End Get
        End Property
        Public ReadOnly Property DataFineColumn() As DataColumn
            Get
                Return Me.dcDataFine
            End Get
        End Property
        Public ReadOnly Property c1_BeniColumn() As DataColumn
            Get
                Return Me.dcc1_Beni
            End Get
        End Property
        Public ReadOnly Property c1_ImmColumn() As DataColumn
            Get
                Return Me.dcc1_Imm
            End Get
        End Property
        Public ReadOnly Property c1_ImmA10Column() As DataColumn
            Get
                Return Me.dcc1_ImmA10
            End Get
        End Property
        Public ReadOnly Property c1_ImmAbColumn() As DataColumn
            Get
                Return Me.dcc1_ImmAb
            End Get
        End Property
        Public ReadOnly Property c1_AltreColumn() As DataColumn
            Get
                Return Me.dcc1_Altre
            End Get
        End Property
        Public ReadOnly Property c1_ComuniColumn() As DataColumn
            Get
                Return Me.dcc1_Comuni
            End Get
        End Property
        Public ReadOnly Property c1_IncRimColumn() As DataColumn
            Get
                Return Me.dcc1_IncRim
            End Get
        End Property
        Public ReadOnly Property c1_GGColumn() As DataColumn
            Get
                Return Me.dcc1_GG
            End Get
        End Property
        Public ReadOnly Property c1_RicaviColumn() As DataColumn
            Get
                Return Me.dcc1_Ricavi
            End Get
        End Property
        Public ReadOnly Property c1_ProvColumn() As DataColumn
            Get
                Return Me.dcc1_Prov
            End Get
        End Property
        Public ReadOnly Property c2_BeniColumn() As DataColumn
            Get
                Return Me.dcc2_Beni
            End Get
        End Property
        Public ReadOnly Property c2_ImmColumn() As DataColumn
            Get
                Return Me.dcc2_Imm
            End Get
        End Property
        Public ReadOnly Property c2_ImmA10Column() As DataColumn
            Get
                Return Me.dcc2_ImmA10
            End Get
        End Property
        Public ReadOnly Property c2_ImmAbColumn() As DataColumn
            Get
                Return Me.dcc2_ImmAb
            End Get
        End Property
        Public ReadOnly Property c2_AltreColumn() As DataColumn
            Get
                Return Me.dcc2_Altre
            End Get
        End Property
        Public ReadOnly Property c2_ComuniColumn() As DataColumn
            Get
                Return Me.dcc2_Comuni
            End Get
        End Property
        Public ReadOnly Property c2_IncRimColumn() As DataColumn
            Get
                Return Me.dcc2_IncRim
            End Get
        End Property
        Public ReadOnly Property c2_GGColumn() As DataColumn
            Get
                Return Me.dcc2_GG
            End Get
        End Property
        Public ReadOnly Property c2_RicaviColumn() As DataColumn
            Get
                Return Me.dcc2_Ricavi
            End Get
        End Property
        Public ReadOnly Property c2_ProvColumn() As DataColumn
            Get
                Return Me.dcc2_Prov
            End Get
        End Property
        Public ReadOnly Property SoggOpColumn() As DataColumn
            Get
                Return Me.dcSoggOp
            End Get
        End Property
        Public ReadOnly Property RicaviPresuntiColumn() As DataColumn
            Get
                Return Me.dcRicaviPresunti
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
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
        ''' Rows.Count includes rows marked Deleted that have not been accepted yet, so it can
        ''' exceed the number of rows whose values can still be read.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Positional access into Rows in their current order. An index outside 0 to Count - 1
        ''' throws IndexOutOfRangeException. A Deleted row is still returned, but reading its
        ''' properties throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_163Row
            Get
                Return CType(Me.Rows(index), _IVA_163Row)
            End Get
        End Property
        ''' <summary>
        ''' MyBase.Clone produces a table of this type with the same columns and no rows. InitVars
        ''' then points the clone's column fields at the clone's own columns, not at this table's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_163DataTable = CType(MyBase.Clone, _IVA_163DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds a detached row through NewRowFromBuilder, with Sys_Identity already given
        ''' its next value. The row joins the table only through Add_IVA_163Row.
        ''' </summary>
        Public Function New_IVA_163Row() As _IVA_163Row
            Return CType(Me.NewRow, _IVA_163Row)
        End Function
        ''' <summary>
        ''' Rows.Remove deletes and accepts in one step, so the row disappears outright instead of
        ''' staying as a pending Deleted row for a later update.
        ''' </summary>
        Public Sub Remove_IVA_163Row(ByVal row As _IVA_163Row)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Adding checks the column rules. A null in any key column or in Sys_NumDic throws
        ''' NoNullAllowedException, a duplicate key throws ConstraintException, and a row built by
        ''' another table throws ArgumentException.
        ''' </summary>
        Public Sub Add_IVA_163Row(ByVal row As _IVA_163Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the raw DataRow objects, Deleted rows included. A caller that needs typed
        ''' members casts each item to _IVA_163Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Every row this table creates, whether through NewRow or while loading or merging data,
        ''' is built here. That is why the casts in Item and FindByKey succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_163Row(builder)
        End Function
        ''' <summary>
        ''' Tells DataTable which row type to use when it allocates row arrays, such as those
        ''' returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_163Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the key order set in InitClass. For example, FindByKey("A",
        ''' "B", "C", "D", "001") returns the row whose five key columns hold exactly those values,
        ''' or Nothing when no row does. String comparison follows the table's CaseSensitive
        ''' setting. A table rebuilt from a schema without the primary key makes Rows.Find throw
        ''' MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, _
                                  ByVal ChiavePadreCustom As System.String, _
                                  ByVal ChiaveCustom As System.String, _
                                  ByVal ChiaveMov As System.String, _
                                  ByVal Sys_NumArc As System.String) As _IVA_163Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, _
                                  ChiavePadreCustom, _
                                  ChiaveCustom, _
                                  ChiaveMov, _
                                  Sys_NumArc}), _IVA_163Row)
        End Function
    End Class
    ''' <summary>
    ''' Typed row. Each property reads or writes one column of its table through the DataRowBase
    ''' helpers, passing the cell value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_163Row
        Inherits Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Owning table, captured once at construction. The column fields reached through it are
        ''' those bound by the table's InitClass or InitVars.
        ''' </summary>
        Private dtIVA_163 As _IVA_163DataTable

        ''' <summary>
        ''' Reached only through the table's NewRowFromBuilder. The builder ties the row to that
        ''' table, so Me.Table is already set when the cast below runs.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_163 = CType(Me.Table, _IVA_163DataTable)
        End Sub
        ''' <summary>
        ''' All accessors follow one pattern. They pass the raw value ByRef to a helper, and Visual
        ''' Basic assigns it back to the column.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim d As DataColumn = Me.dtIVA_163.FLAGColumn
                ' On a row marked Deleted, this read throws DeletedRowInaccessibleException, so
                ' neither getter nor setter works after Delete.
                ' Even a read ends with an assignment to the column. It therefore raises the
                ' ColumnChanging and ColumnChanged events like a write does.
                Return Me.GetFieldString(Me.Item(d), Me.dtIVA_163.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim d As DataColumn = Me.dtIVA_163.FLAGColumn
                ' The stored result is whatever this call leaves in the cell argument. Only the
                ' assignment back after the call writes to the row.
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.FLAGColumn.ColumnName)
                ' That assignment applies MaxLength, AllowDBNull and the unique key. It can throw
                ' for a string that is too long or for a duplicate key on a row already in the
                ' table.
            End Set
        End Property
        ''' <summary>
        ''' Same path as FLAG. Only the column and its 6-character limit differ.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Dim d As DataColumn = Me.dtIVA_163.DatVarColumn
                Return Me.GetFieldString(Me.Item(d), Me.dtIVA_163.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim d As DataColumn = Me.dtIVA_163.DatVarColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.DatVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' OraVar holds at most 4 characters and FlagEdit at most 1.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Dim d As DataColumn = Me.dtIVA_163.OraVarColumn
                Return Me.GetFieldString(Me.Item(d), Me.dtIVA_163.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim d As DataColumn = Me.dtIVA_163.OraVarColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Dim d As DataColumn = Me.dtIVA_163.FlagEditColumn
                Return Me.GetFieldString(Me.Item(d), Me.dtIVA_163.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim d As DataColumn = Me.dtIVA_163.FlagEditColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiavePadreDic, the three key properties after it and Sys_NumArc make up the unique key.
        ''' Changing any of them on a row already in the table re-checks uniqueness. It also changes
        ''' the values FindByKey must be given to locate that row.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Dim d As DataColumn = Me.dtIVA_163.ChiavePadreDicColumn
                Return Me.GetFieldString(Me.Item(d), Me.dtIVA_163.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim d As DataColumn = Me.dtIVA_163.ChiavePadreDicColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Dim d As DataColumn = Me.dtIVA_163.ChiavePadreCustomColumn
                Return Me.GetFieldString(Me.Item(d), Me.dtIVA_163.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim d As DataColumn = Me.dtIVA_163.ChiavePadreCustomColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Dim d As DataColumn = Me.dtIVA_163.ChiaveCustomColumn
                Return Me.GetFieldString(Me.Item(d), Me.dtIVA_163.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim d As DataColumn = Me.dtIVA_163.ChiaveCustomColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Dim d As DataColumn = Me.dtIVA_163.ChiaveMovColumn
                Return Me.GetFieldString(Me.Item(d), Me.dtIVA_163.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim d As DataColumn = Me.dtIVA_163.ChiaveMovColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int16 columns are read through GetFieldShort rather than GetFieldlong and have no
        ''' overload taking bolNegative.
        ''' </summary>
        Public Property Calcolo() As Int16
            Get
                Dim d As DataColumn = Me.dtIVA_163.CalcoloColumn
                Return Me.GetFieldShort(Me.Item(d), Me.dtIVA_163.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Dim d As DataColumn = Me.dtIVA_163.CalcoloColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.CalcoloColumn.ColumnName)
            End Set
        End Property
        Public Property Provenienza() As Int16
            Get
                Dim d As DataColumn = Me.dtIVA_163.ProvenienzaColumn
                Return Me.GetFieldShort(Me.Item(d), Me.dtIVA_163.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The test is a substring search on the value's decimal text, which for an Int16
                ' accepts only 0, 1 and 2. For example, 1 gives "1", which is found, while 12
                ' gives "12" and -1 gives "-1", neither of which is found. A rejected value shows
                ' a modal message box and writes nothing: the setter returns normally and the cell
                ' keeps its previous value.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella IVA_163", Value.ToString))
                Else
                    Dim d As DataColumn = Me.dtIVA_163.ProvenienzaColumn
                    ' Only values that passed the check above reach the row. This is the one
                    ' setter in the class that filters its input before calling SetField.
                    Me.SetField(Me.Item(d), Value, Me.dtIVA_163.ProvenienzaColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' DataInizio and DataFine each hold up to 8 characters.
        ''' </summary>
        Public Property DataInizio() As String
            Get
                Dim d As DataColumn = Me.dtIVA_163.DataInizioColumn
                Return Me.GetFieldString(Me.Item(d), Me.dtIVA_163.DataInizioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim d As DataColumn = Me.dtIVA_163.DataInizioColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.DataInizioColumn.ColumnName)
            End Set
        End Property
        Public Property DataFine() As String
            Get
                Dim d As DataColumn = Me.dtIVA_163.DataFineColumn
                Return Me.GetFieldString(Me.Item(d), Me.dtIVA_163.DataFineColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim d As DataColumn = Me.dtIVA_163.DataFineColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.DataFineColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Amount getters pass False to GetFieldlong. The overload that takes bolNegative differs
        ''' only in forwarding the caller's flag.
        ''' </summary>
        Public Property c1_Beni() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_BeniColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c1_BeniColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c1_BeniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A ReadOnly overload with the same name. Visual Basic resolves c1_Beni with no argument
        ''' to the read-write property above and c1_Beni(flag) to this one, so this form cannot be
        ''' assigned.
        ''' </summary>
        Public ReadOnly Property c1_Beni(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_BeniColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property c1_Imm() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_ImmColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c1_ImmColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c1_ImmColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c1_Imm(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_ImmColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property c1_ImmA10() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_ImmA10Column
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c1_ImmA10Column
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c1_ImmA10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c1_ImmA10(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_ImmA10Column
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property c1_ImmAb() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_ImmAbColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c1_ImmAbColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c1_ImmAbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c1_ImmAb(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_ImmAbColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property c1_Altre() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_AltreColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c1_AltreColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c1_AltreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c1_Altre(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_AltreColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property c1_Comuni() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_ComuniColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c1_ComuniColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c1_ComuniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c1_Comuni(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_ComuniColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property c1_IncRim() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_IncRimColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c1_IncRimColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c1_IncRimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c1_IncRim(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_IncRimColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' c1_GG, like c2_GG, is Int16 and so has no bolNegative form.
        ''' </summary>
        Public Property c1_GG() As Int16
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_GGColumn
                Return Me.GetFieldShort(Me.Item(d), Me.dtIVA_163.c1_GGColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Dim d As DataColumn = Me.dtIVA_163.c1_GGColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c1_GGColumn.ColumnName)
            End Set
        End Property
        Public Property c1_Ricavi() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_RicaviColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c1_RicaviColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c1_RicaviColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c1_Ricavi(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_RicaviColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property c1_Prov() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_ProvColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c1_ProvColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c1_ProvColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c1_Prov(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c1_ProvColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c1_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The c2_ properties repeat the c1_ set column for column, each bound to the matching c2_
        ''' column.
        ''' </summary>
        Public Property c2_Beni() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_BeniColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c2_BeniColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c2_BeniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c2_Beni(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_BeniColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property c2_Imm() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_ImmColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c2_ImmColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c2_ImmColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c2_Imm(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_ImmColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property c2_ImmA10() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_ImmA10Column
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c2_ImmA10Column
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c2_ImmA10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c2_ImmA10(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_ImmA10Column
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property c2_ImmAb() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_ImmAbColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c2_ImmAbColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c2_ImmAbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c2_ImmAb(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_ImmAbColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property c2_Altre() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_AltreColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c2_AltreColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c2_AltreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c2_Altre(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_AltreColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property c2_Comuni() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_ComuniColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c2_ComuniColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c2_ComuniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c2_Comuni(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_ComuniColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property c2_IncRim() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_IncRimColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c2_IncRimColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c2_IncRimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c2_IncRim(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_IncRimColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int16 like c1_GG, with the same read and write path.
        ''' </summary>
        Public Property c2_GG() As Int16
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_GGColumn
                Return Me.GetFieldShort(Me.Item(d), Me.dtIVA_163.c2_GGColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Dim d As DataColumn = Me.dtIVA_163.c2_GGColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c2_GGColumn.ColumnName)
            End Set
        End Property
        Public Property c2_Ricavi() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_RicaviColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c2_RicaviColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c2_RicaviColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c2_Ricavi(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_RicaviColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property c2_Prov() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_ProvColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.c2_ProvColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.c2_ProvColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property c2_Prov(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.c2_ProvColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.c2_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' SoggOp holds one character.
        ''' </summary>
        Public Property SoggOp() As String
            Get
                Dim d As DataColumn = Me.dtIVA_163.SoggOpColumn
                Return Me.GetFieldString(Me.Item(d), Me.dtIVA_163.SoggOpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim d As DataColumn = Me.dtIVA_163.SoggOpColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.SoggOpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' RicaviPresunti follows the same amount pattern as the c1_ and c2_ columns, including the
        ''' bolNegative overload.
        ''' </summary>
        Public Property RicaviPresunti() As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.RicaviPresuntiColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.RicaviPresuntiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim d As DataColumn = Me.dtIVA_163.RicaviPresuntiColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.RicaviPresuntiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicaviPresunti(ByVal bolNegative As Boolean) As Int64
            Get
                Dim d As DataColumn = Me.dtIVA_163.RicaviPresuntiColumn
                Return Me.GetFieldlong(Me.Item(d), Me.dtIVA_163.RicaviPresuntiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumArc is the fifth key column and holds up to 3 characters. It is also the last
        ''' argument of FindByKey.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Dim d As DataColumn = Me.dtIVA_163.Sys_NumArcColumn
                Return Me.GetFieldString(Me.Item(d), Me.dtIVA_163.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim d As DataColumn = Me.dtIVA_163.Sys_NumArcColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity is normally filled by auto-increment when the row is created, and writing
        ''' it replaces that value. It is outside the unique key, so nothing in this schema stops
        ''' two rows from holding the same number.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim d As DataColumn = Me.dtIVA_163.Sys_IdentityColumn
                Return Me.GetFieldInt(Me.Item(d), Me.dtIVA_163.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim d As DataColumn = Me.dtIVA_163.Sys_IdentityColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumDic rejects nulls and has no default, so this setter must run before the row is
        ''' added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Dim d As DataColumn = Me.dtIVA_163.Sys_NumDicColumn
                Return Me.GetFieldInt(Me.Item(d), Me.dtIVA_163.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim d As DataColumn = Me.dtIVA_163.Sys_NumDicColumn
                Me.SetField(Me.Item(d), Value, Me.dtIVA_163.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
