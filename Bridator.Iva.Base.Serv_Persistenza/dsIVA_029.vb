' Defines a typed ADO.NET data set that holds one table, IVA_029, with a strongly typed table
' class and a typed row class nested inside it. The outer set builds the table or rebuilds it and
' keeps a cached reference to it. The table class creates the columns, keeps one field per column,
' declares a three-column primary key and hands out typed rows. The row class reads and writes
' each cell through base-class helper methods, passing the cell's current value and the column
' name. After anything that replaces the table or its columns, such as deserialization or cloning,
' InitVars must run so that the cached fields point at the live objects.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
''' Serializable lets runtime serialization handle the set, which rebuilds it through the protected
''' constructor that takes SerializationInfo. DebuggerStepThrough makes the debugger step over its
''' members.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
  Public Class dsIVA_029
        Inherits DataSetBase
        ''' <summary>
        ''' Cached typed reference to the IVA_029 table. InitClass sets it when the set is built
        ''' from scratch, and InitVars sets it after deserialization or cloning. It is Nothing
        ''' whenever the set holds no table with that name.
        ''' </summary>
        Private dtIVA_029 As _IVA_029DataTable

        ''' <summary>
        ''' Builds an empty set whose table, columns and key are ready for use. No rows are created.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' InitClass runs after the base constructor, so the table, its columns and its key
            ' exist before the object is returned. InitVars is not needed here because InitClass
            ' assigns the cached field itself.
            InitClass()
        End Sub

        ''' <summary>
        ''' Deserialization constructor. VB implicitly runs the base parameterless constructor
        ''' first, so no table exists yet. When the stream carries a non-null XmlSchema entry, that
        ''' schema is loaded into a scratch DataSet and its structure is copied in; otherwise
        ''' InitClass builds the standard table. In both cases GetSerializationData reads the stored
        ''' rows last, so the structure must already be in place before that call.
        ''' </summary>
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' SerializationInfo.GetValue throws if no entry named XmlSchema exists. Only an entry
            ' that is present but null reaches the Else branch.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
            If (Not (strschema) Is Nothing) Then
                Dim ds As DataSet = New DataSet()
                ' Parsing only the schema gives the scratch set its tables, columns and
                ' constraints, with no rows.
                ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strschema)))
                ' Only a table named exactly IVA_029 gets the typed wrapper. It is created through
                ' the constructor that copies just the name and the base settings, so at this
                ' point it has no columns.
                If (Not (ds.Tables("IVA_029")) Is Nothing) Then
                    Me.Tables.Add(New _IVA_029DataTable(ds.Tables("IVA_029")))
                End If
                ' Copying the name and the constraint flag from the schema keeps the rebuilt set
                ' matched to the one that was serialized, rather than to the defaults that
                ' InitClass would set.
                Me.DataSetName = ds.DataSetName
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with MissingSchemaAction.Add fills the still-empty typed table with the
                ' schema's columns and constraints. Any other tables in the schema are added as
                ' plain DataTable objects. The scratch set has no rows, so only structure is
                ' merged.
                Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
                ' Columns exist only after the merge, so InitVars can bind the cached fields by
                ' name at this point. Before the merge every lookup would have returned Nothing.
                Me.InitVars()
            Else
                ' A null schema entry falls back to the standard structure, and the row data is
                ' then read into it.
                Me.InitClass()
            End If
            ' DataSet.GetSerializationData reads the serialized row data into whichever structure
            ' was built above.
            Me.GetSerializationData(info, context)
        End Sub

        ''' <summary>
        ''' Rebinds the cached table field by name and then lets the table rebind its own column
        ''' fields. If the set has no table called IVA_029, the field becomes Nothing and the
        ''' _IVA_029 property then returns Nothing. The CType throws if a table with that name
        ''' exists but is a plain DataTable rather than the typed class.
        ''' </summary>
        Friend Sub InitVars()
            Me.dtIVA_029 = CType(Tables("IVA_029"), _IVA_029DataTable)
            ' The table-level InitVars runs only when a typed table was found. Calling it through
            ' a Nothing field would raise NullReferenceException.
            If (Not (Me.dtIVA_029) Is Nothing) Then
                Me.dtIVA_029.InitVars()
            End If
        End Sub
        ''' <summary>
        ''' Builds the structure from scratch. It names the set and turns constraint checking on, so
        ''' the table's primary key and non-null rules are enforced when rows are added or edited.
        ''' It then creates the typed table and registers it.
        ''' </summary>
        Private Sub InitClass()
            Me.DataSetName = "dsIVA_029"
            Me.EnforceConstraints = True
            ' The typed table's parameterless constructor runs its own InitClass, so the columns
            ' and the primary key exist before the table joins the set.
            Me.dtIVA_029 = New _IVA_029DataTable()
            Me.Tables.Add(Me.dtIVA_029)
        End Sub

        ''' <summary>
        ''' Returning False for both hooks keeps design-time serialization from writing out the
        ''' Tables and Relations collections. The constructors recreate the table themselves.
        ''' </summary>
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return False
        End Function

        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return False
        End Function

''' <summary>
''' Scans the tables in collection order and returns the first one whose runtime type equals objtype
''' exactly; a table of a derived type does not match. It returns Nothing when nothing matches, or
''' when objtype is Nothing, because Type.Equals(Nothing) is False. The match is converted to
''' DataTableBase implicitly, which Option Strict Off allows, so the conversion fails at runtime if
''' the matched table is not a DataTableBase. Example: GetType(_IVA_029DataTable) returns the table
''' that InitClass built.
''' </summary>
Public Function GetTabellaByType(objtype As Type) As DataTableBase
  For Each tb As DataTable In Me.Tables
    If (tb.GetType.Equals(objtype)) Then
      Return tb
    End If
  Next
  Return Nothing

