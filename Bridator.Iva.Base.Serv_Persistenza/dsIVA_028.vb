' Defines a typed DataSet holding one table, IVA_028, plus a typed table class that creates and
' caches its columns and a typed row class with one property per column. A new instance builds
' every column and the three-column unique key in code through InitClass. A deserialized instance
' instead rebuilds its schema from a serialized XML schema string, merges it in, and then calls
' InitVars so the cached column fields point at the columns that now exist. Rows are created by
' the table through NewRowFromBuilder, and each row property reads or writes its cell by handing
' the current value and the column name to inherited helpers. After any clone or deserialization
' InitVars must run before the typed accessors are used, because they return cached fields rather
' than looking columns up by name.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Serializable, together with the protected constructor below, lets this DataSet take part in
''' runtime serialization. DebuggerStepThrough makes step-into pass over the members of this class.
''' </summary>
<System.Serializable(), _
    System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_028
Inherits DataSetBase

''' <summary>
''' Cached reference to the single typed table. InitClass sets it when the table is built in code,
''' and InitVars resets it from Tables by name. It stays Nothing if a deserialized schema had no
''' table named IVA_028, and then the _IVA_028 property also returns Nothing.
''' </summary>
Private dtIVA_028 As _IVA_028DataTable

''' <summary>
''' Builds an empty DataSet with the IVA_028 table and all of its columns and its key already in
''' place; no rows are added.
''' </summary>
Public Sub New()
    Call InitClass()
End Sub

''' <summary>
''' Deserialization constructor used through ISerializable. If the stream carries an XML schema
''' string, the table is rebuilt from that schema; otherwise the columns are created in code as for
''' a new instance. In both cases the row data is read at the very end.
''' </summary>
Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    ' SerializationInfo.GetValue throws a SerializationException when the key XmlSchema is absent,
    ' so the Else branch below is taken only when the stored value itself is Nothing.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If Not (strSchema Is Nothing) Then
        Dim ds As DataSet = New DataSet()
        ' The schema text is parsed into a throwaway DataSet only to learn the table, column and
        ' property definitions; that DataSet holds no rows.
        ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        ' Only a table named IVA_028 gets the typed wrapper. Any other table in the schema is
        ' added later by the Merge as a plain DataTable.
        If (Not (ds.Tables("IVA_028")) Is Nothing) Then
            ' The table constructor that takes a DataTable copies only the name, so at this point
            ' the typed table has no columns and every column field is Nothing. The Merge below
            ' supplies the columns.
            Me.Tables.Add(New _IVA_028DataTable(ds.Tables("IVA_028")))
        End If
        ' DataSetName and EnforceConstraints come from the serialized schema rather than from the
        ' InitClass values, so data saved with constraints off loads with them off.
        Me.DataSetName = ds.DataSetName
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Merge with MissingSchemaAction.Add copies into this DataSet every table and column from
        ' the schema that it lacks, which fills the empty typed table. This must come before
        ' InitVars, because InitVars finds columns by name and would otherwise find none.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' Without this call, dtIVA_028 and all column fields stay Nothing. The first typed row
        ' property would then throw a NullReferenceException when it reads a column's ColumnName.
        Call Me.InitVars()
    Else
        ' No schema string: fall back to the column layout defined in code. That sets dtIVA_028
        ' and the column fields directly, so InitVars is not needed on this path.
        Call InitClass()
    End If
    ' Reads the serialized rows into the tables just built. It runs after both branches because
    ' rows can only be loaded once their columns exist.
    Me.GetSerializationData(info, context)
End Sub

''' <summary>
''' Re-binds the cached typed-table field, and through it that table's column fields, to the objects
''' currently held in Tables. It is Friend, so only code in this assembly calls it. It runs after
''' deserialization and after cloning, where the collections were filled without going through
''' InitClass.
''' </summary>
Friend Sub InitVars()
    ' Lookup by name gives Nothing when no such table exists, and the CType then also yields
    ' Nothing. If a table with that name exists but is a plain DataTable, the cast throws an
    ' InvalidCastException.
    Me.dtIVA_028 = CType(Me.Tables("IVA_028"), _IVA_028DataTable)
    ' The guard lets a schema without the table leave the field Nothing instead of failing here.
    If Not Me.dtIVA_028 Is Nothing Then
        Me.dtIVA_028.InitVars()
    End If
End Sub

''' <summary>
''' Builds the schema in code for a fresh instance: it names the DataSet, turns constraint checking
''' on, and creates and registers the typed table. The table's own constructor creates every column
''' and the unique key.
''' </summary>
Private Sub InitClass()
    Me.DataSetName = "dsIVA_028"
    ' With EnforceConstraints True, the unique key and the AllowDBNull rules are checked as soon
    ' as rows are added or changed. A duplicate key therefore raises a ConstraintException at once
    ' rather than when constraints are switched back on.
    Me.EnforceConstraints = True

    ' The field is set before the Add so that the property and GetTabellaByType see the same
    ' instance. Adding the table to Tables makes this DataSet its owner, and a DataTable cannot
    ' belong to two DataSets at once.
    Me.dtIVA_028 = New _IVA_028DataTable()
    Me.Tables.Add(Me.dtIVA_028)
End Sub

''' <summary>
''' Returning False tells the ShouldSerialize pattern used by designers and property grids not to
''' persist the Tables property. The table is recreated by InitClass or from the schema instead.
''' </summary>
Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
End Function

''' <summary>
''' Same for Relations; this DataSet defines no relations in code.
''' </summary>
Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
End Function

''' <summary>
''' Returns the first table whose runtime type is exactly objtype, cast to DataTableBase, or Nothing
''' if none matches. Example: GetType(_IVA_028DataTable) returns the IVA_028 table, while
''' GetType(DataTableBase) returns Nothing because the comparison does not follow inheritance.
''' </summary>
Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim T As DataTable
    ' Tables are checked in collection order, so if two tables shared a type, the one added first
    ' would be returned.
    For Each T In Me.Tables
        ' Object.Equals on two Type objects compares the types themselves, so a subclass of
        ' objtype does not count as a match.
        If Object.Equals(T.GetType(), objtype) Then
            Return CType(T, DataTableBase)
        End If
    Next
    ' Reached when no table has exactly that type, including when objtype is a base type of the
    ' table.
    Return Nothing
End Function

''' <summary>
''' Returns the cached field, not a fresh lookup, so its value is current only after InitClass or
''' InitVars has run.
''' </summary>
Public ReadOnly Property _IVA_028() As _IVA_028DataTable
    Get
        Return Me.dtIVA_028
    End Get
End Property

''' <summary>
''' The base Clone produces a new dsIVA_028 with the same structure but no rows. InitVars then
''' re-reads the clone's own table by name, so the clone's typed accessors refer to the table in the
''' clone's Tables collection.
''' </summary>
Public Overrides Function Clone() As DataSet
    Dim cln As dsIVA_028 = CType(MyBase.Clone, dsIVA_028)
    cln.InitVars()
    Return cln
End Function

#Region "Classes"

