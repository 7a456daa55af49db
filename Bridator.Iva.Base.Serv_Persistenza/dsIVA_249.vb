' Defines a typed DataSet holding one table, IVA_249, together with a nested table class for its
' sixteen columns and a row class that exposes each column as a typed property. A new instance
' builds the table schema in code. A deserialized instance instead rebuilds the schema from the
' XML carried in the serialization data, merges it in, and then re-binds its cached fields through
' InitVars. InitVars must run whenever the Tables collection is rebuilt, on deserialization and on
' Clone, so that the typed accessors point at live objects. Rows are identified by the pair KeyPrg
' plus Sys_NumArc, which a unique primary-key constraint enforces and FindByKey searches on.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 DebuggerStepThrough()> _
Public Class dsIVA_249
    Inherits DataSetBase


    ''' <summary>
    ''' Cached reference to the only table. InitClass or InitVars sets it, and the _IVA_249 property
    ''' returns it. It stays Nothing if a deserialized schema contained no table named IVA_249.
    ''' </summary>
    Private dtIVA_249 As _IVA_249DataTable

    ''' <summary>
    ''' Builds the schema entirely from code, with no serialized input.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the DataSet during deserialization. The schema is restored first and the row data
    ''' afterwards, because the data can only be loaded into tables that already have their columns.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The "XmlSchema" entry carries the schema text. When it is missing, the Else branch falls
        ' back to the code-built schema.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Wraps the table in the typed class only when the schema names IVA_249. The wrapping
            ' constructor copies just the table name, so the table is added with no columns.
            If (Not (ds.Tables("IVA_249")) Is Nothing) Then
                Me.Tables.Add(New _IVA_249DataTable(ds.Tables("IVA_249")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the columns and constraints of the
            ' schema-only set into the empty typed table.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must follow the merge. Before it, the table has no columns, and every cached
            ' column field would come back Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Loads the serialized rows into tables whose schema is now in place. Both branches above
        ' reach this call.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds the cached table field by name, then lets the table re-bind its own column fields.
    ''' The nested call is skipped when no IVA_249 table exists.
    ''' </summary>
    Friend Sub InitVars()
        Me.dtIVA_249 = CType(Me.Tables("IVA_249"), _IVA_249DataTable)
        If (Not (Me.dtIVA_249) Is Nothing) Then
            Me.dtIVA_249.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Used only by constructors. It names the set, turns constraint checking on and adds a freshly
    ''' built table.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_249"
        ' With constraints enforced, adding a row whose KeyPrg and Sys_NumArc pair already exists
        ' raises a ConstraintException.
        Me.EnforceConstraints = True
        Me.dtIVA_249 = New _IVA_249DataTable()
        Me.Tables.Add(Me.dtIVA_249)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of design-time serialization, because the
    ''' class rebuilds its tables itself.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False likewise keeps the Relations collection out of design-time serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; a subclass of objtype
    ''' does not match. Passing GetType(_IVA_249DataTable) returns the IVA_249 table, and any type
    ''' with no matching table returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then Return CType(dt, DataTableBase)
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Gives typed access to the table through the cached field, so the value is only as current as
    ''' the last InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _IVA_249() As _IVA_249DataTable
        Get
            Return Me.dtIVA_249
        End Get
    End Property

    ''' <summary>
    ''' The base clone produces a new set with its own tables. InitVars then points the copy's
    ''' cached field at the copy's table instead of leaving it unset.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim cln As dsIVA_249 = CType(MyBase.Clone, dsIVA_249)
        cln.InitVars()

        Return cln
    End Function


    ''' <summary>
    ''' Typed table for IVA_249. Its column fields are filled by InitClass when it is built in code,
    ''' and by InitVars after a merge or clone.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_249DataTable
        Inherits DataTableBase
        Implements IEnumerable
        ''' <summary>
        ''' Cached column objects. The typed row properties read them, so they must refer to columns
        ''' of this same table.
        ''' </summary>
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
        Private dcMultiDiretto As DataColumn
        Private dcAccolta As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Builds the columns in code, then sets the base-class properties for database name,
        ''' schema, update order and program namespace.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_249")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Copies only the source table's name and no columns. The caller must merge the schema in
        ''' and then call InitVars before the typed accessors can be used.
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
        ''' Looks each column up by name. A name missing from the schema leaves its field Nothing,
        ''' and the matching row property then fails when it indexes the row.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcKeyPrg = Me.Columns("KeyPrg")
            Me.dcDescr = Me.Columns("Descr")
            Me.dcDataProd = Me.Columns("DataProd")
            Me.dcDiretta = Me.Columns("Diretta")
            Me.dcConDir = Me.Columns("ConDir")
            Me.dcKEYCAF = Me.Columns("KEYCAF")
            Me.dcSocOrd = Me.Columns("SocOrd")
            Me.dcCodSoc = Me.Columns("CodSoc")
            Me.dcOrdinam = Me.Columns("Ordinam")
            Me.dcMultiDiretto = Me.Columns("MultiDiretto")
            Me.dcAccolta = Me.Columns("Accolta")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
        End Sub

        ''' <summary>
        ''' Creates every column in a fixed order, sets the string length limits, and adds the
        ''' two-column key constraint last, once both key columns are in the table.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' For string columns, MaxLength makes assigning a longer value through the row throw
            ' an ArgumentException. For example, a two-character FLAG exceeds the limit of 1.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            Me.dcKeyPrg = New DataColumn("KeyPrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyPrg.MaxLength = 3
            ' Only KeyPrg carries the "PK" extended property, although the key constraint below
            ' spans two columns.
            Me.dcKeyPrg.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyPrg)
            Me.dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescr.MaxLength = 40
            Me.Columns.Add(dcDescr)
            Me.dcDataProd = New DataColumn("DataProd", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataProd.MaxLength = 8
            Me.Columns.Add(dcDataProd)
            Me.dcDiretta = New DataColumn("Diretta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDiretta.MaxLength = 1
            Me.Columns.Add(dcDiretta)
            Me.dcConDir = New DataColumn("ConDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcConDir.MaxLength = 4
            Me.Columns.Add(dcConDir)
            Me.dcKEYCAF = New DataColumn("KEYCAF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKEYCAF.MaxLength = 3
            Me.Columns.Add(dcKEYCAF)
            Me.dcSocOrd = New DataColumn("SocOrd", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSocOrd.MaxLength = 1
            Me.Columns.Add(dcSocOrd)
            Me.dcCodSoc = New DataColumn("CodSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodSoc.MaxLength = 3
            Me.Columns.Add(dcCodSoc)
            ' Ordinam and MultiDiretto are Int16 columns with no length limit. Ordinam's allowed
            ' values are checked only in the row property.
            Me.dcOrdinam = New DataColumn("Ordinam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcOrdinam)
            Me.dcMultiDiretto = New DataColumn("MultiDiretto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMultiDiretto)
            Me.dcAccolta = New DataColumn("Accolta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAccolta.MaxLength = 1
            Me.Columns.Add(dcAccolta)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Auto-increment with seed 1 and step 1 gives added rows the values 1, 2, 3 and so on.
            ' AllowDBNull False means the column always holds a value.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' In VB, arrDc(1) declares two elements, indexes 0 and 1, one for each key column.
            Dim arrDc(1) As DataColumn
            arrDc(0) = Me.dcKeyPrg
            arrDc(1) = Me.dcSys_NumArc
            ' Passing True makes this constraint the table's primary key, which Rows.Find in
            ' FindByKey requires. The key order is KeyPrg first, then Sys_NumArc.
            Dim cns As UniqueConstraint = New UniqueConstraint("UqcIVA_249", arrDc, True)

            Me.Constraints.Add(cns)
        End Sub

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

        Public ReadOnly Property KeyPrgColumn() As DataColumn
            Get
                Return Me.dcKeyPrg
            End Get
        End Property

        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                Return Me.dcDescr
            End Get
        End Property

        Public ReadOnly Property DataProdColumn() As DataColumn
            Get
                Return Me.dcDataProd
            End Get
        End Property

        Public ReadOnly Property DirettaColumn() As DataColumn
            Get
                Return Me.dcDiretta
            End Get
        End Property

        Public ReadOnly Property ConDirColumn() As DataColumn
            Get
                Return Me.dcConDir
            End Get
        End Property

        Public ReadOnly Property KEYCAFColumn() As DataColumn
            Get
                Return Me.dcKEYCAF
            End Get
        End Property

        Public ReadOnly Property SocOrdColumn() As DataColumn
            Get
                Return Me.dcSocOrd
            End Get
        End Property

        Public ReadOnly Property CodSocColumn() As DataColumn
            Get
                Return Me.dcCodSoc
            End Get
        End Property

        Public ReadOnly Property OrdinamColumn() As DataColumn
            Get
                Return Me.dcOrdinam
            End Get
        End Property

        Public ReadOnly Property MultiDirettoColumn() As DataColumn
            Get
                Return Me.dcMultiDiretto
            End Get
        End Property

        Public ReadOnly Property AccoltaColumn() As DataColumn
            Get
                Return Me.dcAccolta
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

        ''' <summary>
        ''' Counts every row in the Rows collection, whatever its state.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position to the typed row. An index outside the range 0 to
        ''' Count - 1 throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_249Row
            Get
                Return CType(Me.Rows(index), _IVA_249Row)
            End Get
        End Property

        ''' <summary>
        ''' The base clone copies the schema without data. InitVars then binds the copy's column
        ''' fields to the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim cln As _IVA_249DataTable = CType(MyBase.Clone, _IVA_249DataTable)
            cln.InitVars()

            Return cln
        End Function

        ''' <summary>
        ''' Returns a typed row that is not yet part of the table. It must be passed to
        ''' Add_IVA_249Row before lookups or enumeration can see it.
        ''' </summary>
        Public Function New_IVA_249Row() As _IVA_249Row
            Return CType(Me.NewRow, _IVA_249Row)
        End Function

        Public Sub Remove_IVA_249Row(ByVal row As _IVA_249Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding the row runs the unique-key check, so a duplicate KeyPrg and Sys_NumArc pair is
        ''' rejected here.
        ''' </summary>
        Public Sub Add_IVA_249Row(ByVal row As _IVA_249Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection directly, so loops over the table receive DataRow items
        ''' that can be cast to _IVA_249Row.
        ''' </summary>
        Public Overloads Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Makes NewRow, and so New_IVA_249Row, create _IVA_249Row instances rather than plain
        ''' DataRow objects.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
            Return New _IVA_249Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the DataTable machinery so that it matches the rows built
        ''' by NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_249Row)
        End Function

        ''' <summary>
        ''' Searches the primary key with values in constraint order. For example, FindByKey("A01",
        ''' "001") returns the row holding exactly that pair, or Nothing when there is none.
        ''' </summary>
        Public Function FindByKey(ByVal KeyPrg As String, ByVal Sys_NumArc As String) As _IVA_249Row
            Return CType(Me.Rows.Find(New Object() {KeyPrg, Sys_NumArc}), _IVA_249Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row whose properties read and write their column through the DataRowBase helpers.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_249Row
        Inherits DataRowBase
        Private dtIVA_249 As _IVA_249DataTable

        ''' <summary>
        ''' The builder already attaches the row to its table, so casting Me.Table here caches the
        ''' typed table for every property.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            Me.dtIVA_249 = CType(Me.Table, _IVA_249DataTable)
        End Sub

        ''' <summary>
        ''' Each property follows the same pattern: fetch the cached column from the table, read or
        ''' write the row's value for it, and pass the column's own name to the base helper.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim f As DataColumn = dtIVA_249.FLAGColumn
                Return MyBase.GetFieldString(MyBase.Item(f), dtIVA_249.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim f As DataColumn = dtIVA_249.FLAGColumn
                MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim f As DataColumn = dtIVA_249.DatVarColumn
                Return MyBase.GetFieldString(MyBase.Item(f), dtIVA_249.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim f As DataColumn = dtIVA_249.DatVarColumn
                MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim f As DataColumn = dtIVA_249.OraVarColumn
                Return MyBase.GetFieldString(MyBase.Item(f), dtIVA_249.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim f As DataColumn = dtIVA_249.OraVarColumn
                MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.OraVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Changing KeyPrg on a row already in the table is checked against the unique key,
        ''' together with Sys_NumArc.
        ''' </summary>
        Public Property KeyPrg() As String
            Get
                Dim f As DataColumn = dtIVA_249.KeyPrgColumn
                Return MyBase.GetFieldString(MyBase.Item(f), dtIVA_249.KeyPrgColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim f As DataColumn = dtIVA_249.KeyPrgColumn
                MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.KeyPrgColumn.ColumnName)
            End Set
        End Property

        Public Property Descr() As String
            Get
                Dim f As DataColumn = dtIVA_249.DescrColumn
                Return MyBase.GetFieldString(MyBase.Item(f), dtIVA_249.DescrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim f As DataColumn = dtIVA_249.DescrColumn
                MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.DescrColumn.ColumnName)
            End Set
        End Property

        Public Property DataProd() As String
            Get
                Dim f As DataColumn = dtIVA_249.DataProdColumn
                Return MyBase.GetFieldString(MyBase.Item(f), dtIVA_249.DataProdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim f As DataColumn = dtIVA_249.DataProdColumn
                MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.DataProdColumn.ColumnName)
            End Set
        End Property

        Public Property Diretta() As String
            Get
                Dim f As DataColumn = dtIVA_249.DirettaColumn
                Return MyBase.GetFieldString(MyBase.Item(f), dtIVA_249.DirettaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim f As DataColumn = dtIVA_249.DirettaColumn
                MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.DirettaColumn.ColumnName)
            End Set
        End Property

        Public Property ConDir() As String
            Get
                Dim f As DataColumn = dtIVA_249.ConDirColumn
                Return MyBase.GetFieldString(MyBase.Item(f), dtIVA_249.ConDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim f As DataColumn = dtIVA_249.ConDirColumn
                MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.ConDirColumn.ColumnName)
            End Set
        End Property

        Public Property KEYCAF() As String
            Get
                Dim f As DataColumn = dtIVA_249.KEYCAFColumn
                Return MyBase.GetFieldString(MyBase.Item(f), dtIVA_249.KEYCAFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim f As DataColumn = dtIVA_249.KEYCAFColumn
                MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.KEYCAFColumn.ColumnName)
            End Set
        End Property

        Public Property SocOrd() As String
            Get
                Dim f As DataColumn = dtIVA_249.SocOrdColumn
                Return MyBase.GetFieldString(MyBase.Item(f), dtIVA_249.SocOrdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim f As DataColumn = dtIVA_249.SocOrdColumn
                MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.SocOrdColumn.ColumnName)
            End Set
        End Property

        Public Property CodSoc() As String
            Get
                Dim f As DataColumn = dtIVA_249.CodSocColumn
                Return MyBase.GetFieldString(MyBase.Item(f), dtIVA_249.CodSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim f As DataColumn = dtIVA_249.CodSocColumn
                MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.CodSocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads through the short-typed helper, matching the Int16 column.
        ''' </summary>
        Public Property Ordinam() As Short
            Get
                Dim f As DataColumn = dtIVA_249.OrdinamColumn
                Return MyBase.GetFieldShort(MyBase.Item(f), dtIVA_249.OrdinamColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Accepts a value only when its text occurs in "0|1|2". For example, 1 gives "1",
                ' which is found, so it is stored. 3 gives "3", which is not found, so a message
                ' box appears and the field keeps its previous value.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Ordinam della tabella IVA_249", Value.ToString))
                Else
                    Dim f As DataColumn = dtIVA_249.OrdinamColumn
                    MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.OrdinamColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike Ordinam, any Short value is written here without a check.
        ''' </summary>
        Public Property MultiDiretto() As Short
            Get
                Dim f As DataColumn = dtIVA_249.MultiDirettoColumn
                Return MyBase.GetFieldShort(MyBase.Item(f), dtIVA_249.MultiDirettoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Dim f As DataColumn = dtIVA_249.MultiDirettoColumn
                MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.MultiDirettoColumn.ColumnName)
            End Set
        End Property

        Public Property Accolta() As String
            Get
                Dim f As DataColumn = dtIVA_249.AccoltaColumn
                Return MyBase.GetFieldString(MyBase.Item(f), dtIVA_249.AccoltaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim f As DataColumn = dtIVA_249.AccoltaColumn
                MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.AccoltaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is the second half of the primary key, so changes to it are checked together
        ''' with KeyPrg.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Dim f As DataColumn = dtIVA_249.Sys_NumArcColumn
                Return MyBase.GetFieldString(MyBase.Item(f), dtIVA_249.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim f As DataColumn = dtIVA_249.Sys_NumArcColumn
                MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column auto-increments, so a value set here replaces the one generated when the row
        ''' was created.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim f As DataColumn = dtIVA_249.Sys_IdentityColumn
                Return MyBase.GetFieldInt(MyBase.Item(f), dtIVA_249.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim f As DataColumn = dtIVA_249.Sys_IdentityColumn
                MyBase.SetField(MyBase.Item(f), Value, dtIVA_249.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
