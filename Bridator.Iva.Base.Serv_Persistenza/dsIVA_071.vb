' Declares a typed ADO.NET DataSet holding one table, IVA_071, and the strongly typed table and
' row classes that read and write its seventeen columns. The outer set builds its table in one of
' two ways: from scratch through InitClass, or from a schema stored during runtime serialization.
' Both paths end with the cached column and table fields bound to the live objects. Rows are
' created by the table through NewRowFromBuilder, so every row it holds is an _IVA_071Row. That
' row keeps a reference to its table and reads and writes each field through the base-class
' helpers, always passing the column name.
Imports System.Xml.Serialization
Imports System.Diagnostics
Imports System.Collections.Generic
Imports System.IO
Imports System.Data
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's members, so a breakpoint has to be
''' set inside them on purpose.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class dsIVA_071

    Inherits DataSetBase

    'DataSet: dsIVA_071

    Private dtIVA_071 As _IVA_071DataTable

    ''' <summary>
    ''' A new instance always builds its schema from code; only the serialization constructor can
    ''' take its schema from a stream.
    ''' </summary>
    Public Sub New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Called by runtime serialization; the schema and the data travel as separate entries in info,
    ''' and this constructor rebuilds them in that order.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        ' If the stream has no XmlSchema entry, the else branch below builds the default schema
        ' with InitClass.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If strSchema IsNot Nothing Then

            ' The scratch set only parses the schema text; it holds no rows and is thrown away
            ' after the merge.
            Dim ds As DataSet = New DataSet
            Call ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            ' The typed table is added before Merge so that Merge fills this instance instead of
            ' creating a plain DataTable with the same name, which Tables.Add would then reject as
            ' a duplicate. This also makes rows created later _IVA_071Row objects.
            If ds.Tables("IVA_071") IsNot Nothing Then
                Call MyBase.Tables.Add(New _IVA_071DataTable(ds.Tables("IVA_071")))
            End If

            ' The name and the constraint switch are copied by hand because the merge below adds
            ' columns and does not set these DataSet properties.
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the columns described in the schema are added to the
            ' empty typed table, which the table constructor taking a DataTable left without
            ' columns.
            Call MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' The cached fields must be rebound after the merge, because the columns now exist
            ' only in the Tables collection.
            Call InitVars()
        Else
            Call InitClass()
        End If

        ' Loads the serialized rows into the schema that is now in place; calling it before the
        ' table exists would leave the rows with nowhere to go.
        Call MyBase.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name, then the table's column fields. If the set has no
    ''' IVA_071 table, the field stays Nothing and the _IVA_071 property returns Nothing.
    ''' </summary>
    Friend Sub InitVars()

        ' The cast succeeds only while the table under that name is an _IVA_071DataTable, as both
        ' constructors and Clone ensure.
        dtIVA_071 = CType(MyBase.Tables("IVA_071"), _IVA_071DataTable)
        If dtIVA_071 IsNot Nothing Then
            Call dtIVA_071.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Builds the default schema: one typed table, whose own constructor has already created its
    ''' columns and key.
    ''' </summary>
    Private Sub InitClass()

        MyBase.DataSetName = "dsIVA_071"
        ' With constraints enforced, a duplicate ChiavePadre throws on insert instead of being
        ' accepted.
        MyBase.EnforceConstraints = True

        dtIVA_071 = New _IVA_071DataTable
        Call MyBase.Tables.Add(dtIVA_071)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based serialization, so the
    ''' typed structure is always rebuilt by the class itself.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Relations are skipped for the same reason; InitClass defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Scans the tables for one whose runtime type equals objtype exactly; a table of a derived
    ''' type does not match. With one table, passing GetType(_IVA_071DataTable) returns it and any
    ''' other type gives Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        For Each dtTabella As System.Data.DataTable In MyBase.Tables()
            If System.Object.Equals(dtTabella.GetType(), objtype) Then
                Return CType(dtTabella, DataTableBase)
            End If
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' Returns the cached field, so it is Nothing until InitClass or InitVars has run.
    ''' </summary>
    Public ReadOnly Property _IVA_071() As _IVA_071DataTable
        Get
            Return Me.dtIVA_071
        End Get
    End Property

    ''' <summary>
    ''' The base clone creates new table objects, so the copied fields would not point at the copy's
    ''' own table; InitVars rebinds them by name.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet

        Dim cln As dsIVA_071 = CType(MyBase.Clone, dsIVA_071)
        cln.InitVars()
        Return cln

    End Function

#Region " _IVA_071DataTable "

    ''' <summary>
    ''' Typed table for IVA_071: it defines the columns, the key on ChiavePadre and the identity
    ''' column, and hands out typed rows.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_071DataTable

        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references used by the typed accessors; InitClass fills them when the
        ''' columns are built, and InitVars fills them when the columns came from a merged schema.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcPercAcc As System.Data.DataColumn
        Private dcLimVersAcc As System.Data.DataColumn
        Private dcModF24Lire As System.Data.DataColumn
        Private dcModF24Euro As System.Data.DataColumn
        Private dcRimborso As System.Data.DataColumn
        Private dcCredito As System.Data.DataColumn
        Private dcRimborsoEuro As System.Data.DataColumn
        Private dcCambioEuro As System.Data.DataColumn
        Private dcPercIntH As System.Data.DataColumn
        Private dcPercIntSaldo As System.Data.DataColumn
        Private dcLimAccDov As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn

        ''' <summary>
        ''' InitClass runs before the base properties are set, so the columns exist before any other
        ''' setup; the values written here are passed unchanged to the base class.
        ''' </summary>
        Friend Sub New()

            MyBase.New("IVA_071")
            Call InitClass()

            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "Iva"

        End Sub

        ''' <summary>
        ''' Takes only the name from the given table and creates no columns; the caller must add
        ''' columns, for example with the merge in the serialization constructor, and then call
        ''' InitVars.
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
        ''' A column missing from the table leaves its field Nothing, and the matching typed
        ''' accessor then fails when it is used.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcPercAcc = MyBase.Columns("PercAcc")
            dcLimVersAcc = MyBase.Columns("LimVersAcc")
            dcModF24Lire = MyBase.Columns("ModF24Lire")
            dcModF24Euro = MyBase.Columns("ModF24Euro")
            dcRimborso = MyBase.Columns("Rimborso")
            dcCredito = MyBase.Columns("Credito")
            dcRimborsoEuro = MyBase.Columns("RimborsoEuro")
            dcCambioEuro = MyBase.Columns("CambioEuro")
            dcPercIntH = MyBase.Columns("PercIntH")
            dcPercIntSaldo = MyBase.Columns("PercIntSaldo")
            dcLimAccDov = MyBase.Columns("LimAccDov")
            dcSys_Identity = MyBase.Columns("Sys_Identity")

        End Sub

        ''' <summary>
        ''' Column order here is the order in Columns, so inserting a column shifts the ordinal of
        ''' every column after it.
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ADO.NET rejects a string longer than MaxLength on assignment, so FLAG takes at most
            ' one character; DatVar takes up to six, OraVar four, FlagEdit one and ChiavePadre
            ' three.
            dcFLAG.MaxLength = 1
            Call MyBase.Columns.Add(dcFLAG)

            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Call MyBase.Columns.Add(dcDatVar)

            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Call MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Call MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 3
            ' The "PK" entry is only metadata; it is the constraint at the end of InitClass that
            ' makes this column the key.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Call MyBase.Columns.Add(dcChiavePadre)

            dcPercAcc = New System.Data.DataColumn("PercAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Call MyBase.Columns.Add(dcPercAcc)

            dcLimVersAcc = New System.Data.DataColumn("LimVersAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Call MyBase.Columns.Add(dcLimVersAcc)

            ' The amount columns are Int64 or Decimal, depending on the column; the Int64 ones are
            ' read by the row through GetFieldlong and the Decimal ones through GetFieldDec.
            dcModF24Lire = New System.Data.DataColumn("ModF24Lire", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Call MyBase.Columns.Add(dcModF24Lire)

            dcModF24Euro = New System.Data.DataColumn("ModF24Euro", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Call MyBase.Columns.Add(dcModF24Euro)

            dcRimborso = New System.Data.DataColumn("Rimborso", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Call MyBase.Columns.Add(dcRimborso)

            dcCredito = New System.Data.DataColumn("Credito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Call MyBase.Columns.Add(dcCredito)

            dcRimborsoEuro = New System.Data.DataColumn("RimborsoEuro", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Call MyBase.Columns.Add(dcRimborsoEuro)

            dcCambioEuro = New System.Data.DataColumn("CambioEuro", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Call MyBase.Columns.Add(dcCambioEuro)

            dcPercIntH = New System.Data.DataColumn("PercIntH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Call MyBase.Columns.Add(dcPercIntH)

            dcPercIntSaldo = New System.Data.DataColumn("PercIntSaldo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Call MyBase.Columns.Add(dcPercIntSaldo)

            dcLimAccDov = New System.Data.DataColumn("LimAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Call MyBase.Columns.Add(dcLimAccDov)

            ' Sys_Identity numbers itself: the first new row gets 1 and each later one gets 1
            ' more, so three added rows hold 1, 2 and 3.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Call MyBase.Columns.Add(dcSys_Identity)

            ' Passing True as isPrimaryKey makes ChiavePadre the table's primary key, which also
            ' forbids nulls in it and lets FindByKey use Rows.Find.
            Dim dc As DataColumn() = {dcChiavePadre}
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("UqcIVA_071", dc, True))

        End Sub

        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property PercAccColumn() As System.Data.DataColumn
            Get
                Return dcPercAcc
            End Get
        End Property

        Public ReadOnly Property LimVersAccColumn() As System.Data.DataColumn
            Get
                Return dcLimVersAcc
            End Get
        End Property

        Public ReadOnly Property ModF24LireColumn() As System.Data.DataColumn
            Get
                Return dcModF24Lire
            End Get
        End Property

        Public ReadOnly Property ModF24EuroColumn() As System.Data.DataColumn
            Get
                Return dcModF24Euro
            End Get
        End Property

        Public ReadOnly Property RimborsoColumn() As System.Data.DataColumn
            Get
                Return dcRimborso
            End Get
        End Property

        Public ReadOnly Property CreditoColumn() As System.Data.DataColumn
            Get
                Return dcCredito
            End Get
        End Property

        Public ReadOnly Property RimborsoEuroColumn() As System.Data.DataColumn
            Get
                Return dcRimborsoEuro
            End Get
        End Property

        Public ReadOnly Property CambioEuroColumn() As System.Data.DataColumn
            Get
                Return dcCambioEuro
            End Get
        End Property

        Public ReadOnly Property PercIntHColumn() As System.Data.DataColumn
            Get
                Return dcPercIntH
            End Get
        End Property

        Public ReadOnly Property PercIntSaldoColumn() As System.Data.DataColumn
            Get
                Return dcPercIntSaldo
            End Get
        End Property

        Public ReadOnly Property LimAccDovColumn() As System.Data.DataColumn
            Get
                Return dcLimAccDov
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Count includes every row in Rows, deleted rows as well as added ones, because it reads
        ''' Rows.Count directly.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast always holds, because NewRowFromBuilder creates every row in this table as an
        ''' _IVA_071Row; an index outside 0 to Count - 1 throws.
        ''' </summary>
        Public ReadOnly Property Item(ByVal index As Integer) As _IVA_071Row
            Get
                Return CType(Me.Rows(index), _IVA_071Row)
            End Get
        End Property

        ''' <summary>
        ''' Rebinds the copy's column fields for the same reason as the DataSet's Clone does.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable

            Dim cln As _IVA_071DataTable = CType(MyBase.Clone, _IVA_071DataTable)
            cln.InitVars()
            Return cln

        End Function

        ''' <summary>
        ''' The row is created with this table's schema but is not yet in Rows; it joins the table
        ''' only through Add_IVA_071Row.
        ''' </summary>
        Public Function New_IVA_071Row() As _IVA_071Row
            Return CType(MyBase.NewRow(), _IVA_071Row)
        End Function

        Public Sub Remove_IVA_071Row(ByVal row As _IVA_071Row)
            Call MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the constraints, so a null or repeated ChiavePadre throws here.
        ''' </summary>
        Public Sub Add_IVA_071Row(ByVal row As _IVA_071Row)
            Call MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets a For Each loop run directly over the table; each item is a DataRow that can be
        ''' cast to _IVA_071Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This override is why every row in the table is an _IVA_071Row; removing it would break
        ''' the casts in Item, New_IVA_071Row and FindByKey.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _IVA_071Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_071Row)
        End Function

        ''' <summary>
        ''' Looks up a row by its three-character key through the primary key index; an unmatched
        ''' key gives Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String) As _IVA_071Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre}), _IVA_071Row)
        End Function

    End Class

#End Region

#Region " _IVA_071Row "

    ''' <summary>
    ''' Typed row that exposes each column of IVA_071 as a property, reading and writing through the
    ''' base helpers.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_071Row

        Inherits DataRowBase
        ''' <summary>
        ''' Cached owning table, used to reach the column objects in every accessor.
        ''' </summary>
        Private dtIVA_071 As _IVA_071DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)

            MyBase.New(rb)

            ' The builder attaches the row to its table before the base constructor returns, so
            ' MyBase.Table is already set here.
            Me.dtIVA_071 = CType(MyBase.Table, _IVA_071DataTable)

        End Sub

        ''' <summary>
        ''' String getters pass the column name with the value; the Decimal and Int64 getters also
        ''' pass a sign flag, False by default.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_071.FLAGColumn), Me.dtIVA_071.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.FLAGColumn), Value, Me.dtIVA_071.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_071.DatVarColumn), Me.dtIVA_071.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.DatVarColumn), Value, Me.dtIVA_071.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_071.OraVarColumn), Me.dtIVA_071.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.OraVarColumn), Value, Me.dtIVA_071.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_071.FlagEditColumn), Me.dtIVA_071.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.FlagEditColumn), Value, Me.dtIVA_071.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_071.ChiavePadreColumn), Me.dtIVA_071.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.ChiavePadreColumn), Value, Me.dtIVA_071.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter calls GetFieldDec with False, while the read-only overload
        ''' below passes the caller's flag unchanged; both read the same column.
        ''' </summary>
        Public Property PercAcc() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.PercAccColumn), Me.dtIVA_071.PercAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.PercAccColumn), Value, Me.dtIVA_071.PercAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only a getter exists for this overload, so values are always written through the
        ''' parameterless setter.
        ''' </summary>
        Public ReadOnly Property PercAcc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.PercAccColumn), Me.dtIVA_071.PercAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LimVersAcc() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.LimVersAccColumn), Me.dtIVA_071.LimVersAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.LimVersAccColumn), Value, Me.dtIVA_071.LimVersAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LimVersAcc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.LimVersAccColumn), Me.dtIVA_071.LimVersAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 columns use GetFieldlong and take the same sign flag as the Decimal columns.
        ''' </summary>
        Public Property ModF24Lire() As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_071.ModF24LireColumn), Me.dtIVA_071.ModF24LireColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.ModF24LireColumn), Value, Me.dtIVA_071.ModF24LireColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ModF24Lire(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_071.ModF24LireColumn), Me.dtIVA_071.ModF24LireColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ModF24Euro() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.ModF24EuroColumn), Me.dtIVA_071.ModF24EuroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.ModF24EuroColumn), Value, Me.dtIVA_071.ModF24EuroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ModF24Euro(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.ModF24EuroColumn), Me.dtIVA_071.ModF24EuroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Rimborso() As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_071.RimborsoColumn), Me.dtIVA_071.RimborsoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.RimborsoColumn), Value, Me.dtIVA_071.RimborsoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Rimborso(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_071.RimborsoColumn), Me.dtIVA_071.RimborsoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Credito() As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_071.CreditoColumn), Me.dtIVA_071.CreditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.CreditoColumn), Value, Me.dtIVA_071.CreditoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Credito(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_071.CreditoColumn), Me.dtIVA_071.CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RimborsoEuro() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.RimborsoEuroColumn), Me.dtIVA_071.RimborsoEuroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.RimborsoEuroColumn), Value, Me.dtIVA_071.RimborsoEuroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RimborsoEuro(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.RimborsoEuroColumn), Me.dtIVA_071.RimborsoEuroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CambioEuro() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.CambioEuroColumn), Me.dtIVA_071.CambioEuroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.CambioEuroColumn), Value, Me.dtIVA_071.CambioEuroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CambioEuro(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.CambioEuroColumn), Me.dtIVA_071.CambioEuroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PercIntH() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.PercIntHColumn), Me.dtIVA_071.PercIntHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.PercIntHColumn), Value, Me.dtIVA_071.PercIntHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PercIntH(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.PercIntHColumn), Me.dtIVA_071.PercIntHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PercIntSaldo() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.PercIntSaldoColumn), Me.dtIVA_071.PercIntSaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.PercIntSaldoColumn), Value, Me.dtIVA_071.PercIntSaldoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PercIntSaldo(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.PercIntSaldoColumn), Me.dtIVA_071.PercIntSaldoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LimAccDov() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.LimAccDovColumn), Me.dtIVA_071.LimAccDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.LimAccDovColumn), Value, Me.dtIVA_071.LimAccDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LimAccDov(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_071.LimAccDovColumn), Me.dtIVA_071.LimAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity has no flagged overload; it is read through GetFieldInt.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dtIVA_071.Sys_IdentityColumn), Me.dtIVA_071.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' Writing here replaces the number the auto-increment gave the row, and the column
                ' does not accept null.
                MyBase.SetField(MyBase.Item(Me.dtIVA_071.Sys_IdentityColumn), Value, Me.dtIVA_071.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