End Function

        ''' <summary>
        ''' Typed access to the cached table. It returns Nothing when InitVars found no table with
        ''' that name.
        ''' </summary>
        Public ReadOnly Property [_IVA_029]() As _IVA_029DataTable
            Get
                Return Me.dtIVA_029
            End Get
        End Property

        ''' <summary>
        ''' The base clone copies structure without rows into a new instance of this class. InitVars
        ''' is then called on the clone so that its cached table field and column fields refer to
        ''' the clone's own objects, not to stale or missing ones.
        ''' </summary>
        Public Overrides Function Clone() As DataSet
            Dim cln As dsIVA_029 = CType(MyBase.Clone, dsIVA_029)
            cln.InitVars()
            Return cln
        End Function

  ''' <summary>
  ''' Typed wrapper for the IVA_029 table. It keeps one DataColumn field per column so that row
  ''' properties can index cells by column object instead of by name, and it enumerates its rows
  ''' through IEnumerable.
  ''' </summary>
  <DebuggerStepThrough()> _
      Public Class _IVA_029DataTable
            Inherits DataTableBase
            Implements System.Collections.IEnumerable

            ''' <summary>
            ''' Column fields are filled by InitClass when the columns are created, or by InitVars
            ''' when the columns already exist. Every typed row property goes through these fields,
            ''' so a field left Nothing breaks the matching row property.
            ''' </summary>
            Private dcFLAG As DataColumn
            Private dcDatVar As DataColumn
            Private dcOraVar As DataColumn
            Private dcFlagEdit As DataColumn
            Private dcChiavePadre As DataColumn
            Private dcChiaveCustom As DataColumn
            Private dcCalcolo As DataColumn
            ''' <summary>
            ''' The numbered groups hold Long values in pairs, c1 and c2. Groups V4, V8, V12 and V16
            ''' also have a one-character string column, c3, created right after the pair.
            ''' </summary>
            Private dcV1c1 As DataColumn
            Private dcV1c2 As DataColumn
            Private dcV2c1 As DataColumn
            Private dcV2c2 As DataColumn
            Private dcV3c1 As DataColumn
            Private dcV3c2 As DataColumn
            Private dcV4c1 As DataColumn
            Private dcV4c2 As DataColumn
            Private dcV4c3 As DataColumn
            Private dcV5c1 As DataColumn
            Private dcV5c2 As DataColumn
            Private dcV6c1 As DataColumn
            Private dcV6c2 As DataColumn
            Private dcV7c1 As DataColumn
            Private dcV7c2 As DataColumn
            Private dcV8c1 As DataColumn
            Private dcV8c2 As DataColumn
            Private dcV8c3 As DataColumn
            Private dcV9c1 As DataColumn
            Private dcV9c2 As DataColumn
            Private dcV10c1 As DataColumn
            Private dcV10c2 As DataColumn
            Private dcV11c1 As DataColumn
            Private dcV11c2 As DataColumn
            Private dcV12c1 As DataColumn
            Private dcV12c2 As DataColumn
            Private dcV12c3 As DataColumn
            Private dcV13c1 As DataColumn
            Private dcV13c2 As DataColumn
            Private dcV14c1 As DataColumn
            Private dcV14c2 As DataColumn
            Private dcV15c1 As DataColumn
            Private dcV15c2 As DataColumn
            Private dcV16c1 As DataColumn
            Private dcV16c2 As DataColumn
            Private dcV16c3 As DataColumn
            Private dcV17 As DataColumn
            Private dcMetodo As DataColumn
            Private dcZ1 As DataColumn
            Private dcZ2 As DataColumn
            ''' <summary>
            ''' Two one-character string columns come next, followed by four Decimal columns instead
            ''' of Long.
            ''' </summary>
            Private dcIntDati As DataColumn
            Private dcVVImpZero As DataColumn
            Private dcOtt_TotDebCred As DataColumn
            Private dcNov_TotDebCred As DataColumn
            Private dcDic_TotDebCred As DataColumn
            Private dcIV_TotDebCred As DataColumn
            ''' <summary>
            ''' Housekeeping columns. Sys_NumArc is the third key column, Sys_Identity is
            ''' auto-numbered, and Sys_NumDic must always be set.
            ''' </summary>
            Private dcSys_NumArc As DataColumn
            Private dcSys_Identity As DataColumn
            Private dcSys_NumDic As DataColumn

            ''' <summary>
            ''' Used when a set is built from scratch. It creates the columns and the key, then
            ''' stores a fixed database name, year, schema, update order and program namespace in
            ''' base-class properties.
            ''' </summary>
            Friend Sub New()
                MyBase.New("IVA_029")
                ' InitClass runs before the base settings are stored, so creating the columns does
                ' not depend on them.
                Me.InitClass()
      MyBase.NomeDatabase = "BNSTUDIO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
        MyBase.OrdineAggiornamento = 0
        MyBase.ProgramNs = "Iva"