''' <summary>
''' Typed table for IVA_028. It keeps one DataColumn field per column and exposes each through a
''' read-only property, and it adds helpers for creating rows, finding by key and enumerating. It
''' implements IEnumerable so that a For Each over the table walks its Rows collection.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()> _
Public Class _IVA_028DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Cached column references. InitClass sets them while creating the columns, and InitVars
    ''' re-reads them by name after cloning or deserialization. The row class reads them on every
    ''' property access, so they must not be Nothing when a row is used.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcForzaDati As DataColumn
    Private dcCalcG6 As DataColumn
    Private dcF_1 As DataColumn
    Private dcF_2 As DataColumn
    Private dcF_3 As DataColumn
    Private dcCalcF_4 As DataColumn
    Private dcF_4 As DataColumn
    Private dcF_5_VarDetr As DataColumn
    Private dcF_5 As DataColumn
    Private dcF_4ARip2 As DataColumn
    Private dcF_4Ac2_Imm As DataColumn
    Private dcF_4Ac3_Imm As DataColumn
    Private dcF_4Ac4_Imm As DataColumn
    Private dcF_4BRip2 As DataColumn
    Private dcF_4Bc2_Imm As DataColumn
    Private dcF_4Bc3_Imm As DataColumn
    Private dcF_4Bc4_Imm As DataColumn
    Private dcF_4CRip2 As DataColumn
    Private dcF_4Cc2_Imm As DataColumn
    Private dcF_4Cc3_Imm As DataColumn
    Private dcF_4Cc4_Imm As DataColumn
    Private dcF_4DRip2 As DataColumn
    Private dcF_4Dc2_Imm As DataColumn
    Private dcF_4Dc3_Imm As DataColumn
    Private dcF_4Dc4_Imm As DataColumn
    Private dcF_4ERip2 As DataColumn
    Private dcF_4Ec2_Imm As DataColumn
    Private dcF_4Ec3_Imm As DataColumn
    Private dcF_4Ec4_Imm As DataColumn
    Private dcF_4Fc1 As DataColumn
    Private dcF_4FRip As DataColumn
    Private dcF_4Fc2 As DataColumn
    Private dcF_4Fc3 As DataColumn
    Private dcCalcF_4Fc4 As DataColumn
    Private dcF_4Fc4 As DataColumn
    Private dcF_4FRip2 As DataColumn
    Private dcF_4Fc2_Imm As DataColumn
    Private dcF_4Fc3_Imm As DataColumn
    Private dcF_4Fc4_Imm As DataColumn
    Private dcF_4Gc1 As DataColumn
    Private dcF_4GRip As DataColumn
    Private dcF_4Gc2 As DataColumn
    Private dcF_4Gc3 As DataColumn
    Private dcCalcF_4Gc4 As DataColumn
    Private dcF_4Gc4 As DataColumn
    Private dcF_4GRip2 As DataColumn
    Private dcF_4Gc2_Imm As DataColumn
    Private dcF_4Gc3_Imm As DataColumn
    Private dcF_4Gc4_Imm As DataColumn
    Private dcF_4Hc1 As DataColumn
    Private dcF_4HRip As DataColumn
    Private dcF_4Hc2 As DataColumn
    Private dcF_4Hc3 As DataColumn
    Private dcCalcF_4Hc4 As DataColumn
    Private dcF_4Hc4 As DataColumn
    Private dcF_4HRip2 As DataColumn
    Private dcF_4Hc2_Imm As DataColumn
    Private dcF_4Hc3_Imm As DataColumn
    Private dcF_4Hc4_Imm As DataColumn
    Private dcF_4Ic1 As DataColumn
    Private dcF_4Ic2 As DataColumn
    Private dcF_4Ic3 As DataColumn
    Private dcCalcF_4Ic4 As DataColumn
    Private dcF_4Ic4 As DataColumn
    Private dcF_4Ic2_Imm As DataColumn
    Private dcF_4Ic3_Imm As DataColumn
    Private dcF_4Ic4_Imm As DataColumn
    Private dcCalcF_4L As DataColumn
    Private dcF_4L As DataColumn
    Private dcF_4M As DataColumn
    Private dcF_4N As DataColumn
    Private dcRiportoG As DataColumn
    Private dcF70 As DataColumn
    Private dcF_4Ac1 As DataColumn
    Private dcF_4Bc1 As DataColumn
    Private dcF_4Cc1 As DataColumn
    Private dcF_4Dc1 As DataColumn
    Private dcF_4Ec1 As DataColumn
    ''' <summary>
    ''' The three Sys_ fields hold the last key column, the auto-numbered row id and a required
    ''' integer; see their creation in InitClass for the rules on each.
    ''' </summary>
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Parameterless constructor for a table built in code. It creates every column and the key
    ''' constraint through InitClass first, then assigns the base-class settings.
    ''' </summary>
    Friend Sub New()
        MyBase.New("IVA_028")
        Call InitClass()
        ' Fixed settings for the base class: a database name literal, a year literal, an empty
        ' schema string, an ordering value of 0 and a namespace string. This class only assigns
        ' them and never reads them.
        Me.NomeDatabase = "BNSTUDIO-2025"
        Me.YearForDbUnico = "2025"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "Iva"
    End Sub

    ''' <summary>
    ''' Wrapping constructor for a table whose schema comes from elsewhere. It takes only the source
    ''' table's name; it neither copies columns nor calls InitClass, so the caller must add the
    ''' columns and then call InitVars. The base settings match those of the other constructor.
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
    ''' Looks up each column by name and stores it in its field. A name the table lacks gives
    ''' Nothing rather than an error, so a schema missing a column goes unnoticed until that
    ''' column's row property is used.
    ''' </summary>
    Friend Sub InitVars()

        Me.dcFLAG = MyBase.Columns("FLAG")
        Me.dcDatVar = MyBase.Columns("DatVar")
        Me.dcOraVar = MyBase.Columns("OraVar")
        Me.dcFlagEdit = MyBase.Columns("FlagEdit")
        Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
        Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
        Me.dcForzaDati = MyBase.Columns("ForzaDati")
        Me.dcCalcG6 = MyBase.Columns("CalcG6")
        Me.dcF_1 = MyBase.Columns("F_1")
        Me.dcF_2 = MyBase.Columns("F_2")
        Me.dcF_3 = MyBase.Columns("F_3")
        Me.dcCalcF_4 = MyBase.Columns("CalcF_4")
        Me.dcF_4 = MyBase.Columns("F_4")
        Me.dcF_5_VarDetr = MyBase.Columns("F_5_VarDetr")
        Me.dcF_5 = MyBase.Columns("F_5")
        Me.dcF_4ARip2 = MyBase.Columns("F_4ARip2")
        Me.dcF_4Ac2_Imm = MyBase.Columns("F_4Ac2_Imm")
        Me.dcF_4Ac3_Imm = MyBase.Columns("F_4Ac3_Imm")
        Me.dcF_4Ac4_Imm = MyBase.Columns("F_4Ac4_Imm")
        Me.dcF_4BRip2 = MyBase.Columns("F_4BRip2")
        Me.dcF_4Bc2_Imm = MyBase.Columns("F_4Bc2_Imm")
        Me.dcF_4Bc3_Imm = MyBase.Columns("F_4Bc3_Imm")
        Me.dcF_4Bc4_Imm = MyBase.Columns("F_4Bc4_Imm")
        Me.dcF_4CRip2 = MyBase.Columns("F_4CRip2")
        Me.dcF_4Cc2_Imm = MyBase.Columns("F_4Cc2_Imm")
        Me.dcF_4Cc3_Imm = MyBase.Columns("F_4Cc3_Imm")
        Me.dcF_4Cc4_Imm = MyBase.Columns("F_4Cc4_Imm")
        Me.dcF_4DRip2 = MyBase.Columns("F_4DRip2")
        Me.dcF_4Dc2_Imm = MyBase.Columns("F_4Dc2_Imm")
        Me.dcF_4Dc3_Imm = MyBase.Columns("F_4Dc3_Imm")
        Me.dcF_4Dc4_Imm = MyBase.Columns("F_4Dc4_Imm")
        Me.dcF_4ERip2 = MyBase.Columns("F_4ERip2")
        Me.dcF_4Ec2_Imm = MyBase.Columns("F_4Ec2_Imm")
        Me.dcF_4Ec3_Imm = MyBase.Columns("F_4Ec3_Imm")
        Me.dcF_4Ec4_Imm = MyBase.Columns("F_4Ec4_Imm")
        Me.dcF_4Fc1 = MyBase.Columns("F_4Fc1")
        Me.dcF_4FRip = MyBase.Columns("F_4FRip")
        Me.dcF_4Fc2 = MyBase.Columns("F_4Fc2")
        Me.dcF_4Fc3 = MyBase.Columns("F_4Fc3")
        Me.dcCalcF_4Fc4 = MyBase.Columns("CalcF_4Fc4")
        Me.dcF_4Fc4 = MyBase.Columns("F_4Fc4")
        Me.dcF_4FRip2 = MyBase.Columns("F_4FRip2")
        Me.dcF_4Fc2_Imm = MyBase.Columns("F_4Fc2_Imm")
        Me.dcF_4Fc3_Imm = MyBase.Columns("F_4Fc3_Imm")
        Me.dcF_4Fc4_Imm = MyBase.Columns("F_4Fc4_Imm")
        Me.dcF_4Gc1 = MyBase.Columns("F_4Gc1")
        Me.dcF_4GRip = MyBase.Columns("F_4GRip")
        Me.dcF_4Gc2 = MyBase.Columns("F_4Gc2")
        Me.dcF_4Gc3 = MyBase.Columns("F_4Gc3")
        Me.dcCalcF_4Gc4 = MyBase.Columns("CalcF_4Gc4")
        Me.dcF_4Gc4 = MyBase.Columns("F_4Gc4")
        Me.dcF_4GRip2 = MyBase.Columns("F_4GRip2")
        Me.dcF_4Gc2_Imm = MyBase.Columns("F_4Gc2_Imm")
        Me.dcF_4Gc3_Imm = MyBase.Columns("F_4Gc3_Imm")
        Me.dcF_4Gc4_Imm = MyBase.Columns("F_4Gc4_Imm")
        Me.dcF_4Hc1 = MyBase.Columns("F_4Hc1")
        Me.dcF_4HRip = MyBase.Columns("F_4HRip")
        Me.dcF_4Hc2 = MyBase.Columns("F_4Hc2")
        Me.dcF_4Hc3 = MyBase.Columns("F_4Hc3")
        Me.dcCalcF_4Hc4 = MyBase.Columns("CalcF_4Hc4")
        Me.dcF_4Hc4 = MyBase.Columns("F_4Hc4")
        Me.dcF_4HRip2 = MyBase.Columns("F_4HRip2")
        Me.dcF_4Hc2_Imm = MyBase.Columns("F_4Hc2_Imm")
        Me.dcF_4Hc3_Imm = MyBase.Columns("F_4Hc3_Imm")
        Me.dcF_4Hc4_Imm = MyBase.Columns("F_4Hc4_Imm")
        Me.dcF_4Ic1 = MyBase.Columns("F_4Ic1")
        Me.dcF_4Ic2 = MyBase.Columns("F_4Ic2")
        Me.dcF_4Ic3 = MyBase.Columns("F_4Ic3")
        Me.dcCalcF_4Ic4 = MyBase.Columns("CalcF_4Ic4")
        Me.dcF_4Ic4 = MyBase.Columns("F_4Ic4")
        Me.dcF_4Ic2_Imm = MyBase.Columns("F_4Ic2_Imm")
        Me.dcF_4Ic3_Imm = MyBase.Columns("F_4Ic3_Imm")
        Me.dcF_4Ic4_Imm = MyBase.Columns("F_4Ic4_Imm")
        Me.dcCalcF_4L = MyBase.Columns("CalcF_4L")
        Me.dcF_4L = MyBase.Columns("F_4L")
        Me.dcF_4M = MyBase.Columns("F_4M")
        Me.dcF_4N = MyBase.Columns("F_4N")
        Me.dcRiportoG = MyBase.Columns("RiportoG")
        Me.dcF70 = MyBase.Columns("F70")
        Me.dcF_4Ac1 = MyBase.Columns("F_4Ac1")
        Me.dcF_4Bc1 = MyBase.Columns("F_4Bc1")
        Me.dcF_4Cc1 = MyBase.Columns("F_4Cc1")
        Me.dcF_4Dc1 = MyBase.Columns("F_4Dc1")
        Me.dcF_4Ec1 = MyBase.Columns("F_4Ec1")
        ' The system columns are bound last, in the same relative order in which InitClass creates
        ' them.
        Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
        Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

    End Sub

    ''' <summary>
    ''' Creates all columns in a fixed order and then the unique key. Column order sets each
    ''' column's ordinal, so inserting a column in the middle shifts the ordinal of every column
    ''' after it for any code that reads columns by index.
    ''' </summary>
    Private Sub InitClass()

        ' Each column is created with no expression and MappingType.Element, so it holds stored
        ' values and is written as a child element in XML. String columns get a MaxLength, which
        ' ADO.NET checks when a value is stored. FLAG takes at most 1 character, so storing "AB"
        ' fails with an ArgumentException.
        Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcFLAG.MaxLength = 1
        MyBase.Columns.Add(Me.dcFLAG)

        ' DatVar and OraVar are plain strings of at most 6 and 4 characters. Nothing in this class
        ' parses or validates their content.
        Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcDatVar.MaxLength = 6
        MyBase.Columns.Add(Me.dcDatVar)

        Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcOraVar.MaxLength = 4
        MyBase.Columns.Add(Me.dcOraVar)

        Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcFlagEdit.MaxLength = 1
        MyBase.Columns.Add(Me.dcFlagEdit)

        ' ChiavePadre, up to 4 characters, is the first column of the unique key built at the end.
        ' The extended property PK is a marker that ADO.NET only stores and writes into the XML
        ' schema; it is for code that reads ExtendedProperties.
        Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiavePadre.MaxLength = 4
        Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcChiavePadre)

        ' Second key column, up to 7 characters, carrying the same PK extended property.
        ' Sys_NumArc, the third key column, is created without that property.
        Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiaveCustom.MaxLength = 7
        Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcChiaveCustom)

        Me.dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcForzaDati.MaxLength = 1
        MyBase.Columns.Add(Me.dcForzaDati)

        ' Int16 column. The row's CalcG6 setter admits only 0 and 1, but the column itself accepts
        ' any Int16 written directly through the DataRow indexer.
        Me.dcCalcG6 = New DataColumn("CalcG6", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcCalcG6)

        ' Amount columns use Decimal, which keeps base-ten values exact, so adding values such as
        ' 0.10 does not accumulate binary rounding error.
        Me.dcF_1 = New DataColumn("F_1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_1)

        Me.dcF_2 = New DataColumn("F_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_2)

        Me.dcF_3 = New DataColumn("F_3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_3)

        ' CalcF_4 and the other CalcF_ columns are Int16, unlike the Decimal value columns beside
        ' them, and no range is set on them here.
        Me.dcCalcF_4 = New DataColumn("CalcF_4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcCalcF_4)

        Me.dcF_4 = New DataColumn("F_4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4)

        Me.dcF_5_VarDetr = New DataColumn("F_5_VarDetr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_5_VarDetr)

        Me.dcF_5 = New DataColumn("F_5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_5)

        ' The blocks for letters A to E repeat one pattern: a Rip2 column followed by c2_Imm,
        ' c3_Imm and c4_Imm, all Decimal. Their c1 columns are not created here but are appended
        ' near the end, after RiportoG and F70, so their ordinals are higher than the rest of
        ' their group.
        Me.dcF_4ARip2 = New DataColumn("F_4ARip2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4ARip2)

        Me.dcF_4Ac2_Imm = New DataColumn("F_4Ac2_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Ac2_Imm)

        Me.dcF_4Ac3_Imm = New DataColumn("F_4Ac3_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Ac3_Imm)

        Me.dcF_4Ac4_Imm = New DataColumn("F_4Ac4_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Ac4_Imm)

        Me.dcF_4BRip2 = New DataColumn("F_4BRip2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4BRip2)

        Me.dcF_4Bc2_Imm = New DataColumn("F_4Bc2_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Bc2_Imm)

        Me.dcF_4Bc3_Imm = New DataColumn("F_4Bc3_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Bc3_Imm)

        Me.dcF_4Bc4_Imm = New DataColumn("F_4Bc4_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Bc4_Imm)

        Me.dcF_4CRip2 = New DataColumn("F_4CRip2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4CRip2)

        Me.dcF_4Cc2_Imm = New DataColumn("F_4Cc2_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Cc2_Imm)

        Me.dcF_4Cc3_Imm = New DataColumn("F_4Cc3_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Cc3_Imm)

        Me.dcF_4Cc4_Imm = New DataColumn("F_4Cc4_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Cc4_Imm)

        Me.dcF_4DRip2 = New DataColumn("F_4DRip2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4DRip2)

        Me.dcF_4Dc2_Imm = New DataColumn("F_4Dc2_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Dc2_Imm)

        Me.dcF_4Dc3_Imm = New DataColumn("F_4Dc3_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Dc3_Imm)

        Me.dcF_4Dc4_Imm = New DataColumn("F_4Dc4_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Dc4_Imm)

        Me.dcF_4ERip2 = New DataColumn("F_4ERip2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4ERip2)

        Me.dcF_4Ec2_Imm = New DataColumn("F_4Ec2_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Ec2_Imm)

        Me.dcF_4Ec3_Imm = New DataColumn("F_4Ec3_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Ec3_Imm)

        Me.dcF_4Ec4_Imm = New DataColumn("F_4Ec4_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Ec4_Imm)

        ' Letters F, G and H use a longer pattern: an Int16 c1, then Decimal Rip, c2 and c3, an
        ' Int16 CalcF_4 c4 column, the Decimal c4, Rip2, and the three _Imm columns.
        Me.dcF_4Fc1 = New DataColumn("F_4Fc1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Fc1)

        Me.dcF_4FRip = New DataColumn("F_4FRip", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4FRip)

        Me.dcF_4Fc2 = New DataColumn("F_4Fc2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Fc2)

        Me.dcF_4Fc3 = New DataColumn("F_4Fc3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Fc3)

        Me.dcCalcF_4Fc4 = New DataColumn("CalcF_4Fc4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcCalcF_4Fc4)

        Me.dcF_4Fc4 = New DataColumn("F_4Fc4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Fc4)

        Me.dcF_4FRip2 = New DataColumn("F_4FRip2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4FRip2)

        Me.dcF_4Fc2_Imm = New DataColumn("F_4Fc2_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Fc2_Imm)

        Me.dcF_4Fc3_Imm = New DataColumn("F_4Fc3_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Fc3_Imm)

        Me.dcF_4Fc4_Imm = New DataColumn("F_4Fc4_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Fc4_Imm)

        Me.dcF_4Gc1 = New DataColumn("F_4Gc1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Gc1)

        Me.dcF_4GRip = New DataColumn("F_4GRip", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4GRip)

        Me.dcF_4Gc2 = New DataColumn("F_4Gc2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Gc2)

        Me.dcF_4Gc3 = New DataColumn("F_4Gc3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Gc3)

        Me.dcCalcF_4Gc4 = New DataColumn("CalcF_4Gc4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcCalcF_4Gc4)

        Me.dcF_4Gc4 = New DataColumn("F_4Gc4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Gc4)

        Me.dcF_4GRip2 = New DataColumn("F_4GRip2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4GRip2)

        Me.dcF_4Gc2_Imm = New DataColumn("F_4Gc2_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Gc2_Imm)

        Me.dcF_4Gc3_Imm = New DataColumn("F_4Gc3_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Gc3_Imm)

        Me.dcF_4Gc4_Imm = New DataColumn("F_4Gc4_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Gc4_Imm)

        Me.dcF_4Hc1 = New DataColumn("F_4Hc1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Hc1)

        Me.dcF_4HRip = New DataColumn("F_4HRip", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4HRip)

        Me.dcF_4Hc2 = New DataColumn("F_4Hc2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Hc2)

        Me.dcF_4Hc3 = New DataColumn("F_4Hc3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Hc3)

        Me.dcCalcF_4Hc4 = New DataColumn("CalcF_4Hc4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcCalcF_4Hc4)

        Me.dcF_4Hc4 = New DataColumn("F_4Hc4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Hc4)

        Me.dcF_4HRip2 = New DataColumn("F_4HRip2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4HRip2)

        Me.dcF_4Hc2_Imm = New DataColumn("F_4Hc2_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Hc2_Imm)

        Me.dcF_4Hc3_Imm = New DataColumn("F_4Hc3_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Hc3_Imm)

        Me.dcF_4Hc4_Imm = New DataColumn("F_4Hc4_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Hc4_Imm)

        Me.dcF_4Ic1 = New DataColumn("F_4Ic1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Ic1)

        Me.dcF_4Ic2 = New DataColumn("F_4Ic2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Ic2)

        Me.dcF_4Ic3 = New DataColumn("F_4Ic3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Ic3)

        Me.dcCalcF_4Ic4 = New DataColumn("CalcF_4Ic4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcCalcF_4Ic4)

        Me.dcF_4Ic4 = New DataColumn("F_4Ic4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Ic4)

        Me.dcF_4Ic2_Imm = New DataColumn("F_4Ic2_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Ic2_Imm)

        Me.dcF_4Ic3_Imm = New DataColumn("F_4Ic3_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Ic3_Imm)

        Me.dcF_4Ic4_Imm = New DataColumn("F_4Ic4_Imm", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Ic4_Imm)

        ' CalcF_4L follows the other CalcF_ columns as an Int16.
        Me.dcCalcF_4L = New DataColumn("CalcF_4L", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcCalcF_4L)

        ' F_4L is Int16, not Decimal like its neighbours F_4M and F_4N, so its row property has no
        ' bolNegative overload.
        Me.dcF_4L = New DataColumn("F_4L", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4L)

        Me.dcF_4M = New DataColumn("F_4M", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4M)

        Me.dcF_4N = New DataColumn("F_4N", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4N)

        ' RiportoG holds an Int16, so only values from -32768 to 32767 can be stored in it.
        Me.dcRiportoG = New DataColumn("RiportoG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcRiportoG)

        ' F70 is the only Int64 column, so its row property returns Long and uses a long-reading
        ' helper instead of the Decimal one.
        Me.dcF70 = New DataColumn("F70", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF70)

        ' The Int16 c1 columns for letters A to E are created here, after all other value columns
        ' and before the system columns.
        Me.dcF_4Ac1 = New DataColumn("F_4Ac1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Ac1)

        Me.dcF_4Bc1 = New DataColumn("F_4Bc1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Bc1)

        Me.dcF_4Cc1 = New DataColumn("F_4Cc1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Cc1)

        Me.dcF_4Dc1 = New DataColumn("F_4Dc1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Dc1)

        Me.dcF_4Ec1 = New DataColumn("F_4Ec1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcF_4Ec1)

        ' Sys_NumArc is a string of up to 3 characters and the third key column. The same
        ' ChiavePadre and ChiaveCustom pair may therefore appear once for each distinct Sys_NumArc
        ' value.
        Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcSys_NumArc.MaxLength = 3
        MyBase.Columns.Add(Me.dcSys_NumArc)

        ' Sys_Identity numbers rows in this in-memory table. AllowDBNull False means it can never
        ' be cleared.
        Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        Me.dcSys_Identity.AllowDBNull = False
        ' With seed 1 and step 1, the first new row gets 1, the second 2 and the third 3. If rows
        ' already loaded hold a higher value such as 10, the next new row gets 11.
        Me.dcSys_Identity.AutoIncrement = True
        Me.dcSys_Identity.AutoIncrementSeed = 1
        Me.dcSys_Identity.AutoIncrementStep = 1
        MyBase.Columns.Add(Me.dcSys_Identity)

        ' Sys_NumDic has no default and AllowDBNull False, so adding a row without setting it
        ' fails with a NoNullAllowedException.
        Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        Me.dcSys_NumDic.AllowDBNull = False
        MyBase.Columns.Add(Me.dcSys_NumDic)

        ' The key columns are in this order: ChiavePadre, ChiaveCustom, Sys_NumArc. FindByKey
        ' passes its values in the same order, so the two must change together.
        Dim pk(2) As DataColumn
        pk(0) = Me.dcChiavePadre
        pk(1) = Me.dcChiaveCustom
        pk(2) = Me.dcSys_NumArc
        ' Passing True makes this constraint the table's primary key. Rows.Find in FindByKey needs
        ' that key, and it also forbids nulls in the three columns. Example: if a row with key
        ' values ("0001", "ABC", "001") already exists, adding a second row with those values
        ' raises a ConstraintException while constraints are enforced.
        Me.Constraints.Add(New UniqueConstraint("UqcIVA_028", pk, True))

    End Sub

    ''' <summary>
    ''' Each column property returns its cached field. After a clone or deserialization the value is
    ''' correct only once InitVars has run, and it is Nothing for any column the schema lacked.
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

    Public ReadOnly Property ForzaDatiColumn() As DataColumn
        Get
            Return Me.dcForzaDati
        End Get
    End Property

    Public ReadOnly Property CalcG6Column() As DataColumn
        Get
            Return Me.dcCalcG6
        End Get
    End Property

    Public ReadOnly Property F_1Column() As DataColumn
        Get
            Return Me.dcF_1
        End Get
    End Property

    Public ReadOnly Property F_2Column() As DataColumn
        Get
            Return Me.dcF_2
        End Get
    End Property

    Public ReadOnly Property F_3Column() As DataColumn
        Get
            Return Me.dcF_3
        End Get
    End Property

    Public ReadOnly Property CalcF_4Column() As DataColumn
        Get
            Return Me.dcCalcF_4
        End Get
    End Property

    Public ReadOnly Property F_4Column() As DataColumn
        Get
            Return Me.dcF_4
        End Get
    End Property

    Public ReadOnly Property F_5_VarDetrColumn() As DataColumn
        Get
            Return Me.dcF_5_VarDetr
        End Get
    End Property

    Public ReadOnly Property F_5Column() As DataColumn
        Get
            Return Me.dcF_5
        End Get
    End Property

    Public ReadOnly Property F_4ARip2Column() As DataColumn
        Get
            Return Me.dcF_4ARip2
        End Get
    End Property

    Public ReadOnly Property F_4Ac2_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Ac2_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Ac3_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Ac3_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Ac4_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Ac4_Imm
        End Get
    End Property

    Public ReadOnly Property F_4BRip2Column() As DataColumn
        Get
            Return Me.dcF_4BRip2
        End Get
    End Property

    Public ReadOnly Property F_4Bc2_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Bc2_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Bc3_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Bc3_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Bc4_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Bc4_Imm
        End Get
    End Property

    Public ReadOnly Property F_4CRip2Column() As DataColumn
        Get
            Return Me.dcF_4CRip2
        End Get
    End Property

    Public ReadOnly Property F_4Cc2_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Cc2_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Cc3_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Cc3_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Cc4_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Cc4_Imm
        End Get
    End Property

    Public ReadOnly Property F_4DRip2Column() As DataColumn
        Get
            Return Me.dcF_4DRip2
        End Get
    End Property

    Public ReadOnly Property F_4Dc2_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Dc2_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Dc3_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Dc3_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Dc4_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Dc4_Imm
        End Get
    End Property

    Public ReadOnly Property F_4ERip2Column() As DataColumn
        Get
            Return Me.dcF_4ERip2
        End Get
    End Property

    Public ReadOnly Property F_4Ec2_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Ec2_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Ec3_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Ec3_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Ec4_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Ec4_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Fc1Column() As DataColumn
        Get
            Return Me.dcF_4Fc1
        End Get
    End Property

    Public ReadOnly Property F_4FRipColumn() As DataColumn
        Get
            Return Me.dcF_4FRip
        End Get
    End Property

    Public ReadOnly Property F_4Fc2Column() As DataColumn
        Get
            Return Me.dcF_4Fc2
        End Get
    End Property

    Public ReadOnly Property F_4Fc3Column() As DataColumn
        Get
            Return Me.dcF_4Fc3
        End Get
    End Property

    Public ReadOnly Property CalcF_4Fc4Column() As DataColumn
        Get
            Return Me.dcCalcF_4Fc4
        End Get
    End Property

    Public ReadOnly Property F_4Fc4Column() As DataColumn
        Get
            Return Me.dcF_4Fc4
        End Get
    End Property

    Public ReadOnly Property F_4FRip2Column() As DataColumn
        Get
            Return Me.dcF_4FRip2
        End Get
    End Property

    Public ReadOnly Property F_4Fc2_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Fc2_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Fc3_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Fc3_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Fc4_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Fc4_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Gc1Column() As DataColumn
        Get
            Return Me.dcF_4Gc1
        End Get
    End Property

    Public ReadOnly Property F_4GRipColumn() As DataColumn
        Get
            Return Me.dcF_4GRip
        End Get
    End Property

    Public ReadOnly Property F_4Gc2Column() As DataColumn
        Get
            Return Me.dcF_4Gc2
        End Get
    End Property

    Public ReadOnly Property F_4Gc3Column() As DataColumn
        Get
            Return Me.dcF_4Gc3
        End Get
    End Property

    Public ReadOnly Property CalcF_4Gc4Column() As DataColumn
        Get
            Return Me.dcCalcF_4Gc4
        End Get
    End Property

    Public ReadOnly Property F_4Gc4Column() As DataColumn
        Get
            Return Me.dcF_4Gc4
        End Get
    End Property

    Public ReadOnly Property F_4GRip2Column() As DataColumn
        Get
            Return Me.dcF_4GRip2
        End Get
    End Property

    Public ReadOnly Property F_4Gc2_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Gc2_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Gc3_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Gc3_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Gc4_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Gc4_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Hc1Column() As DataColumn
        Get
            Return Me.dcF_4Hc1
        End Get
    End Property

    Public ReadOnly Property F_4HRipColumn() As DataColumn
        Get
            Return Me.dcF_4HRip
        End Get
    End Property

    Public ReadOnly Property F_4Hc2Column() As DataColumn
        Get
            Return Me.dcF_4Hc2
        End Get
    End Property

    Public ReadOnly Property F_4Hc3Column() As DataColumn
        Get
            Return Me.dcF_4Hc3
        End Get
    End Property

    Public ReadOnly Property CalcF_4Hc4Column() As DataColumn
        Get
            Return Me.dcCalcF_4Hc4
        End Get
    End Property

    Public ReadOnly Property F_4Hc4Column() As DataColumn
        Get
            Return Me.dcF_4Hc4
        End Get
    End Property

    Public ReadOnly Property F_4HRip2Column() As DataColumn
        Get
            Return Me.dcF_4HRip2
        End Get
    End Property

    Public ReadOnly Property F_4Hc2_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Hc2_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Hc3_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Hc3_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Hc4_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Hc4_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Ic1Column() As DataColumn
        Get
            Return Me.dcF_4Ic1
        End Get
    End Property

    Public ReadOnly Property F_4Ic2Column() As DataColumn
        Get
            Return Me.dcF_4Ic2
        End Get
    End Property

    Public ReadOnly Property F_4Ic3Column() As DataColumn
        Get
            Return Me.dcF_4Ic3
        End Get
    End Property

    Public ReadOnly Property CalcF_4Ic4Column() As DataColumn
        Get
            Return Me.dcCalcF_4Ic4
        End Get
    End Property

    Public ReadOnly Property F_4Ic4Column() As DataColumn
        Get
            Return Me.dcF_4Ic4
        End Get
    End Property

    Public ReadOnly Property F_4Ic2_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Ic2_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Ic3_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Ic3_Imm
        End Get
    End Property

    Public ReadOnly Property F_4Ic4_ImmColumn() As DataColumn
        Get
            Return Me.dcF_4Ic4_Imm
        End Get
    End Property

    Public ReadOnly Property CalcF_4LColumn() As DataColumn
        Get
            Return Me.dcCalcF_4L
        End Get
    End Property

    Public ReadOnly Property F_4LColumn() As DataColumn
        Get
            Return Me.dcF_4L
        End Get
    End Property

    Public ReadOnly Property F_4MColumn() As DataColumn
        Get
            Return Me.dcF_4M
        End Get
    End Property

    Public ReadOnly Property F_4NColumn() As DataColumn
        Get
            Return Me.dcF_4N
        End Get
    End Property

    Public ReadOnly Property RiportoGColumn() As DataColumn
        Get
            Return Me.dcRiportoG
        End Get
    End Property

    ''' <summary>
    ''' F70Column is the only accessor that returns an Int64 column.
    ''' </summary>
    Public ReadOnly Property F70Column() As DataColumn
        Get
            Return Me.dcF70
        End Get
    End Property

    Public ReadOnly Property F_4Ac1Column() As DataColumn
        Get
            Return Me.dcF_4Ac1
        End Get
    End Property

    Public ReadOnly Property F_4Bc1Column() As DataColumn
        Get
            Return Me.dcF_4Bc1
        End Get
    End Property

    Public ReadOnly Property F_4Cc1Column() As DataColumn
        Get
            Return Me.dcF_4Cc1
        End Get
    End Property

    Public ReadOnly Property F_4Dc1Column() As DataColumn
        Get
            Return Me.dcF_4Dc1
        End Get
    End Property

    Public ReadOnly Property F_4Ec1Column() As DataColumn
        Get
            Return Me.dcF_4Ec1
        End Get
    End Property

    ''' <summary>
    ''' Sys_NumArcColumn returns the third key column, which FindByKey matches against its third
    ''' argument.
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
    ''' Counts every row in Rows, including rows marked Deleted, which stay there until
    ''' AcceptChanges. Rows created by New_IVA_028Row but not yet added are not counted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
        Get
            Return MyBase.Rows.Count
        End Get
    End Property

    ''' <summary>
    ''' Default property, so table(i) returns the row at position i already cast to _IVA_028Row. The
    ''' cast holds because NewRowFromBuilder creates that row type. An index outside 0 to Count - 1
    ''' throws an IndexOutOfRangeException.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_028Row
        Get
            Return CType(Me.Rows(index), _IVA_028Row)
        End Get
    End Property

    ''' <summary>
    ''' The base Clone returns a new instance of this type with the same columns and constraints but
    ''' no rows. InitVars then re-reads the clone's columns by name, so its fields refer to the
    ''' columns the clone actually holds.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
        Dim cln As _IVA_028DataTable = CType(MyBase.Clone, _IVA_028DataTable)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the result is an _IVA_028Row with this table's
    ''' schema. It stays detached, uncounted and unchecked against the key until Add_IVA_028Row adds
    ''' it.
    ''' </summary>
    Public Function New_IVA_028Row() As _IVA_028Row
        Return CType(Me.NewRow, _IVA_028Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out entirely instead of marking it Deleted, so no deletion is left
    ''' for a later update to send. The row's Delete method keeps one.
    ''' </summary>
    Public Sub Remove_IVA_028Row(ByVal row As _IVA_028Row)
        Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding runs the constraint checks. A duplicate key raises a ConstraintException and a
    ''' missing Sys_NumDic raises a NoNullAllowedException. A row that already belongs to a table
    ''' cannot be added again.
    ''' </summary>
    Public Sub Add_IVA_028Row(ByVal row As _IVA_028Row)
        Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates Rows as plain Objects in collection order. Each item must be cast to _IVA_028Row,
    ''' and rows marked Deleted are included.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return Me.Rows.GetEnumerator()
    End Function

    ''' <summary>
    ''' The DataTable calls this hook whenever it creates a row, including during loads and merges,
    ''' so rows it creates are _IVA_028Row instances.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
        Return New _IVA_028Row(builder)
    End Function

    ''' <summary>
    ''' Tells ADO.NET which row type to use, for example when Select builds its result array, so
    ''' that array can be cast to _IVA_028Row().
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
        Return GetType(_IVA_028Row)
    End Function

    ''' <summary>
    ''' Finds the row whose three key values equal the arguments, in the key order set in InitClass,
    ''' or returns Nothing when no row matches. With the table's CaseSensitive left at its default
    ''' of False, a search for "abc" also matches a row keyed "ABC".
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_028Row
        Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_028Row)
    End Function

End Class

''' <summary>
''' Typed row for IVA_028. Each property passes the current cell value and the column name to
''' helpers inherited from DataRowBase. Decimal and Long columns also get a read-only overload
''' taking bolNegative, which is passed through to the read helper; the parameterless version passes
''' False.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()> _
Public Class _IVA_028Row
    Inherits DataRowBase

    ''' <summary>
    ''' The owning typed table, cached once at construction so that the properties reach the column
    ''' fields without casting Table on every access.
    ''' </summary>
    Private dtIVA_028 As _IVA_028DataTable

    ''' <summary>
    ''' Called from NewRowFromBuilder with the table's builder, so Table is an _IVA_028DataTable and
    ''' the cast holds.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
        MyBase.New(rb)
        Me.dtIVA_028 = CType(Me.Table, _IVA_028DataTable)
    End Sub

    ''' <summary>
    ''' String getters pass the raw cell value, which is DBNull for a column never set, to
    ''' GetFieldString together with the column name. What is returned for DBNull is up to that
    ''' helper.
    ''' </summary>
    Public Property FLAG() As String
        Get
            Return MyBase.GetFieldString(Me(dtIVA_028.FLAGColumn), dtIVA_028.FLAGColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            ' Setters hand the current cell value, the new value and the column name to SetField.
            ' The column's MaxLength still limits the stored string.
            MyBase.SetField(Me(dtIVA_028.FLAGColumn), Value, dtIVA_028.FLAGColumn.ColumnName)
        End Set
    End Property

    Public Property DatVar() As String
        Get
            Return MyBase.GetFieldString(Me(dtIVA_028.DatVarColumn), dtIVA_028.DatVarColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            MyBase.SetField(Me(dtIVA_028.DatVarColumn), Value, dtIVA_028.DatVarColumn.ColumnName)
        End Set
    End Property

    Public Property OraVar() As String
        Get
            Return MyBase.GetFieldString(Me(dtIVA_028.OraVarColumn), dtIVA_028.OraVarColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            MyBase.SetField(Me(dtIVA_028.OraVarColumn), Value, dtIVA_028.OraVarColumn.ColumnName)
        End Set
    End Property

    Public Property FlagEdit() As String
        Get
            Return MyBase.GetFieldString(Me(dtIVA_028.FlagEditColumn), dtIVA_028.FlagEditColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            MyBase.SetField(Me(dtIVA_028.FlagEditColumn), Value, dtIVA_028.FlagEditColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' ChiavePadre is part of the primary key. Changing it on a row already in the table is checked
    ''' against the unique constraint when the change is committed, and a value that duplicates
    ''' another row's key raises a ConstraintException.
    ''' </summary>
    Public Property ChiavePadre() As String
        Get
            Return MyBase.GetFieldString(Me(dtIVA_028.ChiavePadreColumn), dtIVA_028.ChiavePadreColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            MyBase.SetField(Me(dtIVA_028.ChiavePadreColumn), Value, dtIVA_028.ChiavePadreColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Second key column; a change is checked in the same way, and at most 7 characters fit.
    ''' </summary>
    Public Property ChiaveCustom() As String
        Get
            Return MyBase.GetFieldString(Me(dtIVA_028.ChiaveCustomColumn), dtIVA_028.ChiaveCustomColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            MyBase.SetField(Me(dtIVA_028.ChiaveCustomColumn), Value, dtIVA_028.ChiaveCustomColumn.ColumnName)
        End Set
    End Property

    Public Property ForzaDati() As String
        Get
            Return MyBase.GetFieldString(Me(dtIVA_028.ForzaDatiColumn), dtIVA_028.ForzaDatiColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            MyBase.SetField(Me(dtIVA_028.ForzaDatiColumn), Value, dtIVA_028.ForzaDatiColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' CalcG6 is the only property here whose setter filters values. A rejected value is reported
    ''' in a message box and the cell keeps its old value. No exception reaches the caller, so the
    ''' caller cannot tell from the call alone whether the write happened.
    ''' </summary>
    Public Property CalcG6() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.CalcG6Column), dtIVA_028.CalcG6Column.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            ' The check tests whether the value's text occurs inside the string 0|1. Traced: 0
            ' gives "0" and 1 gives "1", and both are found. 2 gives "2", -1 gives "-1" and 10
            ' gives "10", and none of these is a substring. So only 0 and 1 pass.
            If Not ("0|1").Contains(Value.ToString) Then
                ' MsgBox is modal, so the setter does not return until the user closes the
                ' message.
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel " & _
                                     "combo associato alla colonna CalcG6 della tabella IVA_028", Value.ToString))
            Else
                ' Only accepted values reach SetField.
                MyBase.SetField(Me(dtIVA_028.CalcG6Column), Value, dtIVA_028.CalcG6Column.ColumnName)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Decimal getter passes False for bolNegative, which gives the same result as calling the
    ''' overload below with False.
    ''' </summary>
    Public Property F_1() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_1Column), dtIVA_028.F_1Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_1Column), Value, dtIVA_028.F_1Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Overloaded by parameter: F_1(True) and F_1 read the same cell and differ only in the flag
    ''' handed to GetFieldDec. This overload has no setter, so writes always use the parameterless
    ''' form.
    ''' </summary>
    Public ReadOnly Property F_1(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_1Column), dtIVA_028.F_1Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_2() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_2Column), dtIVA_028.F_2Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_2Column), Value, dtIVA_028.F_2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_2(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_2Column), dtIVA_028.F_2Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_3() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_3Column), dtIVA_028.F_3Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_3Column), Value, dtIVA_028.F_3Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_3(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_3Column), dtIVA_028.F_3Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' CalcF_4 is Int16 with no value filter, unlike CalcG6, so any Int16 is stored. Int16
    ''' properties have no bolNegative overload.
    ''' </summary>
    Public Property CalcF_4() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.CalcF_4Column), dtIVA_028.CalcF_4Column.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.CalcF_4Column), Value, dtIVA_028.CalcF_4Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' F_4 shares its name stem with CalcF_4 above, but this class computes nothing between the
    ''' two; any link between them is kept by the code that sets them.
    ''' </summary>
    Public Property F_4() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Column), dtIVA_028.F_4Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Column), Value, dtIVA_028.F_4Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Column), dtIVA_028.F_4Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' F_5_VarDetr and F_5 follow the same Decimal pattern as F_1.
    ''' </summary>
    Public Property F_5_VarDetr() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_5_VarDetrColumn), dtIVA_028.F_5_VarDetrColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_5_VarDetrColumn), Value, dtIVA_028.F_5_VarDetrColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_5_VarDetr(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_5_VarDetrColumn), dtIVA_028.F_5_VarDetrColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_5() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_5Column), dtIVA_028.F_5Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_5Column), Value, dtIVA_028.F_5Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_5(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_5Column), dtIVA_028.F_5Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4ARip2() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4ARip2Column), dtIVA_028.F_4ARip2Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4ARip2Column), Value, dtIVA_028.F_4ARip2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4ARip2(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4ARip2Column), dtIVA_028.F_4ARip2Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' The three _Imm properties of each letter sit directly after that letter's Rip2 property,
    ''' matching the column order in InitClass.
    ''' </summary>
    Public Property F_4Ac2_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ac2_ImmColumn), dtIVA_028.F_4Ac2_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Ac2_ImmColumn), Value, dtIVA_028.F_4Ac2_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Ac2_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ac2_ImmColumn), dtIVA_028.F_4Ac2_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Ac3_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ac3_ImmColumn), dtIVA_028.F_4Ac3_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Ac3_ImmColumn), Value, dtIVA_028.F_4Ac3_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Ac3_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ac3_ImmColumn), dtIVA_028.F_4Ac3_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Ac4_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ac4_ImmColumn), dtIVA_028.F_4Ac4_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Ac4_ImmColumn), Value, dtIVA_028.F_4Ac4_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Ac4_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ac4_ImmColumn), dtIVA_028.F_4Ac4_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4BRip2() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4BRip2Column), dtIVA_028.F_4BRip2Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4BRip2Column), Value, dtIVA_028.F_4BRip2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4BRip2(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4BRip2Column), dtIVA_028.F_4BRip2Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Bc2_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Bc2_ImmColumn), dtIVA_028.F_4Bc2_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Bc2_ImmColumn), Value, dtIVA_028.F_4Bc2_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Bc2_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Bc2_ImmColumn), dtIVA_028.F_4Bc2_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Bc3_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Bc3_ImmColumn), dtIVA_028.F_4Bc3_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Bc3_ImmColumn), Value, dtIVA_028.F_4Bc3_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Bc3_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Bc3_ImmColumn), dtIVA_028.F_4Bc3_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Bc4_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Bc4_ImmColumn), dtIVA_028.F_4Bc4_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Bc4_ImmColumn), Value, dtIVA_028.F_4Bc4_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Bc4_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Bc4_ImmColumn), dtIVA_028.F_4Bc4_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4CRip2() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4CRip2Column), dtIVA_028.F_4CRip2Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4CRip2Column), Value, dtIVA_028.F_4CRip2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4CRip2(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4CRip2Column), dtIVA_028.F_4CRip2Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Cc2_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Cc2_ImmColumn), dtIVA_028.F_4Cc2_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Cc2_ImmColumn), Value, dtIVA_028.F_4Cc2_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Cc2_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Cc2_ImmColumn), dtIVA_028.F_4Cc2_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Cc3_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Cc3_ImmColumn), dtIVA_028.F_4Cc3_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Cc3_ImmColumn), Value, dtIVA_028.F_4Cc3_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Cc3_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Cc3_ImmColumn), dtIVA_028.F_4Cc3_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Cc4_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Cc4_ImmColumn), dtIVA_028.F_4Cc4_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Cc4_ImmColumn), Value, dtIVA_028.F_4Cc4_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Cc4_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Cc4_ImmColumn), dtIVA_028.F_4Cc4_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4DRip2() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4DRip2Column), dtIVA_028.F_4DRip2Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4DRip2Column), Value, dtIVA_028.F_4DRip2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4DRip2(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4DRip2Column), dtIVA_028.F_4DRip2Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Dc2_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Dc2_ImmColumn), dtIVA_028.F_4Dc2_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Dc2_ImmColumn), Value, dtIVA_028.F_4Dc2_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Dc2_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Dc2_ImmColumn), dtIVA_028.F_4Dc2_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Dc3_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Dc3_ImmColumn), dtIVA_028.F_4Dc3_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Dc3_ImmColumn), Value, dtIVA_028.F_4Dc3_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Dc3_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Dc3_ImmColumn), dtIVA_028.F_4Dc3_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Dc4_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Dc4_ImmColumn), dtIVA_028.F_4Dc4_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Dc4_ImmColumn), Value, dtIVA_028.F_4Dc4_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Dc4_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Dc4_ImmColumn), dtIVA_028.F_4Dc4_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4ERip2() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4ERip2Column), dtIVA_028.F_4ERip2Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4ERip2Column), Value, dtIVA_028.F_4ERip2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4ERip2(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4ERip2Column), dtIVA_028.F_4ERip2Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Ec2_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ec2_ImmColumn), dtIVA_028.F_4Ec2_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Ec2_ImmColumn), Value, dtIVA_028.F_4Ec2_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Ec2_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ec2_ImmColumn), dtIVA_028.F_4Ec2_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Ec3_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ec3_ImmColumn), dtIVA_028.F_4Ec3_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Ec3_ImmColumn), Value, dtIVA_028.F_4Ec3_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Ec3_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ec3_ImmColumn), dtIVA_028.F_4Ec3_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Ec4_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ec4_ImmColumn), dtIVA_028.F_4Ec4_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Ec4_ImmColumn), Value, dtIVA_028.F_4Ec4_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Ec4_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ec4_ImmColumn), dtIVA_028.F_4Ec4_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' F_4Fc1 is one of the Int16 columns in the F block. It is read with GetFieldShort and written
    ''' without checks.
    ''' </summary>
    Public Property F_4Fc1() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.F_4Fc1Column), dtIVA_028.F_4Fc1Column.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.F_4Fc1Column), Value, dtIVA_028.F_4Fc1Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' F_4FRip appears only in the F, G and H blocks; letters A to E have only the Rip2 form.
    ''' </summary>
    Public Property F_4FRip() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4FRipColumn), dtIVA_028.F_4FRipColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4FRipColumn), Value, dtIVA_028.F_4FRipColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4FRip(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4FRipColumn), dtIVA_028.F_4FRipColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Fc2() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Fc2Column), dtIVA_028.F_4Fc2Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Fc2Column), Value, dtIVA_028.F_4Fc2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Fc2(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Fc2Column), dtIVA_028.F_4Fc2Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Fc3() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Fc3Column), dtIVA_028.F_4Fc3Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Fc3Column), Value, dtIVA_028.F_4Fc3Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Fc3(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Fc3Column), dtIVA_028.F_4Fc3Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' CalcF_4Fc4 is linked to F_4Fc4 below only by name. This class computes nothing between them,
    ''' so any link is kept by the code that sets them.
    ''' </summary>
    Public Property CalcF_4Fc4() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.CalcF_4Fc4Column), dtIVA_028.CalcF_4Fc4Column.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.CalcF_4Fc4Column), Value, dtIVA_028.CalcF_4Fc4Column.ColumnName)
        End Set
    End Property

    Public Property F_4Fc4() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Fc4Column), dtIVA_028.F_4Fc4Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Fc4Column), Value, dtIVA_028.F_4Fc4Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Fc4(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Fc4Column), dtIVA_028.F_4Fc4Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4FRip2() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4FRip2Column), dtIVA_028.F_4FRip2Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4FRip2Column), Value, dtIVA_028.F_4FRip2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4FRip2(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4FRip2Column), dtIVA_028.F_4FRip2Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Fc2_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Fc2_ImmColumn), dtIVA_028.F_4Fc2_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Fc2_ImmColumn), Value, dtIVA_028.F_4Fc2_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Fc2_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Fc2_ImmColumn), dtIVA_028.F_4Fc2_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Fc3_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Fc3_ImmColumn), dtIVA_028.F_4Fc3_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Fc3_ImmColumn), Value, dtIVA_028.F_4Fc3_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Fc3_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Fc3_ImmColumn), dtIVA_028.F_4Fc3_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Fc4_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Fc4_ImmColumn), dtIVA_028.F_4Fc4_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Fc4_ImmColumn), Value, dtIVA_028.F_4Fc4_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Fc4_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Fc4_ImmColumn), dtIVA_028.F_4Fc4_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' The G block repeats the F block: Int16 c1, then Decimal Rip, c2 and c3.
    ''' </summary>
    Public Property F_4Gc1() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.F_4Gc1Column), dtIVA_028.F_4Gc1Column.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.F_4Gc1Column), Value, dtIVA_028.F_4Gc1Column.ColumnName)
        End Set
    End Property

    Public Property F_4GRip() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4GRipColumn), dtIVA_028.F_4GRipColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4GRipColumn), Value, dtIVA_028.F_4GRipColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4GRip(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4GRipColumn), dtIVA_028.F_4GRipColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Gc2() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Gc2Column), dtIVA_028.F_4Gc2Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Gc2Column), Value, dtIVA_028.F_4Gc2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Gc2(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Gc2Column), dtIVA_028.F_4Gc2Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Gc3() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Gc3Column), dtIVA_028.F_4Gc3Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Gc3Column), Value, dtIVA_028.F_4Gc3Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Gc3(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Gc3Column), dtIVA_028.F_4Gc3Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' A plain Int16 store with no range or value check, like the other CalcF_ properties.
    ''' </summary>
    Public Property CalcF_4Gc4() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.CalcF_4Gc4Column), dtIVA_028.CalcF_4Gc4Column.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.CalcF_4Gc4Column), Value, dtIVA_028.CalcF_4Gc4Column.ColumnName)
        End Set
    End Property

    Public Property F_4Gc4() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Gc4Column), dtIVA_028.F_4Gc4Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Gc4Column), Value, dtIVA_028.F_4Gc4Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Gc4(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Gc4Column), dtIVA_028.F_4Gc4Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4GRip2() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4GRip2Column), dtIVA_028.F_4GRip2Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4GRip2Column), Value, dtIVA_028.F_4GRip2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4GRip2(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4GRip2Column), dtIVA_028.F_4GRip2Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Gc2_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Gc2_ImmColumn), dtIVA_028.F_4Gc2_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Gc2_ImmColumn), Value, dtIVA_028.F_4Gc2_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Gc2_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Gc2_ImmColumn), dtIVA_028.F_4Gc2_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Gc3_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Gc3_ImmColumn), dtIVA_028.F_4Gc3_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Gc3_ImmColumn), Value, dtIVA_028.F_4Gc3_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Gc3_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Gc3_ImmColumn), dtIVA_028.F_4Gc3_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Gc4_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Gc4_ImmColumn), dtIVA_028.F_4Gc4_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Gc4_ImmColumn), Value, dtIVA_028.F_4Gc4_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Gc4_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Gc4_ImmColumn), dtIVA_028.F_4Gc4_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' The H block repeats the F and G layout, property for property.
    ''' </summary>
    Public Property F_4Hc1() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.F_4Hc1Column), dtIVA_028.F_4Hc1Column.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.F_4Hc1Column), Value, dtIVA_028.F_4Hc1Column.ColumnName)
        End Set
    End Property

    Public Property F_4HRip() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4HRipColumn), dtIVA_028.F_4HRipColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4HRipColumn), Value, dtIVA_028.F_4HRipColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4HRip(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4HRipColumn), dtIVA_028.F_4HRipColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Hc2() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Hc2Column), dtIVA_028.F_4Hc2Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Hc2Column), Value, dtIVA_028.F_4Hc2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Hc2(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Hc2Column), dtIVA_028.F_4Hc2Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Hc3() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Hc3Column), dtIVA_028.F_4Hc3Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Hc3Column), Value, dtIVA_028.F_4Hc3Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Hc3(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Hc3Column), dtIVA_028.F_4Hc3Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Int16 with no value filter; only CalcG6 restricts its values.
    ''' </summary>
    Public Property CalcF_4Hc4() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.CalcF_4Hc4Column), dtIVA_028.CalcF_4Hc4Column.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.CalcF_4Hc4Column), Value, dtIVA_028.CalcF_4Hc4Column.ColumnName)
        End Set
    End Property

    Public Property F_4Hc4() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Hc4Column), dtIVA_028.F_4Hc4Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Hc4Column), Value, dtIVA_028.F_4Hc4Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Hc4(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Hc4Column), dtIVA_028.F_4Hc4Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4HRip2() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4HRip2Column), dtIVA_028.F_4HRip2Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4HRip2Column), Value, dtIVA_028.F_4HRip2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4HRip2(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4HRip2Column), dtIVA_028.F_4HRip2Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Hc2_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Hc2_ImmColumn), dtIVA_028.F_4Hc2_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Hc2_ImmColumn), Value, dtIVA_028.F_4Hc2_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Hc2_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Hc2_ImmColumn), dtIVA_028.F_4Hc2_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Hc3_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Hc3_ImmColumn), dtIVA_028.F_4Hc3_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Hc3_ImmColumn), Value, dtIVA_028.F_4Hc3_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Hc3_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Hc3_ImmColumn), dtIVA_028.F_4Hc3_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Hc4_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Hc4_ImmColumn), dtIVA_028.F_4Hc4_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Hc4_ImmColumn), Value, dtIVA_028.F_4Hc4_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Hc4_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Hc4_ImmColumn), dtIVA_028.F_4Hc4_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Ic1() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.F_4Ic1Column), dtIVA_028.F_4Ic1Column.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.F_4Ic1Column), Value, dtIVA_028.F_4Ic1Column.ColumnName)
        End Set
    End Property

    Public Property F_4Ic2() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ic2Column), dtIVA_028.F_4Ic2Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Ic2Column), Value, dtIVA_028.F_4Ic2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Ic2(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ic2Column), dtIVA_028.F_4Ic2Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Ic3() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ic3Column), dtIVA_028.F_4Ic3Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Ic3Column), Value, dtIVA_028.F_4Ic3Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Ic3(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ic3Column), dtIVA_028.F_4Ic3Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Same Int16 pattern as the other CalcF_ c4 properties.
    ''' </summary>
    Public Property CalcF_4Ic4() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.CalcF_4Ic4Column), dtIVA_028.CalcF_4Ic4Column.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.CalcF_4Ic4Column), Value, dtIVA_028.CalcF_4Ic4Column.ColumnName)
        End Set
    End Property

    Public Property F_4Ic4() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ic4Column), dtIVA_028.F_4Ic4Column.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Ic4Column), Value, dtIVA_028.F_4Ic4Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Ic4(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ic4Column), dtIVA_028.F_4Ic4Column.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Ic2_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ic2_ImmColumn), dtIVA_028.F_4Ic2_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Ic2_ImmColumn), Value, dtIVA_028.F_4Ic2_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Ic2_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ic2_ImmColumn), dtIVA_028.F_4Ic2_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Ic3_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ic3_ImmColumn), dtIVA_028.F_4Ic3_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Ic3_ImmColumn), Value, dtIVA_028.F_4Ic3_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Ic3_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ic3_ImmColumn), dtIVA_028.F_4Ic3_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4Ic4_Imm() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ic4_ImmColumn), dtIVA_028.F_4Ic4_ImmColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4Ic4_ImmColumn), Value, dtIVA_028.F_4Ic4_ImmColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4Ic4_Imm(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4Ic4_ImmColumn), dtIVA_028.F_4Ic4_ImmColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' CalcF_4L and F_4L are both Int16, so both use GetFieldShort and neither has a bolNegative
    ''' overload.
    ''' </summary>
    Public Property CalcF_4L() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.CalcF_4LColumn), dtIVA_028.CalcF_4LColumn.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.CalcF_4LColumn), Value, dtIVA_028.CalcF_4LColumn.ColumnName)
        End Set
    End Property

    Public Property F_4L() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.F_4LColumn), dtIVA_028.F_4LColumn.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.F_4LColumn), Value, dtIVA_028.F_4LColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' F_4M and F_4N return to the Decimal pattern with a bolNegative overload.
    ''' </summary>
    Public Property F_4M() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4MColumn), dtIVA_028.F_4MColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4MColumn), Value, dtIVA_028.F_4MColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4M(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4MColumn), dtIVA_028.F_4MColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property F_4N() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4NColumn), dtIVA_028.F_4NColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dtIVA_028.F_4NColumn), Value, dtIVA_028.F_4NColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F_4N(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dtIVA_028.F_4NColumn), dtIVA_028.F_4NColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Int16 property. Because Option Strict is Off, a late-bound caller can pass an Integer or
    ''' Long, and a value outside the Int16 range fails in conversion before SetField is reached.
    ''' </summary>
    Public Property RiportoG() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.RiportoGColumn), dtIVA_028.RiportoGColumn.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.RiportoGColumn), Value, dtIVA_028.RiportoGColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' F70 maps to the Int64 column and passes False as the flag to GetFieldlong.
    ''' </summary>
    Public Property F70() As Long
        Get
            Return MyBase.GetFieldlong(Me(dtIVA_028.F70Column), dtIVA_028.F70Column.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetField(Me(dtIVA_028.F70Column), Value, dtIVA_028.F70Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Passes the caller's flag through to GetFieldlong, mirroring the Decimal overloads.
    ''' </summary>
    Public ReadOnly Property F70(ByVal bolNegative As Boolean) As Long
        Get
            Return MyBase.GetFieldlong(Me(dtIVA_028.F70Column), dtIVA_028.F70Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' The c1 properties for letters A to E come after F70, following the column order in InitClass
    ''' rather than their letter groups.
    ''' </summary>
    Public Property F_4Ac1() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.F_4Ac1Column), dtIVA_028.F_4Ac1Column.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.F_4Ac1Column), Value, dtIVA_028.F_4Ac1Column.ColumnName)
        End Set
    End Property

    Public Property F_4Bc1() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.F_4Bc1Column), dtIVA_028.F_4Bc1Column.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.F_4Bc1Column), Value, dtIVA_028.F_4Bc1Column.ColumnName)
        End Set
    End Property

    Public Property F_4Cc1() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.F_4Cc1Column), dtIVA_028.F_4Cc1Column.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.F_4Cc1Column), Value, dtIVA_028.F_4Cc1Column.ColumnName)
        End Set
    End Property

    Public Property F_4Dc1() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.F_4Dc1Column), dtIVA_028.F_4Dc1Column.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.F_4Dc1Column), Value, dtIVA_028.F_4Dc1Column.ColumnName)
        End Set
    End Property

    Public Property F_4Ec1() As Int16
        Get
            Return MyBase.GetFieldShort(Me(dtIVA_028.F_4Ec1Column), dtIVA_028.F_4Ec1Column.ColumnName)
        End Get
        Set(ByVal Value As Int16)
            MyBase.SetField(Me(dtIVA_028.F_4Ec1Column), Value, dtIVA_028.F_4Ec1Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Third key column. Like ChiavePadre, changing it re-checks the unique key, and at most 3
    ''' characters fit.
    ''' </summary>
    Public Property Sys_NumArc() As String
        Get
            Return MyBase.GetFieldString(Me(dtIVA_028.Sys_NumArcColumn), dtIVA_028.Sys_NumArcColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            MyBase.SetField(Me(dtIVA_028.Sys_NumArcColumn), Value, dtIVA_028.Sys_NumArcColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Reading returns the number ADO.NET assigned when the row was created. Writing replaces that
    ''' number, and AllowDBNull False means it cannot be set to null.
    ''' </summary>
    Public Property Sys_Identity() As Integer
        Get
            Return MyBase.GetFieldInt(Me(dtIVA_028.Sys_IdentityColumn), dtIVA_028.Sys_IdentityColumn.ColumnName)
        End Get
        Set(ByVal Value As Integer)
            MyBase.SetField(Me(dtIVA_028.Sys_IdentityColumn), Value, dtIVA_028.Sys_IdentityColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Must be set before the row is added, because the column rejects nulls and has no default
    ''' value.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
        Get
            Return MyBase.GetFieldInt(Me(dtIVA_028.Sys_NumDicColumn), dtIVA_028.Sys_NumDicColumn.ColumnName)
        End Get
        Set(ByVal Value As Integer)
            MyBase.SetField(Me(dtIVA_028.Sys_NumDicColumn), Value, dtIVA_028.Sys_NumDicColumn.ColumnName)
        End Set
    End Property

End Class

#End Region

End Class
