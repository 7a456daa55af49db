' Defines a typed DataSet that holds one table, IVA_022, along with the typed DataTable and
' DataRow classes for that table. The table class builds its columns and a three-column primary
' key in code and caches each DataColumn in a field. Typed row properties read and write cells
' through those cached columns, reached via the row's owning table. There are two ways to build
' the schema: the parameterless constructors create it directly, while deserialization rebuilds it
' from an XmlSchema string, merges it in, and then calls InitVars to rebind the cached fields by
' column name. Any path that rebuilds tables or columns, such as Clone, must call InitVars
' afterwards so that the cached references match the live objects.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Marked Serializable so the set can travel through .NET serialization, which uses the protected
''' constructor below. DebuggerStepThrough makes the debugger step over all of this code.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> Public Class dsIVA_022
	Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the IVA_022 table, set by InitClass or InitVars and returned by the
    ''' _IVA_022 property. It becomes stale if Tables is rebuilt without calling InitVars again.
    ''' </summary>
    Private dtIVA_022 As _IVA_022DataTable


	''' <summary>
	''' Creates an empty set whose single table and columns are built entirely in code, not read
	''' from any schema file.
	''' </summary>
	Public Sub New()

		MyBase.New()
		' InitClass must run after the base constructor so that the Tables collection exists
		' before the IVA_022 table is added to it.
		InitClass()

	End Sub

	''' <summary>
	''' Deserialization constructor, used by the runtime to rebuild a set. It first restores the
	''' schema and only then the data, because the rows need columns to be loaded into.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

		MyBase.New()
        ' The schema arrives as an XML string under the key XmlSchema. When it is Nothing, the
        ' code falls back to building the schema in code.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet
            ' Reads only the schema into a scratch DataSet, so ds ends up with tables and columns
            ' but no rows.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("IVA_022") Is Nothing) Then
                ' The wrapping constructor copies only the table name, so the table added here
                ' starts with no columns. The Merge below supplies them.
                Me.Tables.Add(New _IVA_022DataTable(ds.Tables("IVA_022")))
            End If
            ' Takes the data set name and the constraint setting from the serialized schema
            ' instead of the defaults that InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merging with MissingSchemaAction.Add copies the scratch set's columns and
            ' constraints into the same-named IVA_022 table. Since ds has no rows, only schema is
            ' merged here.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to come after the Merge; called earlier, every column lookup by name
            ' would find nothing and the cached fields would be Nothing.
            Me.InitVars()
        Else
            ' With no serialized schema, the layout is built exactly as in the public constructor.
            Me.InitClass()
        End If
        ' Loads the serialized row data into the schema that now exists.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name and then lets the table rebind its own column fields.
    ''' If no IVA_022 table is present, the field becomes Nothing and the table-level step is
    ''' skipped rather than failing.
    ''' </summary>
    Friend Sub InitVars()

        Me.dtIVA_022 = CType(Me.Tables("IVA_022"), _IVA_022DataTable)
        If Not (Me.dtIVA_022 Is Nothing) Then
            Me.dtIVA_022.InitVars()
        End If

    End Sub
    ''' <summary>
    ''' Sets EnforceConstraints to True so that the unique key defined by the table is checked as
    ''' rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_022"
        Me.EnforceConstraints = True

        Me.dtIVA_022 = New _IVA_022DataTable
        ' The table has to be added to Tables here, because InitVars and GetTabellaByType find it
        ' only by searching that collection.
        Me.Tables.Add(Me.dtIVA_022)

    End Sub
    ''' <summary>
    ''' Returning False keeps the Tables collection from being treated as a separately serializable
    ''' property. The schema travels through the XmlSchema value instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Same as ShouldSerializeTables, applied to the Relations collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Searches the set's tables for one whose runtime type equals objtype exactly and returns the
    ''' first match. For example, passing GetType(_IVA_022DataTable) returns the IVA_022 table.
    ''' Passing a base type such as GetType(DataTable) matches nothing, and the method returns
    ''' Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tbTable As DataTable
        For Each tbTable In Me.Tables
            ' Object.Equals on the two Type objects compares them exactly, so derived types do not
            ' match.
            If Object.Equals(tbTable.GetType, objtype) Then
                ' The cast succeeds only if objtype itself derives from DataTableBase. A matching
                ' table of another type would make CType throw.
                Return CType(tbTable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed access to the table held in the cached field. It is only as current as the last
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _IVA_022() As _IVA_022DataTable
        Get
            Return Me.dtIVA_022
        End Get
    End Property

    ''' <summary>
    ''' The base Clone creates a new instance of this same class and copies the schema without rows.
    ''' InitVars then points the clone's cached field at the clone's own IVA_022 table instead of
    ''' leaving it unset or stale.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_022 = CType(MyBase.Clone, dsIVA_022)
        cln.InitVars()
        Return cln
    End Function


	''' <summary>
	''' Typed table for IVA_022. It implements IEnumerable so that For Each over the table yields
	''' its rows directly.
	''' </summary>
	<DebuggerStepThrough()> Public Class _IVA_022DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Cached column references, one per column, filled by InitClass when columns are created or by
    ''' InitVars when they already exist. They let the typed row properties reach cells without
    ''' looking up names each time.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcForzaDati As DataColumn
    Private dcCalcG1 As DataColumn
    Private dcG1_1Cor As DataColumn
    Private dcG1_1Cos As DataColumn
    Private dcG1_2Cor As DataColumn
    Private dcG1_2Cos As DataColumn
    Private dcG1_3Cor As DataColumn
    Private dcG1_3Cos As DataColumn
    Private dcG1_4DiCui As DataColumn
    Private dcG1_4DiCuiArt1 As DataColumn
    Private dcG1_4TotCor As DataColumn
    Private dcG1_4TotCos As DataColumn
    Private dcG1_5 As DataColumn
    Private dcG1_6 As DataColumn
    Private dcG1_7 As DataColumn
    Private dcG1_8 As DataColumn
    Private dcG1_9 As DataColumn
    Private dcG1_10 As DataColumn
    Private dcG1_11 As DataColumn
    Private dcG1_12 As DataColumn
    Private dcG1_13 As DataColumn
    Private dcG1_14 As DataColumn
    Private dcG1_15 As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Used when the set builds its schema in code. It creates every column and the key first, then
    ''' assigns the base-class settings.
    ''' </summary>
    Friend Sub New()
        MyBase.New("IVA_022")
        Me.InitClass()
        ' Both constructors assign the same fixed values to these base-class settings, so a change
        ' in one should be mirrored in the other.
        Me.NomeDatabase = "TELROTRO-2025"
        Me.YearForDbUnico = "2025"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "Iva"

    End Sub
    ''' <summary>
    ''' Used during deserialization. Only the passed table's name is copied; no columns are created
    ''' here, so the column fields stay Nothing until columns arrive by Merge and InitVars runs.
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
    ''' Looks up each column by name in the existing Columns collection. A name that is missing
    ''' leaves its field as Nothing, and the matching typed row property would then fail on use.
    ''' Renaming a column in InitClass requires the same change here.
    ''' </summary>
    Friend Sub InitVars()

        Me.dcFLAG = MyBase.Columns("FLAG")
        Me.dcDatVar = MyBase.Columns("DatVar")
        Me.dcOraVar = MyBase.Columns("OraVar")
        Me.dcFlagEdit = MyBase.Columns("FlagEdit")
        Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
        Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
        Me.dcForzaDati = MyBase.Columns("ForzaDati")
        Me.dcCalcG1 = MyBase.Columns("CalcG1")
        Me.dcG1_1Cor = MyBase.Columns("G1_1Cor")
        Me.dcG1_1Cos = MyBase.Columns("G1_1Cos")
        Me.dcG1_2Cor = MyBase.Columns("G1_2Cor")
        Me.dcG1_2Cos = MyBase.Columns("G1_2Cos")
        Me.dcG1_3Cor = MyBase.Columns("G1_3Cor")
        Me.dcG1_3Cos = MyBase.Columns("G1_3Cos")
        Me.dcG1_4DiCui = MyBase.Columns("G1_4DiCui")
        Me.dcG1_4DiCuiArt1 = MyBase.Columns("G1_4DiCuiArt1")
        Me.dcG1_4TotCor = MyBase.Columns("G1_4TotCor")
        Me.dcG1_4TotCos = MyBase.Columns("G1_4TotCos")
        Me.dcG1_5 = MyBase.Columns("G1_5")
        Me.dcG1_6 = MyBase.Columns("G1_6")
        Me.dcG1_7 = MyBase.Columns("G1_7")
        Me.dcG1_8 = MyBase.Columns("G1_8")
        Me.dcG1_9 = MyBase.Columns("G1_9")
        Me.dcG1_10 = MyBase.Columns("G1_10")
        Me.dcG1_11 = MyBase.Columns("G1_11")
        Me.dcG1_12 = MyBase.Columns("G1_12")
        Me.dcG1_13 = MyBase.Columns("G1_13")
        Me.dcG1_14 = MyBase.Columns("G1_14")
        Me.dcG1_15 = MyBase.Columns("G1_15")
        Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
        Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

    End Sub
    ''' <summary>
    ''' Builds every column in the order they are added, then adds the unique key. The key must come
    ''' last because it refers to column objects that must already be in the table.
    ''' </summary>
    Private Sub InitClass()

        ' All string columns set MaxLength, so storing a longer string, for example two characters
        ' in FLAG, raises an ArgumentException from the column.
        Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcFLAG.MaxLength = 1
        MyBase.Columns.Add(Me.dcFLAG)

        ' DatVar accepts at most 6 characters and OraVar at most 4. No format is checked beyond
        ' those lengths.
        Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcDatVar.MaxLength = 6
        MyBase.Columns.Add(Me.dcDatVar)

        Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcOraVar.MaxLength = 4
        MyBase.Columns.Add(Me.dcOraVar)

        Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcFlagEdit.MaxLength = 1
        MyBase.Columns.Add(Me.dcFlagEdit)

        ' The PK extended property is metadata only, for code that reads ExtendedProperties. The
        ' key itself is enforced by the constraint added at the end of this method.
        Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiavePadre.MaxLength = 4
        Me.dcChiavePadre.ExtendedProperties.Add("PK", True)

        MyBase.Columns.Add(Me.dcChiavePadre)

        ' ChiaveCustom, at most 7 characters, is the second key column and carries the same PK
        ' marker.
        Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiaveCustom.MaxLength = 7
        Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)

        MyBase.Columns.Add(Me.dcChiaveCustom)

        Me.dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcForzaDati.MaxLength = 1
        MyBase.Columns.Add(Me.dcForzaDati)

        ' CalcG1 is a 16-bit integer. The column accepts any Short, and the narrower 0-or-1 rule
        ' lives only in the typed row setter.
        Me.dcCalcG1 = New DataColumn("CalcG1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcCalcG1)

        ' The decimal columns below have no length limit and allow DBNull. How a null cell is
        ' turned into a Decimal is left to the row base class helpers.
        Me.dcG1_1Cor = New DataColumn("G1_1Cor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_1Cor)

        Me.dcG1_1Cos = New DataColumn("G1_1Cos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_1Cos)

        Me.dcG1_2Cor = New DataColumn("G1_2Cor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_2Cor)

        Me.dcG1_2Cos = New DataColumn("G1_2Cos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_2Cos)

        Me.dcG1_3Cor = New DataColumn("G1_3Cor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_3Cor)

        Me.dcG1_3Cos = New DataColumn("G1_3Cos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_3Cos)

        Me.dcG1_4DiCui = New DataColumn("G1_4DiCui", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_4DiCui)

        Me.dcG1_4DiCuiArt1 = New DataColumn("G1_4DiCuiArt1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_4DiCuiArt1)

        Me.dcG1_4TotCor = New DataColumn("G1_4TotCor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_4TotCor)

        Me.dcG1_4TotCos = New DataColumn("G1_4TotCos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_4TotCos)

        Me.dcG1_5 = New DataColumn("G1_5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_5)

        Me.dcG1_6 = New DataColumn("G1_6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_6)

        Me.dcG1_7 = New DataColumn("G1_7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_7)

        Me.dcG1_8 = New DataColumn("G1_8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_8)

        Me.dcG1_9 = New DataColumn("G1_9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_9)

        Me.dcG1_10 = New DataColumn("G1_10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_10)

        Me.dcG1_11 = New DataColumn("G1_11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_11)

        Me.dcG1_12 = New DataColumn("G1_12", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_12)

        Me.dcG1_13 = New DataColumn("G1_13", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_13)

        Me.dcG1_14 = New DataColumn("G1_14", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_14)

        Me.dcG1_15 = New DataColumn("G1_15", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcG1_15)

        ' Sys_NumArc, at most 3 characters, is the third key column even though it has no PK
        ' extended property.
        Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcSys_NumArc.MaxLength = 3
        MyBase.Columns.Add(Me.dcSys_NumArc)

        ' Sys_Identity numbers new rows on its own, starting at 1 and rising by 1, so the first
        ' three rows created get 1, 2 and 3. It rejects null.
        Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        Me.dcSys_Identity.AllowDBNull = False
        Me.dcSys_Identity.AutoIncrement = True
        Me.dcSys_Identity.AutoIncrementSeed = 1
        Me.dcSys_Identity.AutoIncrementStep = 1
        MyBase.Columns.Add(Me.dcSys_Identity)

        ' Sys_NumDic rejects null and has no default or auto-increment, so a caller must set it
        ' before a row can be added to the table.
        Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        Me.dcSys_NumDic.AllowDBNull = False
        MyBase.Columns.Add(Me.dcSys_NumDic)

        ' In Visual Basic, Dim arPK(2) declares indexes 0 to 2, so the array holds exactly the
        ' three key columns.
        Dim arPK(2) As DataColumn
        arPK(0) = Me.dcChiavePadre
        arPK(1) = Me.dcChiaveCustom
        arPK(2) = Me.dcSys_NumArc
        ' The last argument, True, makes this constraint the table's primary key, which enables
        ' Rows.Find in FindByKey with the columns in this order. A second row with the same
        ' ChiavePadre, ChiaveCustom and Sys_NumArc is rejected while constraints are enforced.
        Me.Constraints.Add(New UniqueConstraint("UqcIVA_022", arPK, True))

    End Sub
    ''' <summary>
    ''' The Column properties below expose the cached DataColumn objects. The typed row properties
    ''' go through them, so they return Nothing if InitVars has not run after a schema rebuild.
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
        Public ReadOnly Property CalcG1Column() As DataColumn
            Get
                Return Me.dcCalcG1
            End Get
        End Property
        Public ReadOnly Property G1_1CorColumn() As DataColumn
            Get
                Return Me.dcG1_1Cor
            End Get
        End Property
        Public ReadOnly Property G1_1CosColumn() As DataColumn
            Get
                Return Me.dcG1_1Cos
            End Get
        End Property
        Public ReadOnly Property G1_2CorColumn() As DataColumn
            Get
                Return Me.dcG1_2Cor
            End Get
        End Property
        Public ReadOnly Property G1_2CosColumn() As DataColumn
            Get
                Return Me.dcG1_2Cos
            End Get
        End Property
        Public ReadOnly Property G1_3CorColumn() As DataColumn
            Get
                Return Me.dcG1_3Cor
            End Get
        End Property
        Public ReadOnly Property G1_3CosColumn() As DataColumn
            Get
                Return Me.dcG1_3Cos
            End Get
        End Property
        Public ReadOnly Property G1_4DiCuiColumn() As DataColumn
            Get
                Return Me.dcG1_4DiCui
            End Get
        End Property
        Public ReadOnly Property G1_4DiCuiArt1Column() As DataColumn
            Get
                Return Me.dcG1_4DiCuiArt1
            End Get
        End Property
        Public ReadOnly Property G1_4TotCorColumn() As DataColumn
            Get
                Return Me.dcG1_4TotCor
            End Get
        End Property
        Public ReadOnly Property G1_4TotCosColumn() As DataColumn
            Get
                Return Me.dcG1_4TotCos
            End Get
        End Property
        Public ReadOnly Property G1_5Column() As DataColumn
            Get
                Return Me.dcG1_5
            End Get
        End Property
        Public ReadOnly Property G1_6Column() As DataColumn
            Get
                Return Me.dcG1_6
            End Get
        End Property
        Public ReadOnly Property G1_7Column() As DataColumn
            Get
                Return Me.dcG1_7
            End Get
        End Property
        Public ReadOnly Property G1_8Column() As DataColumn
            Get
                Return Me.dcG1_8
            End Get
        End Property
        Public ReadOnly Property G1_9Column() As DataColumn
            Get
                Return Me.dcG1_9
            End Get
        End Property
        Public ReadOnly Property G1_10Column() As DataColumn
            Get
                Return Me.dcG1_10
            End Get
        End Property
        Public ReadOnly Property G1_11Column() As DataColumn
            Get
                Return Me.dcG1_11
            End Get
        End Property
        Public ReadOnly Property G1_12Column() As DataColumn
            Get
                Return Me.dcG1_12
            End Get
        End Property
        Public ReadOnly Property G1_13Column() As DataColumn
            Get
                Return Me.dcG1_13
            End Get
        End Property
        Public ReadOnly Property G1_14Column() As DataColumn
            Get
                Return Me.dcG1_14
            End Get
        End Property
        Public ReadOnly Property G1_15Column() As DataColumn
            Get
                Return Me.dcG1_15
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
        ''' Number of rows currently in the collection, including rows marked Deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns the row at a zero-based position, cast to the typed row. An index outside 0 to
        ''' Count minus 1 throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_022Row
            Get
                Return CType(Rows(index), _IVA_022Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the data set's Clone, the base copy builds new column objects, so InitVars must
        ''' rebind the cached fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
		    Dim cln As _IVA_022DataTable = CType(MyBase.Clone, _IVA_022DataTable)
		    cln.InitVars()
		    Return cln
	    End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The returned row is
        ''' detached and gets its Sys_Identity value, but it is not in the table until
        ''' Add_IVA_022Row is called.
        ''' </summary>
        Public Function New_IVA_022Row() As _IVA_022Row

            Return CType(Me.NewRow, _IVA_022Row)

        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright instead of marking it Deleted,
        ''' so it will not appear among the table's deleted changes.
        ''' </summary>
        Public Sub Remove_IVA_022Row(ByVal row As _IVA_022Row)

            Rows.Remove(row)

        End Sub

        ''' <summary>
        ''' Adding checks the column rules and the unique key, so a row missing Sys_NumDic or
        ''' repeating an existing key combination is rejected here.
        ''' </summary>
        Public Sub Add_IVA_022Row(ByVal row As _IVA_022Row)

            Rows.Add(row)

        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection, so each item is an _IVA_022Row that the caller must cast
        ''' from Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Called by the DataTable whenever it creates a row, which is why every row in this table
        ''' is an _IVA_022Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _IVA_022Row(builder)

        End Function

        ''' <summary>
        ''' Tells the DataTable which row class to use for typed row arrays; it must match the class
        ''' built in NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_IVA_022Row)

        End Function
        ''' <summary>
        ''' Arguments must be passed in key order: ChiavePadre, ChiaveCustom, Sys_NumArc. Returns
        ''' Nothing when no row has that combination.
        ''' </summary>
        Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, Sys_NumArc As String) As _IVA_022Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_022Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row for IVA_022. Each property reads or writes its cell through the owning table's
    ''' cached columns and passes the column name to the base helpers.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _IVA_022Row
        Inherits DataRowBase
        ''' <summary>
        ''' Owning table, cast once at construction so every property can reach the cached columns
        ''' without casting again.
        ''' </summary>
        Private dtIVA_022 As _IVA_022DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Table is already set by the row builder here, so the cast always yields the table
            ' that created the row.
            Me.dtIVA_022 = CType(Table, _IVA_022DataTable)
        End Sub

        ''' <summary>
        ''' The string properties pass the raw cell value and the column name to GetFieldString and
        ''' SetField. Length limits come from the column's MaxLength, not from this class.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Of Object)(Me.Item(dtIVA_022.FLAGColumn), dtIVA_022.FLAGColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Of String)(Me.Item(dtIVA_022.FLAGColumn), Value, dtIVA_022.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Of Object)(Me.Item(dtIVA_022.DatVarColumn), dtIVA_022.DatVarColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Of String)(Me.Item(dtIVA_022.DatVarColumn), Value, dtIVA_022.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Of Object)(Me.Item(dtIVA_022.OraVarColumn), dtIVA_022.OraVarColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Of String)(Me.Item(dtIVA_022.OraVarColumn), Value, dtIVA_022.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Of Object)(Me.Item(dtIVA_022.FlagEditColumn), dtIVA_022.FlagEditColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Of String)(Me.Item(dtIVA_022.FlagEditColumn), Value, dtIVA_022.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Of Object)(Me.Item(dtIVA_022.ChiavePadreColumn), dtIVA_022.ChiavePadreColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Of String)(Me.Item(dtIVA_022.ChiavePadreColumn), Value, dtIVA_022.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Of Object)(Me.Item(dtIVA_022.ChiaveCustomColumn), dtIVA_022.ChiaveCustomColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Of String)(Me.Item(dtIVA_022.ChiaveCustomColumn), Value, dtIVA_022.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ForzaDati() As String
            Get
                Return GetFieldString(Of Object)(Me.Item(dtIVA_022.ForzaDatiColumn), dtIVA_022.ForzaDatiColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Of String)(Me.Item(dtIVA_022.ForzaDatiColumn), Value, dtIVA_022.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read like the other typed values, through a helper that receives the raw cell and the
        ''' column name.
        ''' </summary>
        Public Property CalcG1() As Short
            Get
                Return GetFieldShort(Of Object)(Me.Item(dtIVA_022.CalcG1Column), dtIVA_022.CalcG1Column.ColumnName)
            End Get
            Set(Value As Short)
                ' Only 0 and 1 pass this check, because their text forms are the only ones a Short
                ' can produce that appear inside the text 0|1. For example, 2 gives 2, which is
                ' not found there, and -1 gives -1, which is also not found.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value does not throw. The setter shows a message box naming the
                    ' value and the column, then returns, leaving the cell unchanged, so callers
                    ' cannot detect the rejection except by reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcG1 della tabella IVA_022", Value.ToString))
                    Exit Property
                End If
                SetField(Of Short)(Me.Item(dtIVA_022.CalcG1Column), Value, dtIVA_022.CalcG1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each decimal column has a pair of properties. This read-write form always passes False
        ''' to GetFieldDec, while the overload below lets the caller choose that flag.
        ''' </summary>
        Public Property G1_1Cor() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_1CorColumn), dtIVA_022.G1_1CorColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_1CorColumn), Value, dtIVA_022.G1_1CorColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that passes the caller's bolNegative flag to GetFieldDec in place of
        ''' the fixed False. Writes go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property G1_1Cor(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_1CorColumn), dtIVA_022.G1_1CorColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_1Cos() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_1CosColumn), dtIVA_022.G1_1CosColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_1CosColumn), Value, dtIVA_022.G1_1CosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_1Cos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_1CosColumn), dtIVA_022.G1_1CosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_2Cor() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_2CorColumn), dtIVA_022.G1_2CorColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_2CorColumn), Value, dtIVA_022.G1_2CorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_2Cor(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_2CorColumn), dtIVA_022.G1_2CorColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_2Cos() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_2CosColumn), dtIVA_022.G1_2CosColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_2CosColumn), Value, dtIVA_022.G1_2CosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_2Cos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_2CosColumn), dtIVA_022.G1_2CosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_3Cor() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_3CorColumn), dtIVA_022.G1_3CorColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_3CorColumn), Value, dtIVA_022.G1_3CorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_3Cor(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_3CorColumn), dtIVA_022.G1_3CorColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_3Cos() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_3CosColumn), dtIVA_022.G1_3CosColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_3CosColumn), Value, dtIVA_022.G1_3CosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_3Cos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_3CosColumn), dtIVA_022.G1_3CosColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' G1_4DiCui, G1_4DiCuiArt1 and the two G1_4Tot columns follow the same read-write plus
        ''' flagged read-only pair as G1_1Cor.
        ''' </summary>
        Public Property G1_4DiCui() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_4DiCuiColumn), dtIVA_022.G1_4DiCuiColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_4DiCuiColumn), Value, dtIVA_022.G1_4DiCuiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_4DiCui(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_4DiCuiColumn), dtIVA_022.G1_4DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_4DiCuiArt1() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_4DiCuiArt1Column), dtIVA_022.G1_4DiCuiArt1Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_4DiCuiArt1Column), Value, dtIVA_022.G1_4DiCuiArt1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_4DiCuiArt1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_4DiCuiArt1Column), dtIVA_022.G1_4DiCuiArt1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' G1_4TotCor is stored like any other column. Nothing in these classes computes it from
        ''' other G1 values, so keeping it consistent is up to the caller.
        ''' </summary>
        Public Property G1_4TotCor() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_4TotCorColumn), dtIVA_022.G1_4TotCorColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_4TotCorColumn), Value, dtIVA_022.G1_4TotCorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_4TotCor(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_4TotCorColumn), dtIVA_022.G1_4TotCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_4TotCos() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_4TotCosColumn), dtIVA_022.G1_4TotCosColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_4TotCosColumn), Value, dtIVA_022.G1_4TotCosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_4TotCos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_4TotCosColumn), dtIVA_022.G1_4TotCosColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' G1_5 through G1_15 repeat the same pair of properties, each bound to its own cached
        ''' column.
        ''' </summary>
        Public Property G1_5() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_5Column), dtIVA_022.G1_5Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_5Column), Value, dtIVA_022.G1_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_5Column), dtIVA_022.G1_5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_6() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_6Column), dtIVA_022.G1_6Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_6Column), Value, dtIVA_022.G1_6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_6Column), dtIVA_022.G1_6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_7() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_7Column), dtIVA_022.G1_7Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_7Column), Value, dtIVA_022.G1_7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_7Column), dtIVA_022.G1_7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_8() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_8Column), dtIVA_022.G1_8Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_8Column), Value, dtIVA_022.G1_8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_8Column), dtIVA_022.G1_8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_9() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_9Column), dtIVA_022.G1_9Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_9Column), Value, dtIVA_022.G1_9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_9(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_9Column), dtIVA_022.G1_9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_10() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_10Column), dtIVA_022.G1_10Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_10Column), Value, dtIVA_022.G1_10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_10Column), dtIVA_022.G1_10Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_11() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_11Column), dtIVA_022.G1_11Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_11Column), Value, dtIVA_022.G1_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_11Column), dtIVA_022.G1_11Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_12() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_12Column), dtIVA_022.G1_12Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_12Column), Value, dtIVA_022.G1_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_12Column), dtIVA_022.G1_12Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_13() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_13Column), dtIVA_022.G1_13Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_13Column), Value, dtIVA_022.G1_13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_13Column), dtIVA_022.G1_13Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_14() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_14Column), dtIVA_022.G1_14Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_14Column), Value, dtIVA_022.G1_14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_14Column), dtIVA_022.G1_14Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G1_15() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_15Column), dtIVA_022.G1_15Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                SetField(Of Decimal)(Me.Item(dtIVA_022.G1_15Column), Value, dtIVA_022.G1_15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G1_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me.Item(dtIVA_022.G1_15Column), dtIVA_022.G1_15Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumArc is part of the primary key, so changing it on a row already in the table can
        ''' collide with another row's key and be rejected.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Of Object)(Me.Item(dtIVA_022.Sys_NumArcColumn), dtIVA_022.Sys_NumArcColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Of String)(Me.Item(dtIVA_022.Sys_NumArcColumn), Value, dtIVA_022.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Normally filled by the column's auto-increment when the row is created. Writing it here
        ''' replaces that number.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Of Object)(Me.Item(dtIVA_022.Sys_IdentityColumn), dtIVA_022.Sys_IdentityColumn.ColumnName)
            End Get
            Set(Value As Integer)
                SetField(Of Integer)(Me.Item(dtIVA_022.Sys_IdentityColumn), Value, dtIVA_022.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Must be set before the row is added, because the column rejects null and supplies no
        ''' value of its own.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Of Object)(Me.Item(dtIVA_022.Sys_NumDicColumn), dtIVA_022.Sys_NumDicColumn.ColumnName)
            End Get
            Set(Value As Integer)
                SetField(Of Integer)(Me.Item(dtIVA_022.Sys_NumDicColumn), Value, dtIVA_022.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