End Sub
            ''' <summary>
            ''' In this file it is called only on the deserialization path. It takes just the name
            ''' of the given table and creates no columns, relying on the later Merge to supply them
            ''' and on InitVars to bind the fields. It stores the same base settings as the
            ''' parameterless constructor, so both paths agree.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New(table.TableName)
                MyBase.NomeDatabase = "BNSTUDIO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
        MyBase.OrdineAggiornamento = 0
        MyBase.ProgramNs = "Iva"
    End Sub

            ''' <summary>
            ''' Looks up each column by name. DataColumnCollection's string indexer returns Nothing
            ''' for a missing name, so a schema that lacks a column leaves that field Nothing
            ''' instead of failing here. The failure shows up later, in the matching row property.
            ''' </summary>
            Friend Sub InitVars()
                Me.dcFLAG = MyBase.Columns("FLAG")
                Me.dcDatVar = MyBase.Columns("DatVar")
                Me.dcOraVar = MyBase.Columns("OraVar")
                Me.dcFlagEdit = MyBase.Columns("FlagEdit")
                Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
                Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
                Me.dcCalcolo = MyBase.Columns("Calcolo")
                Me.dcV1c1 = MyBase.Columns("V1c1")
                Me.dcV1c2 = MyBase.Columns("V1c2")
                Me.dcV2c1 = MyBase.Columns("V2c1")
                Me.dcV2c2 = MyBase.Columns("V2c2")
                Me.dcV3c1 = MyBase.Columns("V3c1")
                Me.dcV3c2 = MyBase.Columns("V3c2")
                Me.dcV4c1 = MyBase.Columns("V4c1")
                Me.dcV4c2 = MyBase.Columns("V4c2")
                Me.dcV4c3 = MyBase.Columns("V4c3")
                Me.dcV5c1 = MyBase.Columns("V5c1")
                Me.dcV5c2 = MyBase.Columns("V5c2")
                Me.dcV6c1 = MyBase.Columns("V6c1")
                Me.dcV6c2 = MyBase.Columns("V6c2")
                Me.dcV7c1 = MyBase.Columns("V7c1")
                Me.dcV7c2 = MyBase.Columns("V7c2")
                Me.dcV8c1 = MyBase.Columns("V8c1")
                Me.dcV8c2 = MyBase.Columns("V8c2")
                Me.dcV8c3 = MyBase.Columns("V8c3")
                Me.dcV9c1 = MyBase.Columns("V9c1")
                Me.dcV9c2 = MyBase.Columns("V9c2")
                Me.dcV10c1 = MyBase.Columns("V10c1")
                Me.dcV10c2 = MyBase.Columns("V10c2")
                Me.dcV11c1 = MyBase.Columns("V11c1")
                Me.dcV11c2 = MyBase.Columns("V11c2")
                Me.dcV12c1 = MyBase.Columns("V12c1")
                Me.dcV12c2 = MyBase.Columns("V12c2")
                Me.dcV12c3 = MyBase.Columns("V12c3")
                Me.dcV13c1 = MyBase.Columns("V13c1")
                Me.dcV13c2 = MyBase.Columns("V13c2")
                Me.dcV14c1 = MyBase.Columns("V14c1")
                Me.dcV14c2 = MyBase.Columns("V14c2")
                Me.dcV15c1 = MyBase.Columns("V15c1")
                Me.dcV15c2 = MyBase.Columns("V15c2")
                Me.dcV16c1 = MyBase.Columns("V16c1")
                Me.dcV16c2 = MyBase.Columns("V16c2")
                Me.dcV16c3 = MyBase.Columns("V16c3")
                Me.dcV17 = MyBase.Columns("V17")
                Me.dcMetodo = MyBase.Columns("Metodo")
                Me.dcZ1 = MyBase.Columns("Z1")
                Me.dcZ2 = MyBase.Columns("Z2")
                Me.dcIntDati = MyBase.Columns("IntDati")
                Me.dcVVImpZero = MyBase.Columns("VVImpZero")
                Me.dcOtt_TotDebCred = MyBase.Columns("Ott_TotDebCred")
                Me.dcNov_TotDebCred = MyBase.Columns("Nov_TotDebCred")
                Me.dcDic_TotDebCred = MyBase.Columns("Dic_TotDebCred")
                Me.dcIV_TotDebCred = MyBase.Columns("IV_TotDebCred")
                Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
                Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
                Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
            End Sub
            ''' <summary>
            ''' Creates all columns in a fixed order, which becomes the table's ordinal order.
            ''' String columns get a MaxLength, and assigning a longer string to a cell throws
            ''' ArgumentException; for example, DatVar allows 6 characters, so a 7-character value
            ''' is rejected. Numeric columns are limited only by their .NET type: Short for Calcolo
            ''' and Metodo, Long for the V and Z columns, Decimal for the four totals and Integer
            ''' for the two system counters.
            ''' </summary>
            Private Sub InitClass()
                Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
                ' FLAG and FlagEdit hold one character each, and DatVar and OraVar hold six and
                ' four.
                Me.dcFLAG.MaxLength = 1
                MyBase.Columns.Add(Me.dcFLAG)
                Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.dcDatVar.MaxLength = 6
                MyBase.Columns.Add(Me.dcDatVar)
                Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.dcOraVar.MaxLength = 4
                MyBase.Columns.Add(Me.dcOraVar)
                Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.dcFlagEdit.MaxLength = 1
                MyBase.Columns.Add(Me.dcFlagEdit)
                Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.dcChiavePadre.MaxLength = 4
                ' The PK extended property is set only on ChiavePadre and ChiaveCustom. It is
                ' metadata for code that reads ExtendedProperties and does not constrain values
                ' itself. The in-memory key set at the end of InitClass also includes Sys_NumArc.
                Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
                MyBase.Columns.Add(Me.dcChiavePadre)
                Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
                ' ChiaveCustom allows up to seven characters and ChiavePadre four. A longer key
                ' value is rejected when it is assigned to the cell, before any key check runs.
                Me.dcChiaveCustom.MaxLength = 7
                Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
                MyBase.Columns.Add(Me.dcChiaveCustom)
                ' Calcolo is stored as Short, so it cannot hold values outside -32768 to 32767.
                Me.dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcCalcolo)
                Me.dcV1c1 = New DataColumn("V1c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV1c1)
                Me.dcV1c2 = New DataColumn("V1c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV1c2)
                Me.dcV2c1 = New DataColumn("V2c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV2c1)
                Me.dcV2c2 = New DataColumn("V2c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV2c2)
                Me.dcV3c1 = New DataColumn("V3c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV3c1)
                Me.dcV3c2 = New DataColumn("V3c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV3c2)
                Me.dcV4c1 = New DataColumn("V4c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV4c1)
                Me.dcV4c2 = New DataColumn("V4c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV4c2)
                ' One-character string column after the V4 pair. The same pattern repeats for V8,
                ' V12 and V16.
                Me.dcV4c3 = New DataColumn("V4c3", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.dcV4c3.MaxLength = 1
                MyBase.Columns.Add(Me.dcV4c3)
                Me.dcV5c1 = New DataColumn("V5c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV5c1)
                Me.dcV5c2 = New DataColumn("V5c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV5c2)
                Me.dcV6c1 = New DataColumn("V6c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV6c1)
                Me.dcV6c2 = New DataColumn("V6c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV6c2)
                Me.dcV7c1 = New DataColumn("V7c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV7c1)
                Me.dcV7c2 = New DataColumn("V7c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV7c2)
                Me.dcV8c1 = New DataColumn("V8c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV8c1)
                Me.dcV8c2 = New DataColumn("V8c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV8c2)
                Me.dcV8c3 = New DataColumn("V8c3", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.dcV8c3.MaxLength = 1
                MyBase.Columns.Add(Me.dcV8c3)
                Me.dcV9c1 = New DataColumn("V9c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV9c1)
                Me.dcV9c2 = New DataColumn("V9c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV9c2)
                Me.dcV10c1 = New DataColumn("V10c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV10c1)
                Me.dcV10c2 = New DataColumn("V10c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV10c2)
                Me.dcV11c1 = New DataColumn("V11c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV11c1)
                Me.dcV11c2 = New DataColumn("V11c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV11c2)
                Me.dcV12c1 = New DataColumn("V12c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV12c1)
                Me.dcV12c2 = New DataColumn("V12c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV12c2)
                Me.dcV12c3 = New DataColumn("V12c3", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.dcV12c3.MaxLength = 1
                MyBase.Columns.Add(Me.dcV12c3)
                Me.dcV13c1 = New DataColumn("V13c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV13c1)
                Me.dcV13c2 = New DataColumn("V13c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV13c2)
                Me.dcV14c1 = New DataColumn("V14c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV14c1)
                Me.dcV14c2 = New DataColumn("V14c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV14c2)
                Me.dcV15c1 = New DataColumn("V15c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV15c1)
                Me.dcV15c2 = New DataColumn("V15c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV15c2)
                Me.dcV16c1 = New DataColumn("V16c1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV16c1)
                Me.dcV16c2 = New DataColumn("V16c2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV16c2)
                Me.dcV16c3 = New DataColumn("V16c3", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.dcV16c3.MaxLength = 1
                MyBase.Columns.Add(Me.dcV16c3)
                ' V17 stands alone, with no c2 or c3 partner.
                Me.dcV17 = New DataColumn("V17", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcV17)
                ' Metodo is a Short like Calcolo. The allowed values are checked in the row
                ' setter, not by the column.
                Me.dcMetodo = New DataColumn("Metodo", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcMetodo)
                Me.dcZ1 = New DataColumn("Z1", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcZ1)
                Me.dcZ2 = New DataColumn("Z2", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcZ2)
                Me.dcIntDati = New DataColumn("IntDati", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.dcIntDati.MaxLength = 1
                MyBase.Columns.Add(Me.dcIntDati)
                Me.dcVVImpZero = New DataColumn("VVImpZero", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.dcVVImpZero.MaxLength = 1
                MyBase.Columns.Add(Me.dcVVImpZero)
                Me.dcOtt_TotDebCred = New DataColumn("Ott_TotDebCred", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcOtt_TotDebCred)
                Me.dcNov_TotDebCred = New DataColumn("Nov_TotDebCred", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcNov_TotDebCred)
                Me.dcDic_TotDebCred = New DataColumn("Dic_TotDebCred", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcDic_TotDebCred)
                Me.dcIV_TotDebCred = New DataColumn("IV_TotDebCred", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.dcIV_TotDebCred)
                Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.dcSys_NumArc.MaxLength = 3
                MyBase.Columns.Add(Me.dcSys_NumArc)
                ' Auto-numbered with seed 1 and step 1: the first new row gets 1, the next gets 2,
                ' and so on. It is not part of the key, so the uniqueness of rows rests on the
                ' three key columns alone.
                Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' Being non-nullable causes no trouble on new rows, because auto-increment fills
                ' the value when the row is created.
                Me.dcSys_Identity.AllowDBNull = False
                Me.dcSys_Identity.AutoIncrement = True
                Me.dcSys_Identity.AutoIncrementSeed = 1
                Me.dcSys_Identity.AutoIncrementStep = 1
                MyBase.Columns.Add(Me.dcSys_Identity)
                ' This column is not nullable and has no default value. A row added without
                ' setting Sys_NumDic is rejected with NoNullAllowedException.
                Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
                Me.dcSys_NumDic.AllowDBNull = False
                MyBase.Columns.Add(Me.dcSys_NumDic)
                ' The True argument makes this unique constraint the table's primary key, which
                ' also makes its three columns non-nullable. Uniqueness applies to the
                ' combination: rows ("A","B","001") and ("A","B","002") can coexist, but adding a
                ' second ("A","B","001") throws ConstraintException while EnforceConstraints is
                ' on. FindByKey depends on this key and on its column order.
                Me.Constraints.Add(New UniqueConstraint("UqcIVA_029", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
            End Sub

            ''' <summary>
            ''' Read-only column accessors used by the row class for every cell. They return
            ''' whatever InitClass or InitVars stored, which can be Nothing after a schema that
            ''' lacked the column.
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
            ''' ChiavePadre, ChiaveCustom and Sys_NumArc, in that order, make up the primary key.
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

            Public ReadOnly Property V1c1Column() As DataColumn
                Get
                    Return Me.dcV1c1
                End Get
            End Property

            Public ReadOnly Property V1c2Column() As DataColumn
                Get
                    Return Me.dcV1c2
                End Get
            End Property

            Public ReadOnly Property V2c1Column() As DataColumn
                Get
                    Return Me.dcV2c1
                End Get
            End Property

            Public ReadOnly Property V2c2Column() As DataColumn
                Get
                    Return Me.dcV2c2
                End Get
            End Property

            Public ReadOnly Property V3c1Column() As DataColumn
                Get
                    Return Me.dcV3c1
                End Get
            End Property

            Public ReadOnly Property V3c2Column() As DataColumn
                Get
                    Return Me.dcV3c2
                End Get
            End Property

            Public ReadOnly Property V4c1Column() As DataColumn
                Get
                    Return Me.dcV4c1
                End Get
            End Property

            Public ReadOnly Property V4c2Column() As DataColumn
                Get
                    Return Me.dcV4c2
                End Get
            End Property

            Public ReadOnly Property V4c3Column() As DataColumn
                Get
                    Return Me.dcV4c3
                End Get
            End Property

            Public ReadOnly Property V5c1Column() As DataColumn
                Get
                    Return Me.dcV5c1
                End Get
            End Property

            Public ReadOnly Property V5c2Column() As DataColumn
                Get
                    Return Me.dcV5c2
                End Get
            End Property

            Public ReadOnly Property V6c1Column() As DataColumn
                Get
                    Return Me.dcV6c1
                End Get
            End Property

            Public ReadOnly Property V6c2Column() As DataColumn
                Get
                    Return Me.dcV6c2
                End Get
            End Property

            Public ReadOnly Property V7c1Column() As DataColumn
                Get
                    Return Me.dcV7c1
                End Get
            End Property

            Public ReadOnly Property V7c2Column() As DataColumn
                Get
                    Return Me.dcV7c2
                End Get
            End Property

            Public ReadOnly Property V8c1Column() As DataColumn
                Get
                    Return Me.dcV8c1
                End Get
            End Property

            Public ReadOnly Property V8c2Column() As DataColumn
                Get
                    Return Me.dcV8c2
                End Get
            End Property

            Public ReadOnly Property V8c3Column() As DataColumn
                Get
                    Return Me.dcV8c3
                End Get
            End Property

            Public ReadOnly Property V9c1Column() As DataColumn
                Get
                    Return Me.dcV9c1
                End Get
            End Property

            Public ReadOnly Property V9c2Column() As DataColumn
                Get
                    Return Me.dcV9c2
                End Get
            End Property

            Public ReadOnly Property V10c1Column() As DataColumn
                Get
                    Return Me.dcV10c1
                End Get
            End Property

            Public ReadOnly Property V10c2Column() As DataColumn
                Get
                    Return Me.dcV10c2
                End Get
            End Property

            Public ReadOnly Property V11c1Column() As DataColumn
                Get
                    Return Me.dcV11c1
                End Get
            End Property

            Public ReadOnly Property V11c2Column() As DataColumn
                Get
                    Return Me.dcV11c2
                End Get
            End Property

            Public ReadOnly Property V12c1Column() As DataColumn
                Get
                    Return Me.dcV12c1
                End Get
            End Property

            Public ReadOnly Property V12c2Column() As DataColumn
                Get
                    Return Me.dcV12c2
                End Get
            End Property

            Public ReadOnly Property V12c3Column() As DataColumn
                Get
                    Return Me.dcV12c3
                End Get
            End Property

            Public ReadOnly Property V13c1Column() As DataColumn
                Get
                    Return Me.dcV13c1
                End Get
            End Property

            Public ReadOnly Property V13c2Column() As DataColumn
                Get
                    Return Me.dcV13c2
                End Get
            End Property

            Public ReadOnly Property V14c1Column() As DataColumn
                Get
                    Return Me.dcV14c1
                End Get
            End Property

            Public ReadOnly Property V14c2Column() As DataColumn
                Get
                    Return Me.dcV14c2
                End Get
            End Property

            Public ReadOnly Property V15c1Column() As DataColumn
                Get
                    Return Me.dcV15c1
                End Get
            End Property

            Public ReadOnly Property V15c2Column() As DataColumn
                Get
                    Return Me.dcV15c2
                End Get
            End Property

            Public ReadOnly Property V16c1Column() As DataColumn
                Get
                    Return Me.dcV16c1
                End Get
            End Property

            Public ReadOnly Property V16c2Column() As DataColumn
                Get
                    Return Me.dcV16c2
                End Get
            End Property

            Public ReadOnly Property V16c3Column() As DataColumn
                Get
                    Return Me.dcV16c3
                End Get
            End Property

            Public ReadOnly Property V17Column() As DataColumn
                Get
                    Return Me.dcV17
                End Get
            End Property

            Public ReadOnly Property MetodoColumn() As DataColumn
                Get
                    Return Me.dcMetodo
                End Get
            End Property

            Public ReadOnly Property Z1Column() As DataColumn
                Get
                    Return Me.dcZ1
                End Get
            End Property

            Public ReadOnly Property Z2Column() As DataColumn
                Get
                    Return Me.dcZ2
                End Get
            End Property

            Public ReadOnly Property IntDatiColumn() As DataColumn
                Get
                    Return Me.dcIntDati
                End Get
            End Property

            Public ReadOnly Property VVImpZeroColumn() As DataColumn
                Get
                    Return Me.dcVVImpZero
                End Get
            End Property

            Public ReadOnly Property Ott_TotDebCredColumn() As DataColumn
                Get
                    Return Me.dcOtt_TotDebCred
                End Get
            End Property

            Public ReadOnly Property Nov_TotDebCredColumn() As DataColumn
                Get
                    Return Me.dcNov_TotDebCred
                End Get
            End Property

            Public ReadOnly Property Dic_TotDebCredColumn() As DataColumn
                Get
                    Return Me.dcDic_TotDebCred
                End Get
            End Property

            Public ReadOnly Property IV_TotDebCredColumn() As DataColumn
                Get
                    Return Me.dcIV_TotDebCred
                End Get
            End Property

            ''' <summary>
            ''' Sys_NumArc is the third key column, after ChiavePadre and ChiaveCustom.
            ''' </summary>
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
            ''' Counts every row in the collection, including rows marked Deleted whose deletion has
            ''' not yet been accepted.
            ''' </summary>
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' Casts the row at the given position. The cast succeeds because NewRowFromBuilder
            ''' makes each row of this table an _IVA_029Row. An index outside 0 to Count-1 throws
            ''' IndexOutOfRangeException.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_029Row
                Get
                    Return CType(Rows(index), _IVA_029Row)
                End Get
            End Property

            ''' <summary>
            ''' Clone copies structure only. InitVars rebinds the clone's column fields to the
            ''' clone's own columns, so the clone's rows do not read through this table's column
            ''' objects.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As _IVA_029DataTable = CType(MyBase.Clone(), _IVA_029DataTable)
                cln.InitVars()
                Return cln
            End Function

            ''' <summary>
            ''' Creates a detached typed row with default values, and Sys_Identity already receives
            ''' its next number at this point. The row is not in the table until Add_IVA_029Row is
            ''' called, and the key columns and Sys_NumDic must be set before that.
            ''' </summary>
            Public Function New_IVA_029Row() As _IVA_029Row
                Return CType(NewRow(), _IVA_029Row)
            End Function

            ''' <summary>
            ''' DataRowCollection.Remove drops the row at once, as if Delete were followed by
            ''' AcceptChanges, so no Deleted row remains to record the removal. Passing a row that
            ''' is not in this table makes Remove throw.
            ''' </summary>
            Public Sub Remove_IVA_029Row(ByVal row As _IVA_029Row)
                Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Adding the row checks the primary key and the non-null columns. A duplicate key
            ''' throws ConstraintException, and a row created by another table's NewRow is refused
            ''' with ArgumentException.
            ''' </summary>
            Public Sub Add_IVA_029Row(ByVal row As _IVA_029Row)
                Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Enumerates the underlying rows typed as Object, so callers cast each item to
            ''' _IVA_029Row. Rows marked Deleted are included.
            ''' </summary>
            Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator()
            End Function

            ''' <summary>
            ''' NewRow and the loading paths call this to build each row. Returning _IVA_029Row here
            ''' is what lets the Item indexer and New_IVA_029Row cast safely.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _IVA_029Row(builder)
            End Function

            ''' <summary>
            ''' Reports the typed row class as the row type, in step with NewRowFromBuilder.
            ''' </summary>
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_IVA_029Row)
            End Function

            ''' <summary>
            ''' Looks a row up by primary key, so the three values must come in key order:
            ''' ChiavePadre, ChiaveCustom, Sys_NumArc. It returns Nothing when no row matches. If
            ''' the table has no primary key, which can happen when a deserialized schema lacked
            ''' one, Rows.Find throws MissingPrimaryKeyException.
            ''' </summary>
            Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_029Row
                Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_029Row)
            End Function
        End Class

  ''' <summary>
  ''' Typed row. Each getter passes the current cell value and the column name to a base-class
  ''' reader chosen by type: string, Short, Long, Decimal or Integer. Each setter passes the current
  ''' value, the new value and the column name to SetField.
  ''' </summary>
  <DebuggerStepThrough()> _
      Public Class _IVA_029Row
            Inherits DataRowBase
            ''' <summary>
            ''' Reference to the owning table, cached once so that properties can reach its column
            ''' fields without casting Table on every access.
            ''' </summary>
            Private dtIVA_029 As _IVA_029DataTable

            ''' <summary>
            ''' When NewRowFromBuilder creates the row, Me.Table is an _IVA_029DataTable, so this
            ''' cast succeeds and the field is set before any property is used.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.dtIVA_029 = CType(Me.Table, _IVA_029DataTable)
            End Sub

            ''' <summary>
            ''' Me(column) reads the Current version of the cell. On a row whose state is Deleted,
            ''' that read throws DeletedRowInaccessibleException before the helper is reached, so
            ''' getters and setters both fail on deleted rows.
            ''' </summary>
            Public Property FLAG() As String
                Get
                    ' The getter returns whatever GetFieldString makes of the raw cell value, so
                    ' the helper, not this property, decides what a DBNull cell yields.
                    Return Me.GetFieldString(Me(Me.dtIVA_029.FLAGColumn), Me.dtIVA_029.FLAGColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    ' The write goes through SetField instead of assigning Me(column) directly, so
                    ' any conversion or check that applies belongs to SetField.
                    Me.SetField(Me(Me.dtIVA_029.FLAGColumn), Value, Me.dtIVA_029.FLAGColumn.ColumnName)
                End Set
            End Property

            Public Property DatVar() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_029.DatVarColumn), Me.dtIVA_029.DatVarColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    Me.SetField(Me(Me.dtIVA_029.DatVarColumn), Value, Me.dtIVA_029.DatVarColumn.ColumnName)
                End Set
            End Property

            Public Property OraVar() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_029.OraVarColumn), Me.dtIVA_029.OraVarColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    Me.SetField(Me(Me.dtIVA_029.OraVarColumn), Value, Me.dtIVA_029.OraVarColumn.ColumnName)
                End Set
            End Property

            Public Property FlagEdit() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_029.FlagEditColumn), Me.dtIVA_029.FlagEditColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    Me.SetField(Me(Me.dtIVA_029.FlagEditColumn), Value, Me.dtIVA_029.FlagEditColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' ChiavePadre is a key column. A new value that duplicates another attached row's full
            ''' key fails the primary-key check with ConstraintException while constraints are
            ''' enforced.
            ''' </summary>
            Public Property ChiavePadre() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_029.ChiavePadreColumn), Me.dtIVA_029.ChiavePadreColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    Me.SetField(Me(Me.dtIVA_029.ChiavePadreColumn), Value, Me.dtIVA_029.ChiavePadreColumn.ColumnName)
                End Set
            End Property

            Public Property ChiaveCustom() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_029.ChiaveCustomColumn), Me.dtIVA_029.ChiaveCustomColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    Me.SetField(Me(Me.dtIVA_029.ChiaveCustomColumn), Value, Me.dtIVA_029.ChiaveCustomColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' Calcolo is read through the Short helper. The property type is Short, so values
            ''' outside that range cannot be assigned.
            ''' </summary>
            Public Property Calcolo() As Short
                Get
                    Return Me.GetFieldShort(Me(Me.dtIVA_029.CalcoloColumn), Me.dtIVA_029.CalcoloColumn.ColumnName)
                End Get
                Set(ByVal Value As Short)
                    Me.SetField(Me(Me.dtIVA_029.CalcoloColumn), Value, Me.dtIVA_029.CalcoloColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' The Long getter passes False as the third argument. The read-only overload below
            ''' passes the caller's flag instead, and that is the only difference between the two.
            ''' </summary>
            Public Property V1c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V1c1Column), Me.dtIVA_029.V1c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V1c1Column), Value, Me.dtIVA_029.V1c1Column.ColumnName)
                End Set
            End Property
   ''' <summary>
   ''' Parameterised read-only overload of V1c1. VB picks it when an argument is given, as in
   ''' row.V1c1(True), while row.V1c1 uses the read-write property with False. Every Long and
   ''' Decimal column below follows the same pairing.
   ''' </summary>
   Public ReadOnly Property V1c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V1c1Column), Me.dtIVA_029.V1c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V1c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V1c2Column), Me.dtIVA_029.V1c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V1c2Column), Value, Me.dtIVA_029.V1c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V1c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V1c2Column), Me.dtIVA_029.V1c2Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V2c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V2c1Column), Me.dtIVA_029.V2c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V2c1Column), Value, Me.dtIVA_029.V2c1Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V2c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V2c1Column), Me.dtIVA_029.V2c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V2c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V2c2Column), Me.dtIVA_029.V2c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V2c2Column), Value, Me.dtIVA_029.V2c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V2c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V2c2Column), Me.dtIVA_029.V2c2Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V3c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V3c1Column), Me.dtIVA_029.V3c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V3c1Column), Value, Me.dtIVA_029.V3c1Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V3c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V3c1Column), Me.dtIVA_029.V3c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V3c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V3c2Column), Me.dtIVA_029.V3c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V3c2Column), Value, Me.dtIVA_029.V3c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V3c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V3c2Column), Me.dtIVA_029.V3c2Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V4c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V4c1Column), Me.dtIVA_029.V4c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V4c1Column), Value, Me.dtIVA_029.V4c1Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V4c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V4c1Column), Me.dtIVA_029.V4c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V4c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V4c2Column), Me.dtIVA_029.V4c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V4c2Column), Value, Me.dtIVA_029.V4c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V4c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V4c2Column), Me.dtIVA_029.V4c2Column.ColumnName, bolNegative)
      End Get
      End Property

            ''' <summary>
            ''' V4c3 is a string property with no flagged overload, and its column allows one
            ''' character.
            ''' </summary>
            Public Property V4c3() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_029.V4c3Column), Me.dtIVA_029.V4c3Column.ColumnName)
                End Get
                Set(ByVal Value As String)
                    Me.SetField(Me(Me.dtIVA_029.V4c3Column), Value, Me.dtIVA_029.V4c3Column.ColumnName)
                End Set
            End Property

            Public Property V5c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V5c1Column), Me.dtIVA_029.V5c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V5c1Column), Value, Me.dtIVA_029.V5c1Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V5c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V5c1Column), Me.dtIVA_029.V5c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V5c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V5c2Column), Me.dtIVA_029.V5c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V5c2Column), Value, Me.dtIVA_029.V5c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V5c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V5c2Column), Me.dtIVA_029.V5c2Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V6c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V6c1Column), Me.dtIVA_029.V6c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V6c1Column), Value, Me.dtIVA_029.V6c1Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V6c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V6c1Column), Me.dtIVA_029.V6c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V6c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V6c2Column), Me.dtIVA_029.V6c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V6c2Column), Value, Me.dtIVA_029.V6c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V6c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V6c2Column), Me.dtIVA_029.V6c2Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V7c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V7c1Column), Me.dtIVA_029.V7c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V7c1Column), Value, Me.dtIVA_029.V7c1Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V7c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V7c1Column), Me.dtIVA_029.V7c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V7c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V7c2Column), Me.dtIVA_029.V7c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V7c2Column), Value, Me.dtIVA_029.V7c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V7c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V7c2Column), Me.dtIVA_029.V7c2Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V8c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V8c1Column), Me.dtIVA_029.V8c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V8c1Column), Value, Me.dtIVA_029.V8c1Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V8c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V8c1Column), Me.dtIVA_029.V8c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V8c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V8c2Column), Me.dtIVA_029.V8c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V8c2Column), Value, Me.dtIVA_029.V8c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V8c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V8c2Column), Me.dtIVA_029.V8c2Column.ColumnName, bolNegative)
      End Get
      End Property

            ''' <summary>
            ''' Like V4c3, a one-character column with only the plain property.
            ''' </summary>
            Public Property V8c3() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_029.V8c3Column), Me.dtIVA_029.V8c3Column.ColumnName)
                End Get
                Set(ByVal Value As String)
                    Me.SetField(Me(Me.dtIVA_029.V8c3Column), Value, Me.dtIVA_029.V8c3Column.ColumnName)
                End Set
            End Property

            Public Property V9c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V9c1Column), Me.dtIVA_029.V9c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V9c1Column), Value, Me.dtIVA_029.V9c1Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V9c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V9c1Column), Me.dtIVA_029.V9c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V9c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V9c2Column), Me.dtIVA_029.V9c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V9c2Column), Value, Me.dtIVA_029.V9c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V9c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V9c2Column), Me.dtIVA_029.V9c2Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V10c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V10c1Column), Me.dtIVA_029.V10c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V10c1Column), Value, Me.dtIVA_029.V10c1Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V10c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V10c1Column), Me.dtIVA_029.V10c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V10c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V10c2Column), Me.dtIVA_029.V10c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V10c2Column), Value, Me.dtIVA_029.V10c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V10c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V10c2Column), Me.dtIVA_029.V10c2Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V11c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V11c1Column), Me.dtIVA_029.V11c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V11c1Column), Value, Me.dtIVA_029.V11c1Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V11c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V11c1Column), Me.dtIVA_029.V11c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V11c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V11c2Column), Me.dtIVA_029.V11c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V11c2Column), Value, Me.dtIVA_029.V11c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V11c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V11c2Column), Me.dtIVA_029.V11c2Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V12c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V12c1Column), Me.dtIVA_029.V12c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V12c1Column), Value, Me.dtIVA_029.V12c1Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V12c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V12c1Column), Me.dtIVA_029.V12c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V12c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V12c2Column), Me.dtIVA_029.V12c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V12c2Column), Value, Me.dtIVA_029.V12c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V12c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V12c2Column), Me.dtIVA_029.V12c2Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V12c3() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_029.V12c3Column), Me.dtIVA_029.V12c3Column.ColumnName)
                End Get
                Set(ByVal Value As String)
                    Me.SetField(Me(Me.dtIVA_029.V12c3Column), Value, Me.dtIVA_029.V12c3Column.ColumnName)
                End Set
            End Property

            Public Property V13c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V13c1Column), Me.dtIVA_029.V13c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V13c1Column), Value, Me.dtIVA_029.V13c1Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V13c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V13c1Column), Me.dtIVA_029.V13c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V13c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V13c2Column), Me.dtIVA_029.V13c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V13c2Column), Value, Me.dtIVA_029.V13c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V13c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V13c2Column), Me.dtIVA_029.V13c2Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V14c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V14c1Column), Me.dtIVA_029.V14c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V14c1Column), Value, Me.dtIVA_029.V14c1Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V14c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V14c1Column), Me.dtIVA_029.V14c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V14c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V14c2Column), Me.dtIVA_029.V14c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V14c2Column), Value, Me.dtIVA_029.V14c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V14c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V14c2Column), Me.dtIVA_029.V14c2Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V15c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V15c1Column), Me.dtIVA_029.V15c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V15c1Column), Value, Me.dtIVA_029.V15c1Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V15c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V15c1Column), Me.dtIVA_029.V15c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V15c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V15c2Column), Me.dtIVA_029.V15c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V15c2Column), Value, Me.dtIVA_029.V15c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V15c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V15c2Column), Me.dtIVA_029.V15c2Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V16c1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V16c1Column), Me.dtIVA_029.V16c1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V16c1Column), Value, Me.dtIVA_029.V16c1Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V16c1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V16c1Column), Me.dtIVA_029.V16c1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V16c2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V16c2Column), Me.dtIVA_029.V16c2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V16c2Column), Value, Me.dtIVA_029.V16c2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V16c2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V16c2Column), Me.dtIVA_029.V16c2Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property V16c3() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_029.V16c3Column), Me.dtIVA_029.V16c3Column.ColumnName)
                End Get
                Set(ByVal Value As String)
                    Me.SetField(Me(Me.dtIVA_029.V16c3Column), Value, Me.dtIVA_029.V16c3Column.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' V17 follows the same Long pattern even though it has no c2 or c3 companions.
            ''' </summary>
            Public Property V17() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.V17Column), Me.dtIVA_029.V17Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.V17Column), Value, Me.dtIVA_029.V17Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property V17(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.V17Column), Me.dtIVA_029.V17Column.ColumnName, bolNegative)
      End Get
      End Property

            ''' <summary>
            ''' The Metodo getter has no check; only the setter restricts values.
            ''' </summary>
            Public Property Metodo() As Short
                Get
                    Return Me.GetFieldShort(Me(Me.dtIVA_029.MetodoColumn), Me.dtIVA_029.MetodoColumn.ColumnName)
                End Get
                Set(ByVal Value As Short)
                    ' Value.ToString is searched for as a substring of the allowed list. The pipe
                    ' separators keep multi-digit values from matching, so only 0, 1, 2, 3 and 4
                    ' pass. Example: 3 gives "3", which is found, so the value is written. 12
                    ' gives "12", which is not found because 1 and 2 are separated by a pipe, and
                    ' -1 gives "-1", which is also absent.
                    If Not ("0|1|2|3|4".Contains(Value.ToString)) Then
                        ' A rejected value shows a modal message naming the value and the column,
                        ' then returns without writing and without throwing. The cell keeps its
                        ' previous value, and a caller can tell only by reading it back.
                        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Metodo della tabella IVA_029", Value.ToString), MsgBoxStyle.OkOnly)
                    Else
                        Me.SetField(Me(Me.dtIVA_029.MetodoColumn), Value, Me.dtIVA_029.MetodoColumn.ColumnName)
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Z1 and Z2 are Long like the V columns and have the same flagged overload.
            ''' </summary>
            Public Property Z1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.Z1Column), Me.dtIVA_029.Z1Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.Z1Column), Value, Me.dtIVA_029.Z1Column.ColumnName)
                End Set
            End Property
    Public ReadOnly Property Z1(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.Z1Column), Me.dtIVA_029.Z1Column.ColumnName, bolNegative)
      End Get
      End Property

            Public Property Z2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtIVA_029.Z2Column), Me.dtIVA_029.Z2Column.ColumnName, False)
                End Get
                Set(ByVal Value As Long)
                    Me.SetField(Me(Me.dtIVA_029.Z2Column), Value, Me.dtIVA_029.Z2Column.ColumnName)
                End Set
            End Property
   Public ReadOnly Property Z2(bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIVA_029.Z2Column), Me.dtIVA_029.Z2Column.ColumnName, bolNegative)
      End Get
      End Property

            ''' <summary>
            ''' IntDati and VVImpZero are one-character strings with only the plain property.
            ''' </summary>
            Public Property IntDati() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_029.IntDatiColumn), Me.dtIVA_029.IntDatiColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    Me.SetField(Me(Me.dtIVA_029.IntDatiColumn), Value, Me.dtIVA_029.IntDatiColumn.ColumnName)
                End Set
            End Property

            Public Property VVImpZero() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_029.VVImpZeroColumn), Me.dtIVA_029.VVImpZeroColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    Me.SetField(Me(Me.dtIVA_029.VVImpZeroColumn), Value, Me.dtIVA_029.VVImpZeroColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' The Decimal getters use the Decimal reader with False, and the overload below passes
            ''' the caller's flag, exactly as for the Long columns.
            ''' </summary>
            Public Property Ott_TotDebCred() As Decimal
                Get
                    Return Me.GetFieldDec(Me(Me.dtIVA_029.Ott_TotDebCredColumn), Me.dtIVA_029.Ott_TotDebCredColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    Me.SetField(Me(Me.dtIVA_029.Ott_TotDebCredColumn), Value, Me.dtIVA_029.Ott_TotDebCredColumn.ColumnName)
                End Set
            End Property
   ''' <summary>
   ''' Only the Long and Decimal columns have this flagged read-only form. The string, Short and
   ''' Integer properties do not.
   ''' </summary>
   Public ReadOnly Property Ott_TotDebCred(bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIVA_029.Ott_TotDebCredColumn), Me.dtIVA_029.Ott_TotDebCredColumn.ColumnName, bolNegative)
      End Get
      End Property

            Public Property Nov_TotDebCred() As Decimal
                Get
                    Return Me.GetFieldDec(Me(Me.dtIVA_029.Nov_TotDebCredColumn), Me.dtIVA_029.Nov_TotDebCredColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    Me.SetField(Me(Me.dtIVA_029.Nov_TotDebCredColumn), Value, Me.dtIVA_029.Nov_TotDebCredColumn.ColumnName)
                End Set
            End Property
   Public ReadOnly Property Nov_TotDebCred(bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIVA_029.Nov_TotDebCredColumn), Me.dtIVA_029.Nov_TotDebCredColumn.ColumnName, bolNegative)
      End Get
      End Property

            Public Property Dic_TotDebCred() As Decimal
                Get
                    Return Me.GetFieldDec(Me(Me.dtIVA_029.Dic_TotDebCredColumn), Me.dtIVA_029.Dic_TotDebCredColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    Me.SetField(Me(Me.dtIVA_029.Dic_TotDebCredColumn), Value, Me.dtIVA_029.Dic_TotDebCredColumn.ColumnName)
                End Set
            End Property
   Public ReadOnly Property Dic_TotDebCred(bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIVA_029.Dic_TotDebCredColumn), Me.dtIVA_029.Dic_TotDebCredColumn.ColumnName, bolNegative)
      End Get
      End Property

            Public Property IV_TotDebCred() As Decimal
                Get
                    Return Me.GetFieldDec(Me(Me.dtIVA_029.IV_TotDebCredColumn), Me.dtIVA_029.IV_TotDebCredColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    Me.SetField(Me(Me.dtIVA_029.IV_TotDebCredColumn), Value, Me.dtIVA_029.IV_TotDebCredColumn.ColumnName)
                End Set
            End Property
   Public ReadOnly Property IV_TotDebCred(bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIVA_029.IV_TotDebCredColumn), Me.dtIVA_029.IV_TotDebCredColumn.ColumnName, bolNegative)
      End Get
      End Property

            ''' <summary>
            ''' Sys_NumArc is the third key column. A value longer than three characters is rejected
            ''' by the column's MaxLength, and changing it on an attached row is subject to the key
            ''' check.
            ''' </summary>
            Public Property Sys_NumArc() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtIVA_029.Sys_NumArcColumn), Me.dtIVA_029.Sys_NumArcColumn.ColumnName)
                End Get
                Set(ByVal Value As String)
                    Me.SetField(Me(Me.dtIVA_029.Sys_NumArcColumn), Value, Me.dtIVA_029.Sys_NumArcColumn.ColumnName)
                End Set
            End Property

      ''' <summary>
      ''' The column is auto-numbered, but this property is still read-write, so callers can
      ''' overwrite the generated number.
      ''' </summary>
      Public Property Sys_Identity() As Integer
        Get
          Return Me.GetFieldInt(Me(Me.dtIVA_029.Sys_IdentityColumn), Me.dtIVA_029.Sys_IdentityColumn.ColumnName)
        End Get
        Set(ByVal Value As Integer)
          ' An explicit value replaces the generated number. The column is not part of the key, so
          ' no uniqueness check applies to it.
          Me.SetField(Me(Me.dtIVA_029.Sys_IdentityColumn), Value, Me.dtIVA_029.Sys_IdentityColumn.ColumnName)
        End Set
      End Property

            ''' <summary>
            ''' Sys_NumDic must hold a value before the row is added, because its column rejects
            ''' DBNull. Reads go through the Integer helper.
            ''' </summary>
            Public Property Sys_NumDic() As Integer
                Get
                    Return Me.GetFieldInt(Me(Me.dtIVA_029.Sys_NumDicColumn), Me.dtIVA_029.Sys_NumDicColumn.ColumnName)
                End Get
                Set(ByVal Value As Integer)
                    Me.SetField(Me(Me.dtIVA_029.Sys_NumDicColumn), Value, Me.dtIVA_029.Sys_NumDicColumn.ColumnName)
                End Set
            End Property
        End Class
    End Class
